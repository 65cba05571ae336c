''' <summary>
''' Implements cCaseModalHistoryNonlinear with one member, GetLoads, which passes Name and its nine
''' ByRef outputs in order to ObjInner and returns the inner Integer. The two constructors simply
''' hand their argument to cWrapper.
''' </summary>
Friend Class wCaseModalHistoryNonlinear
Inherits cWrapper(Of cCaseModalHistoryNonlinear)
Implements cCaseModalHistoryNonlinear
Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseModalHistoryNonlinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, Func, SF, Tf, At, CSys, Ang)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
