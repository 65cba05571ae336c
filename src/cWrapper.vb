''' <summary>
''' Base of every adapter. ObjInner is the host program's object for T: the object handed in, or,
''' in channel mode, the object that the host program publishes under T's name at the channel. A
''' String handed in as the object is a channel name, so the version constructor and the result of
''' SafeProp work in either mode.
''' </summary>
Friend MustInherit Class cWrapper(Of T)

    ''' <summary>
    ''' Nothing in object mode. In channel mode, the base address the host program publishes at:
    ''' ipc://NAME on this machine, tcp://HOST:PORT across machines.
    ''' </summary>
    Private ReadOnly m_ChannelName As String

    Protected ReadOnly Property ObjInner As T

    ''' <summary>
    ''' The API version of the host program on the other side, as its cOAPI.GetOAPIVersionNumber
    ''' gives it. The version gates below compare against it.
    ''' </summary>
    Friend Property OAPIVersionNumberGUI As Double

    Public Sub New(objInner As Object)
        If TypeOf objInner Is String Then
            m_ChannelName = CStr(objInner).TrimEnd("/"c)
            Me.ObjInner = CType(Activator.GetObject(GetType(T), m_ChannelName & "/" & GetType(T).Name), T)
        Else
            Me.ObjInner = CType(objInner, T)
        End If
    End Sub

    Public Sub New(channelName As String)
        Me.New(CObj(channelName))
    End Sub

    Public Sub New(objInner As Object, version As Double)
        Me.New(objInner)
        OAPIVersionNumberGUI = version
    End Sub

    ''' <summary>
    ''' Reads a property of the inner object once, for a child adapter. In channel mode no inner
    ''' property is read: the channel name is handed on, and the child reaches its own object there.
    ''' Where the inner object lacks the property (an older host program), the child gets Nothing.
    ''' </summary>
    Protected Function SafeProp(Of TProp)(getter As Func(Of T, TProp)) As Object
        If m_ChannelName IsNot Nothing Then Return m_ChannelName
        Try
            Return getter(ObjInner)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' True where the host program's version is below the number given for this program, the
    ''' first argument; the others are the numbers of sibling programs (0: they lack the member).
    ''' A gated property then returns Nothing.
    ''' </summary>
    Protected Function CheckVersionProperty(version As Double, version2 As Double, version3 As Double, version4 As Double, version5 As Double) As Boolean
        Return OAPIVersionNumberGUI < version
    End Function

    ''' <summary>
    ''' The same rule for a method, which then returns -99 without calling the host program.
    ''' </summary>
    Protected Function CheckVersionMethod(version As Double, version2 As Double, version3 As Double, version4 As Double, version5 As Double) As Boolean
        Return OAPIVersionNumberGUI < version
    End Function

End Class
