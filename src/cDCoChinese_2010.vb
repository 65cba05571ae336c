' Declares a COM interface pairing Get and Set methods: preferences are keyed by Item number,
' overwrites by Item and Name, and the Get methods return values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("8B3B4B91-3406-44D3-93AB-29F9EC824E66")>
Public Interface cDCoChinese_2010

'''<summary>
'''The functions in this class define the <see cref="cDCoChinese_2010"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <DispId(2)>
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' Leaving out ItemType passes eItemType.Objects.
    ''' </summary>
    <DispId(3)>
    Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double,
        Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(4)>
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
