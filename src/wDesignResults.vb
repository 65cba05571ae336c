''' <summary>
''' Adapter for cDesignResults. DesignForces is built once in each constructor.
''' </summary>
Friend Class wDesignResults
    Inherits cWrapper(Of cDesignResults)
    Implements cDesignResults

    ''' <summary>
    ''' The child wrapper is built once per constructor and returned on every read, so all readers
    ''' share one instance.
    ''' </summary>
    Private m_DesignForces As wDesignForces
    Private ReadOnly Property DesignForces As cDesignForces Implements cDesignResults.DesignForces
        Get
            Return m_DesignForces
        End Get
    End Property

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
        ' Wraps the value that SafeProp returns for the inner DesignForces.
        m_DesignForces = New wDesignForces(SafeProp(Function(t) t.DesignForces))
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
        ' Passes the same channel name to the child wrapper.
        m_DesignForces = New wDesignForces(channelName)
    End Sub

End Class
