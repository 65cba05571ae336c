''' <summary>
''' Implements cCaseResponseSpectrum by handing each call, with its arguments in declared order, to
''' the same-named method on ObjInner and returning its Integer unchanged. Most members are getters
''' that fill ByRef outputs: the GetDamp members, eccentricity and diaphragm override, DirComb,
''' ModalComb, loads and the modal case. The only setters are SetCase, SetEccentricity, SetLoads and
''' SetModalCase. GetModalComb and GetModalComb_1 go to separate inner methods; the second inserts
''' PeriodicRigidCombType between F2 and Td, so that position must be kept. Counts such as
''' NumberLoads and NumberItems reach ObjInner unchecked against their arrays.
''' </summary>
Friend Class wCaseResponseSpectrum
Inherits cWrapper(Of cCaseResponseSpectrum)
Implements cCaseResponseSpectrum
Private Function GetDampConstant(ByVal Name As String, ByRef Damp As Double) As Integer Implements cCaseResponseSpectrum.GetDampConstant
Return ObjInner.GetDampConstant(Name, Damp)
End Function
Private Function GetDampInterpolated(ByVal Name As String, ByRef DampType As Integer, ByRef NumberItems As Integer, ByRef Time() As Double, ByRef Damp() As Double) As Integer Implements cCaseResponseSpectrum.GetDampInterpolated
Return ObjInner.GetDampInterpolated(Name, DampType, NumberItems, Time, Damp)
End Function

Private Function GetDampOverrides(ByVal Name As String, ByRef NumberItems As Integer, ByRef Mode() As Integer, ByRef Damp() As Double) As Integer Implements cCaseResponseSpectrum.GetDampOverrides
Return ObjInner.GetDampOverrides(Name, NumberItems, Mode, Damp)
End Function

Private Function GetDampProportional(ByVal Name As String, ByRef DampType As Integer, ByRef DampA As Double, ByRef DampB As Double, ByRef DampF1 As Double, ByRef DampF2 As Double, ByRef DampD1 As Double, ByRef DampD2 As Double) As Integer Implements cCaseResponseSpectrum.GetDampProportional
Return ObjInner.GetDampProportional(Name, DampType, DampA, DampB, DampF1, DampF2, DampD1, DampD2)
End Function

Private Function GetDampType(ByVal Name As String, ByRef DampType As Integer) As Integer Implements cCaseResponseSpectrum.GetDampType
Return ObjInner.GetDampType(Name, DampType)
End Function

Private Function GetDiaphragmEccentricityOverride(ByVal Name As String, ByRef Num As Integer, ByRef Diaph() As String, ByRef Eccen() As Double) As Integer Implements cCaseResponseSpectrum.GetDiaphragmEccentricityOverride
Return ObjInner.GetDiaphragmEccentricityOverride(Name, Num, Diaph, Eccen)
End Function

Private Function GetDirComb(ByVal Name As String, ByRef MyType As Integer, ByRef SF As Double) As Integer Implements cCaseResponseSpectrum.GetDirComb
Return ObjInner.GetDirComb(Name, MyType, SF)
End Function

Private Function GetEccentricity(ByVal Name As String, ByRef Eccen As Double) As Integer Implements cCaseResponseSpectrum.GetEccentricity
Return ObjInner.GetEccentricity(Name, Eccen)
End Function

Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseResponseSpectrum.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadName, Func, SF, CSys, Ang)
End Function

Private Function GetModalCase(ByVal Name As String, ByRef ModalCase As String) As Integer Implements cCaseResponseSpectrum.GetModalCase
Return ObjInner.GetModalCase(Name, ModalCase)
End Function

Private Function GetModalComb(ByVal Name As String, ByRef MyType As Integer, ByRef F1 As Double, ByRef F2 As Double, ByRef Td As Double) As Integer Implements cCaseResponseSpectrum.GetModalComb
Return ObjInner.GetModalComb(Name, MyType, F1, F2, Td)
End Function

Private Function GetModalComb_1(ByVal Name As String, ByRef MyType As Integer, ByRef F1 As Double, ByRef F2 As Double, ByRef PeriodicRigidCombType As Integer, ByRef Td As Double) As Integer Implements cCaseResponseSpectrum.GetModalComb_1
Return ObjInner.GetModalComb_1(Name, MyType, F1, F2, PeriodicRigidCombType, Td)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseResponseSpectrum.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetEccentricity(ByVal Name As String, ByVal Eccen As Double) As Integer Implements cCaseResponseSpectrum.SetEccentricity
Return ObjInner.SetEccentricity(Name, Eccen)
End Function

Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseResponseSpectrum.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadName, Func, SF, CSys, Ang)
End Function

Private Function SetModalCase(ByVal Name As String, ByVal ModalCase As String) As Integer Implements cCaseResponseSpectrum.SetModalCase
Return ObjInner.SetModalCase(Name, ModalCase)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
