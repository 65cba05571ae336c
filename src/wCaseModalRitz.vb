''' <summary>
''' Implements cCaseModalRitz by forwarding each member, with its arguments in declared order, to
''' the same-named method on ObjInner and returning that Integer unchanged. Members pair up as
''' getters and setters for the initial case, loads and mode counts, plus SetCase. Here the load
''' lists carry RitzMaxCyc as Integer and TargetPar as Double alongside LoadType and LoadName.
''' Getters return everything through ByRef. In SetLoads, NumberLoads is ByVal and is passed on
''' without any comparison to the array lengths.
''' </summary>
Friend Class wCaseModalRitz
Inherits cWrapper(Of cCaseModalRitz)
Implements cCaseModalRitz
Private Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer Implements cCaseModalRitz.GetInitialCase
Return ObjInner.GetInitialCase(Name, InitialCase)
End Function

Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef RitzMaxCyc() As Integer, ByRef TargetPar() As Double) As Integer Implements cCaseModalRitz.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, RitzMaxCyc, TargetPar)
End Function

Private Function GetNumberModes(ByVal Name As String, ByRef MaxModes As Integer, ByRef MinModes As Integer) As Integer Implements cCaseModalRitz.GetNumberModes
Return ObjInner.GetNumberModes(Name, MaxModes, MinModes)
End Function
Private Function SetCase(ByVal Name As String) As Integer Implements cCaseModalRitz.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer Implements cCaseModalRitz.SetInitialCase
Return ObjInner.SetInitialCase(Name, InitialCase)
End Function

Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef RitzMaxCyc() As Integer, ByRef TargetPar() As Double) As Integer Implements cCaseModalRitz.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadType, LoadName, RitzMaxCyc, TargetPar)
End Function

Private Function SetNumberModes(ByVal Name As String, ByVal MaxModes As Integer, ByVal MinModes As Integer) As Integer Implements cCaseModalRitz.SetNumberModes
Return ObjInner.SetNumberModes(Name, MaxModes, MinModes)
End Function
Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
