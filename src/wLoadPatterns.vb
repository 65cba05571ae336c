''' <summary>
''' Exposes the load pattern interfaces through wrappers that hand each call unchanged to the inner
''' object kept by the cWrapper base and return its integer status. wLoadPatterns owns two child
''' wrappers, one for automatic seismic settings and one for automatic wind settings. Both are
''' created in its constructors and returned through read-only properties. wAutoSeismic forwards an
''' IBC2006 getter and setter, while wAutoWind and wAutoWindBridge declare nothing beyond
''' constructors. Every class here can be built from an existing object or from a channel name.
''' </summary>
Friend Class wAutoSeismic
    Inherits ETABSv1.cWrapper(Of ETABSv1.cAutoSeismic)
    Implements ETABSv1.cAutoSeismic

    ''' <summary>
    ''' All 22 values after Name come back through ByRef parameters. SetIBC2006 takes the same
    ''' values in the same order, so a read, edit and write round trip lines up argument for
    ''' argument.
    ''' </summary>
    Private Function GetIBC2006(Name As String, ByRef DirFlag As Integer, ByRef Eccen As Double, ByRef PeriodFlag As Integer, ByRef CtType As Integer, ByRef UserT As Double, ByRef UserZ As Boolean, ByRef TopZ As Double, ByRef BottomZ As Double, ByRef R As Double, ByRef Omega As Double, ByRef Cd As Double, ByRef I As Double, ByRef IBC2006Option As Integer, ByRef Latitude As Double, ByRef Longitude As Double, ByRef ZipCode As String, ByRef Ss As Double, ByRef S1 As Double, ByRef Tl As Double, ByRef SiteClass As Integer, ByRef Fa As Double, ByRef Fv As Double) As Integer Implements cAutoSeismic.GetIBC2006
        Return ObjInner.GetIBC2006(Name, DirFlag, Eccen, PeriodFlag, CtType, UserT, UserZ, TopZ, BottomZ, R, Omega, Cd, I, IBC2006Option, Latitude, Longitude, ZipCode, Ss, S1, Tl, SiteClass, Fa, Fv)
    End Function

    ''' <summary>
    ''' The parameters are passed by value, so nothing written by the inner call reaches the caller.
    ''' Only the status integer comes back.
    ''' </summary>
    Private Function SetIBC2006(Name As String, DirFlag As Integer, Eccen As Double, PeriodFlag As Integer, CtType As Integer, UserT As Double, UserZ As Boolean, TopZ As Double, BottomZ As Double, R As Double, Omega As Double, Cd As Double, I As Double, IBC2006Option As Integer, Latitude As Double, Longitude As Double, ZipCode As String, Ss As Double, S1 As Double, Tl As Double, SiteClass As Integer, Fa As Double, Fv As Double) As Integer Implements cAutoSeismic.SetIBC2006
        Return ObjInner.SetIBC2006(Name, DirFlag, Eccen, PeriodFlag, CtType, UserT, UserZ, TopZ, BottomZ, R, Omega, Cd, I, IBC2006Option, Latitude, Longitude, ZipCode, Ss, S1, Tl, SiteClass, Fa, Fv)
    End Function

#Region "Constructors"
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
#End Region

End Class
''' <summary>
''' Declares only constructors. wLoadPatterns returns an instance of this class from its AutoWind
''' property.
''' </summary>
Friend Class wAutoWind
    Inherits ETABSv1.cWrapper(Of ETABSv1.cAutoWind)
    Implements ETABSv1.cAutoWind

#Region "Constructors"
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
#End Region

End Class
''' <summary>
''' Like wAutoWind, this class declares only the two constructors.
''' </summary>
Friend Class wAutoWindBridge
    Inherits ETABSv1.cWrapper(Of ETABSv1.cAutoWindBridge)
    Implements ETABSv1.cAutoWindBridge

#Region "Constructors"
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
#End Region

