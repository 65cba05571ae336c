''' <summary>
''' Implements cFunctionTH over cWrapper, adding only two constructors that pass their argument to
''' the base.
''' </summary>
Friend Class wFunctionTH
Inherits cWrapper(Of cFunctionTH)
Implements cFunctionTH
Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
