''' <summary>
''' Implements cCaseDirectHistoryLinear by forwarding GetLoads, with Name and its nine ByRef
''' arguments in the same order, to ObjInner and returning the inner Integer unchanged. The count
''' and arrays are passed on as variables, so any values the inner call writes back reach the
''' caller.
''' </summary>
Friend Class wCaseDirectHistoryLinear
Inherits cWrapper(Of cCaseDirectHistoryLinear)
Implements cCaseDirectHistoryLinear
Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseDirectHistoryLinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, Func, SF, Tf, At, CSys, Ang)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
