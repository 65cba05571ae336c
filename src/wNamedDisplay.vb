''' <summary>
''' Exposes cNamedDisplay through cWrapper, built from an inner object or a channel name.
''' </summary>
Friend Class wNamedDisplay
    Inherits cWrapper(Of cNamedDisplay)
    Implements cNamedDisplay

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