End Class
Friend Class wLoadPatterns
    Inherits ETABSv1.cWrapper(Of ETABSv1.cLoadPatterns)
    Implements ETABSv1.cLoadPatterns

    ''' <summary>
    ''' SelfWTMultiplier 0 and AddAnalysisCase True bind only to calls against this Private
    ''' signature. Callers going through the interface get the interface's own defaults.
    ''' </summary>
    Private Function Add(Name As String, MyType As eLoadPatternType, Optional SelfWTMultiplier As Double = 0, Optional AddAnalysisCase As Boolean = True) As Integer Implements cLoadPatterns.Add
        Return ObjInner.Add(Name, MyType, SelfWTMultiplier, AddAnalysisCase)
    End Function

    ''' <summary>
    ''' Set only in the constructors, so AutoSeismic and AutoWind each return one fixed instance for
    ''' the life of this wrapper.
    ''' </summary>
    Private m_AutoSeismic As wAutoSeismic
    Private ReadOnly Property AutoSeismic As cAutoSeismic Implements cLoadPatterns.AutoSeismic
        Get
            Return m_AutoSeismic
        End Get
    End Property

    Private m_AutoWind As wAutoWind
    Private ReadOnly Property AutoWind As cAutoWind Implements cLoadPatterns.AutoWind
        Get
            Return m_AutoWind
        End Get
    End Property

    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cLoadPatterns.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' Takes no type filter, unlike the load case Count, which forwards a CaseType argument.
    ''' </summary>
    Private Function Count() As Integer Implements cLoadPatterns.Count
        Return ObjInner.Count()
    End Function

    Private Function Delete(Name As String) As Integer Implements cLoadPatterns.Delete
        Return ObjInner.Delete(Name)
    End Function

    Private Function GetAutoSeismicCode(Name As String, ByRef CodeName As String) As Integer Implements cLoadPatterns.GetAutoSeismicCode
        Return ObjInner.GetAutoSeismicCode(Name, CodeName)
    End Function

    Private Function GetAutoWindCode(Name As String, ByRef CodeName As String) As Integer Implements cLoadPatterns.GetAutoWindCode
        Return ObjInner.GetAutoWindCode(Name, CodeName)
    End Function

    Private Function GetLoadType(Name As String, ByRef MyType As eLoadPatternType) As Integer Implements cLoadPatterns.GetLoadType
        Return ObjInner.GetLoadType(Name, MyType)
    End Function

    ''' <summary>
    ''' MyName is ByRef so the inner call can replace the caller's array, and NumberNames is filled
    ''' alongside it.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cLoadPatterns.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    Private Function GetSelfWTMultiplier(Name As String, ByRef SelfWTMultiplier As Double) As Integer Implements cLoadPatterns.GetSelfWTMultiplier
        Return ObjInner.GetSelfWTMultiplier(Name, SelfWTMultiplier)
    End Function

    Private Function SetLoadType(Name As String, MyType As eLoadPatternType) As Integer Implements cLoadPatterns.SetLoadType
        Return ObjInner.SetLoadType(Name, MyType)
    End Function

    Private Function SetSelfWTMultiplier(Name As String, SelfWTMultiplier As Double) As Integer Implements cLoadPatterns.SetSelfWTMultiplier
        Return ObjInner.SetSelfWTMultiplier(Name, SelfWTMultiplier)
    End Function

#Region "Constructors"
    ''' <summary>
    ''' After the base is set up, each child wraps the value that SafeProp yields for the inner
    ''' object's AutoSeismic or AutoWind property.
    ''' </summary>
    Sub New(objInner As Object)
        MyBase.New(objInner)
        m_AutoSeismic = New wAutoSeismic(Me.SafeProp(Of cAutoSeismic)(Function(t) t.AutoSeismic))
        m_AutoWind = New wAutoWind(Me.SafeProp(Of cAutoWind)(Function(t) t.AutoWind))
    End Sub
    ''' <summary>
    ''' Both children receive this wrapper's channelName, matching the channel path used for the
    ''' parent.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)
        m_AutoSeismic = New wAutoSeismic(channelName)
        m_AutoWind = New wAutoWind(channelName)
    End Sub

#End Region

End Class
