''' <summary>
''' Implements cCaseModalHistoryLinear by forwarding GetLoads, SetLoads and SetCase to ObjInner and
''' returning each Integer result unchanged. GetLoads and SetLoads share the same ten-argument shape
''' and order, differing only in that SetLoads takes NumberLoads ByVal. Its arrays reach ObjInner as
''' given, with no length check against that count. The methods are Private, so callers reach them
''' only through the interface.
''' </summary>
Friend Class wCaseModalHistoryLinear
Inherits cWrapper(Of cCaseModalHistoryLinear)
Implements cCaseModalHistoryLinear
Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseModalHistoryLinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, Func, SF, Tf, At, CSys, Ang)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseModalHistoryLinear.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseModalHistoryLinear.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadType, LoadName, Func, SF, Tf, At, CSys, Ang)
End Function
Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
