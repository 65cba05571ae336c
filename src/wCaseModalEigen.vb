''' <summary>
''' Implements cCaseModalEigen as a thin pass-through: each call goes to the same-named method on
''' ObjInner with its arguments in declared order, and the inner Integer is returned unchanged.
''' Getters and setters come in pairs for the initial case, loads, mode counts and parameters, and
''' SetCase takes only a name. Getters fill ByRef outputs. In SetLoads, NumberLoads is ByVal but the
''' four arrays stay ByRef, and the count is not checked against their lengths here. The wrapper
''' keeps no state of its own, so every call reaches ObjInner and nothing is cached between calls.
''' </summary>
Friend Class wCaseModalEigen
Inherits cWrapper(Of cCaseModalEigen)
Implements cCaseModalEigen
Private Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer Implements cCaseModalEigen.GetInitialCase
Return ObjInner.GetInitialCase(Name, InitialCase)
End Function
Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef TargetPar() As Double, ByRef StaticCorrect() As Boolean) As Integer Implements cCaseModalEigen.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, TargetPar, StaticCorrect)
End Function

Private Function GetNumberModes(ByVal Name As String, ByRef MaxModes As Integer, ByRef MinModes As Integer) As Integer Implements cCaseModalEigen.GetNumberModes
Return ObjInner.GetNumberModes(Name, MaxModes, MinModes)
End Function
Private Function GetParameters(ByVal Name As String, ByRef EigenShiftFreq As Double, ByRef EigenCutOff As Double, ByRef EigenTol As Double, ByRef AllowAutoFreqShift As Integer) As Integer Implements cCaseModalEigen.GetParameters
Return ObjInner.GetParameters(Name, EigenShiftFreq, EigenCutOff, EigenTol, AllowAutoFreqShift)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseModalEigen.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer Implements cCaseModalEigen.SetInitialCase
Return ObjInner.SetInitialCase(Name, InitialCase)
End Function
Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef TargetPar() As Double, ByRef StaticCorrect() As Boolean) As Integer Implements cCaseModalEigen.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadType, LoadName, TargetPar, StaticCorrect)
End Function

Private Function SetNumberModes(ByVal Name As String, ByVal MaxModes As Integer, ByVal MinModes As Integer) As Integer Implements cCaseModalEigen.SetNumberModes
Return ObjInner.SetNumberModes(Name, MaxModes, MinModes)
End Function
Private Function SetParameters(ByVal Name As String, ByVal EigenShiftFreq As Double, ByVal EigenCutOff As Double, ByVal EigenTol As Double, ByVal AllowAutoFreqShift As Integer) As Integer Implements cCaseModalEigen.SetParameters
Return ObjInner.SetParameters(Name, EigenShiftFreq, EigenCutOff, EigenTol, AllowAutoFreqShift)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
