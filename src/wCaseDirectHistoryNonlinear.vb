''' <summary>
''' Implements cCaseDirectHistoryNonlinear through a single GetLoads that hands Name and nine ByRef
''' arguments straight to ObjInner and returns its Integer as is. Being Private, GetLoads is
''' reachable only through a cCaseDirectHistoryNonlinear reference.
''' </summary>
Friend Class wCaseDirectHistoryNonlinear
Inherits cWrapper(Of cCaseDirectHistoryNonlinear)
Implements cCaseDirectHistoryNonlinear
Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer Implements cCaseDirectHistoryNonlinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, Func, SF, Tf, At, CSys, Ang)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
