' Declares a COM interface that reads and sets preferences by Item number and overwrites by Item
' for a given Name, with each Get method returning its values through ByRef arguments.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("C6A092AD-F6FC-4AD5-9862-F7B481C44B18")>
Public Interface cDCoACI318_14

'''<summary>
'''The functions in this class define the <see cref="cDCoACI318_14"/> properties.
'''</summary>   


    <DispId(1)>
    Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer

    <DispId(2)>
    Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer

    ''' <summary>
    ''' An omitted ItemType passes eItemType.Objects.
    ''' </summary>
    <DispId(3)>
    Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double,
        Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(4)>
    Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer

End Interface
