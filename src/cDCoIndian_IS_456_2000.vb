' Declares a COM interface that reads and sets preferences by Item number and overwrites by Item
' for a given Name, with each Get method returning its values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("35968AB4-E1F9-41BA-8C9C-26CABC55DCE4")>
Public Interface cDCoIndian_IS_456_2000

'''<summary>
'''The functions in this class define the <see cref="cDCoIndian_IS_456_2000"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <DispId(2)>
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' An omitted ItemType passes eItemType.Objects to the implementation.
    ''' </summary>
    <DispId(3)>
    Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double,
        Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(4)>
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
