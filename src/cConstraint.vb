' Declares a COM interface over named constraints: SetDiaphragm writes an axis and coordinate
' system for a Name, GetDiaphragm reads both back through ByRef arguments, GetNameList returns
' names with their count, and Delete takes only a Name.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("99156786-2A94-4CAD-819F-E91D1635D96B")>
Public Interface cConstraint

'''<summary>
'''The functions in this class define the <see cref="cConstraint"/> properties.
'''</summary>   


    <DispId(3)>
    Function Delete(ByVal Name As String) As Integer

    <DispId(7)>
    Function GetDiaphragm(ByVal Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer

    <DispId(11)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    ''' <summary>
    ''' An omitted Axis passes eConstraintAxis.AutoAxis and an omitted CSys passes "Global".
    ''' </summary>
    <DispId(18)>
    Function SetDiaphragm(ByVal Name As String, Optional ByVal Axis As eConstraintAxis = eConstraintAxis.AutoAxis,
        Optional ByVal CSys As String = "Global") As Integer


End Interface
