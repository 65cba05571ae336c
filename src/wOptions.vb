''' <summary>
''' Exposes cOptions through cWrapper, built from either an inner object or a channel name.
''' </summary>
Friend Class wOptions
    Inherits cWrapper(Of cOptions)
    Implements cOptions

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
