' Declares a COM interface whose every value travels as a textValue plus numericValue pair:
' preferences are keyed by Item number, overwrites by Item for a given Name, and the Get methods
' return both halves and ProgDet through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("C6E5510D-451E-4FA9-9044-335A7CD9A3D6")>
Public Interface cDStItalianNTC2018S

'''<summary>
'''The functions in this class define the <see cref="cDStItalianNTC2018S"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef textValue As String,
        ByRef numericValue As Double, ByRef ProgDet As Boolean) As Integer

    <DispId(2)>
    Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer

    ''' <summary>
    ''' An omitted ItemType passes eItemType.Objects; both value halves are always passed.
    ''' </summary>
    <DispId(3)>
    Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal textValue As String,
        ByVal numericValue As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(4)>
    Function SetPreference(ByVal Item As Integer, ByVal textValue As String, ByVal numericValue As Double) As Integer

End Interface
