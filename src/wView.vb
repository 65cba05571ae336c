''' <summary>
''' Forwards cView's two refresh calls to the ObjInner of cWrapper(Of cView), returning each Integer
''' unchanged.
''' </summary>
Friend Class wView
    Inherits cWrapper(Of cView)
    Implements cView

    ''' <summary>
    ''' Window arrives as 0 and Zoom as True when omitted.
    ''' </summary>
    Private Function RefreshView(Optional Window As Integer = 0, Optional Zoom As Boolean = True) As Integer Implements cView.RefreshView
        Return ObjInner.RefreshView(Window, Zoom)
    End Function

    Private Function RefreshWindow(Optional Window As Integer = 0) As Integer Implements cView.RefreshWindow
        Return ObjInner.RefreshWindow(Window)
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
