' Declares a COM interface that reads and sets preferences by Item number and overwrites by Item
' for a given Name, with each Get method returning its values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("655C6EA8-969D-4876-8AB0-28737CADE5A4")>
Public Interface cDStIndian_IS_800_2007

'''<summary>
'''The functions in this class define the <see cref="cDStIndian_IS_800_2007"/> properties.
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
