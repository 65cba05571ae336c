' Declares a COM interface pairing Get and Set methods: preferences are keyed by Item number,
' overwrites by Item and Name, and the Get methods return values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("1308D2A3-7656-4E06-A610-F1A93282B5CC")>
Public Interface cDCoItalianNTC2008C

'''<summary>
'''The functions in this class define the <see cref="cDCoItalianNTC2008C"/> properties.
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
