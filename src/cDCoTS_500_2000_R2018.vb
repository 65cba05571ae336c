' Declares a COM interface pairing Get and Set methods: preferences are keyed by Item number,
' overwrites by Item and Name, and the Get methods return values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("4FA29D29-960D-4B15-B115-4DA33A4F4716")>
Public Interface cDCoTS_500_2000_R2018

'''<summary>
'''The functions in this class define the <see cref="cDCoTS_500_2000_R2018"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <DispId(2)>
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' Leaving out ItemType passes eItemType.Objects to the implementation.
    ''' </summary>
    <DispId(3)>
    Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double,
        Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(4)>
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
