''' <summary>
''' Exposes cEditArea through the cWrapper base, adding only its two constructors.
''' </summary>
Friend Class wEditArea
    Inherits cWrapper(Of cEditArea)
    Implements cEditArea

    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
