' Declares a COM interface pairing Get and Set methods: preferences are keyed by Item number,
' overwrites by Item and Name, and the Get methods return values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("C5E654CE-23B1-465B-9AEB-58D574DF4225")>
Public Interface cDCoAS_3600_2018

'''<summary>
'''The functions in this class define the <see cref="cDCoAS_3600_2018"/> properties.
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
