''' <summary>
''' Adapter for cSapModel, the model that cOAPI.SapModel hands out.
''' </summary>
Friend Class wSapModel
    Inherits cWrapper(Of cSapModel)
    Implements cSapModel

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
