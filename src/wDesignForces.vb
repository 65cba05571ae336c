''' <summary>
''' Adapter for cDesignForces. Each member passes its arguments to ObjInner and returns the
''' inner result code untouched.
''' </summary>
Friend Class wDesignForces
    Inherits cWrapper(Of cDesignForces)
    Implements cDesignForces

    ''' <summary>
    ''' Passes objInner to the cWrapper base, which every member reaches through ObjInner.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' This is the channel-name route into the base. The members below are unaffected by which
    ''' constructor was used.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' BeamDesignForces, BraceDesignForces and ColumnDesignForces have identical parameter lists
    ''' and differ only in the inner member they call. The method name is therefore the only thing
    ''' that selects which results fill the arrays. All ten outputs are ByRef and are forwarded by
    ''' position, and P through M3 are all Double(), so a reordering would compile unnoticed.
    ''' </summary>
    Private Function BeamDesignForces(Name As String, ByRef NumberResults As Integer, ByRef FrameName() As String, ByRef ComboName() As String, ByRef Station() As Double, ByRef P() As Double, ByRef V2() As Double, ByRef V3() As Double, ByRef T() As Double, ByRef M2() As Double, ByRef M3() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignForces.BeamDesignForces
        Return ObjInner.BeamDesignForces(Name, NumberResults, FrameName, ComboName, Station, P, V2, V3, T, M2, M3, ItemType)
    End Function

    Private Function BraceDesignForces(Name As String, ByRef NumberResults As Integer, ByRef FrameName() As String, ByRef ComboName() As String, ByRef Station() As Double, ByRef P() As Double, ByRef V2() As Double, ByRef V3() As Double, ByRef T() As Double, ByRef M2() As Double, ByRef M3() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignForces.BraceDesignForces
        Return ObjInner.BraceDesignForces(Name, NumberResults, FrameName, ComboName, Station, P, V2, V3, T, M2, M3, ItemType)
    End Function

    Private Function ColumnDesignForces(Name As String, ByRef NumberResults As Integer, ByRef FrameName() As String, ByRef ComboName() As String, ByRef Station() As Double, ByRef P() As Double, ByRef V2() As Double, ByRef V3() As Double, ByRef T() As Double, ByRef M2() As Double, ByRef M3() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignForces.ColumnDesignForces
        Return ObjInner.ColumnDesignForces(Name, NumberResults, FrameName, ComboName, Station, P, V2, V3, T, M2, M3, ItemType)
    End Function

    ''' <summary>
    ''' The pier and spandrel versions are keyed by a label and a story name rather than by an
    ''' object name, and they take no ItemType. Location is a String() here, where the frame
    ''' versions return Station as a Double().
    ''' </summary>
    Private Function PierDesignForces(InputPierLabel As String, InputStoryName As String, ByRef NumberResults As Integer, ByRef Story() As String, ByRef PierLabel() As String, ByRef ComboName() As String, ByRef Location() As String, ByRef P() As Double, ByRef V2() As Double, ByRef V3() As Double, ByRef T() As Double, ByRef M2() As Double, ByRef M3() As Double) As Integer Implements cDesignForces.PierDesignForces
        Return ObjInner.PierDesignForces(InputPierLabel, InputStoryName, NumberResults, Story, PierLabel, ComboName, Location, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' This mirrors PierDesignForces argument for argument, with SpandrelLabel in place of
    ''' PierLabel.
    ''' </summary>
    Private Function SpandrelDesignForces(InputSpandrelLabel As String, InputStoryName As String, ByRef NumberResults As Integer, ByRef Story() As String, ByRef SpandrelLabel() As String, ByRef ComboName() As String, ByRef Location() As String, ByRef P() As Double, ByRef V2() As Double, ByRef V3() As Double, ByRef T() As Double, ByRef M2() As Double, ByRef M3() As Double) As Integer Implements cDesignForces.SpandrelDesignForces
        Return ObjInner.SpandrelDesignForces(InputSpandrelLabel, InputStoryName, NumberResults, Story, SpandrelLabel, ComboName, Location, P, V2, V3, T, M2, M3)
    End Function
End Class
