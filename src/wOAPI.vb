''' <summary>
''' Wraps the top-level application object. Starting, exiting, visibility and active-object calls go
''' straight to ObjInner and return its result unchanged. SapModel is the exception: it returns a
''' wSapModel that the constructor builds once, after reading the version number, so every access
''' gives the same model wrapper.
''' </summary>
Friend Class wOAPI
    Inherits cWrapper(Of cOAPI)
    Implements cOAPI
    ''' <summary>
    ''' Set only by the constructors and never replaced afterwards.
    ''' </summary>
    Private m_SapModel As wSapModel
    Function ApplicationExit(ByVal FileSave As Boolean) As Integer Implements cOAPI.ApplicationExit
        Return ObjInner.ApplicationExit(FileSave)
    End Function
    Public ReadOnly Property SapModel As cSapModel Implements cOAPI.SapModel
        Get
            Return m_SapModel
        End Get
    End Property
    Function GetOAPIVersionNumber() As Double Implements cOAPI.GetOAPIVersionNumber
        Return ObjInner.GetOAPIVersionNumber()
    End Function
    Function Hide() As Integer Implements cOAPI.Hide
        Return ObjInner.Hide
    End Function
    Function Unhide() As Integer Implements cOAPI.Unhide
        Return ObjInner.Unhide
    End Function
    ''' <summary>
    ''' Returns the Boolean state itself rather than an Integer status like the neighbouring calls.
    ''' </summary>
    Function Visible() As Boolean Implements cOAPI.Visible
        Return ObjInner.Visible
    End Function
    Function SetAsActiveObject() As Integer Implements cOAPI.SetAsActiveObject
        Return ObjInner.SetAsActiveObject()
    End Function
    Function UnsetAsActiveObject() As Integer Implements cOAPI.UnsetAsActiveObject
        Return ObjInner.UnsetAsActiveObject()
    End Function
    Function InternalExec(ByVal operation As Integer) As Integer Implements cOAPI.InternalExec
        Return ObjInner.InternalExec(operation)
    End Function
    Function ApplicationStart() As Integer Implements cOAPI.ApplicationStart
        Return ObjInner.ApplicationStart()
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
        modOAPI.AddResolveEventHandler()
        ' Wraps the inner object's SapModel, read through SafeProp rather than by a direct
        ' property call, with the host program's API version for the gated members below it.
        OAPIVersionNumberGUI = GetOAPIVersionNumber()
        m_SapModel = New wSapModel(Me.SafeProp(Of cSapModel)(Function(t) t.SapModel), OAPIVersionNumberGUI)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        modOAPI.AddResolveEventHandler()
        ' The version must be read before the model wrapper is built, because wSapModel takes it
        ' as an argument. Here that wrapper receives the channel name instead of an inner model.
        OAPIVersionNumberGUI = GetOAPIVersionNumber()
        m_SapModel = New wSapModel(channelName, OAPIVersionNumberGUI)
    End Sub
End Class
