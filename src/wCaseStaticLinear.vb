''' <summary>
''' Implements cCaseStaticLinear by forwarding GetInitialCase, SetInitialCase, GetLoads, SetLoads
''' and SetCase to the same-named methods on ObjInner and returning each Integer result unchanged.
''' Both load calls pass NumberLoads with three parallel arrays, LoadType, LoadName and SF, in that
''' order. SetLoads takes the count ByVal and does no length check before handing it on.
''' </summary>
Friend Class wCaseStaticLinear
Inherits cWrapper(Of cCaseStaticLinear)
Implements cCaseStaticLinear
Private Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer Implements cCaseStaticLinear.GetInitialCase
Return ObjInner.GetInitialCase(Name, InitialCase)
End Function

Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticLinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, SF)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseStaticLinear.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer Implements cCaseStaticLinear.SetInitialCase
Return ObjInner.SetInitialCase(Name, InitialCase)
End Function

Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticLinear.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadType, LoadName, SF)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
