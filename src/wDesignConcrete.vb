''' <summary>
''' Presents a concrete-frame design interface and a shear-wall design interface by forwarding every
''' method call to an inner object held by the cWrapper base. Results come back unchanged, as the
''' returned integer or Boolean plus whatever the inner call writes into ByRef arguments. Each class
''' can be built either around an existing inner object or from a channel name, and the base
''' constructor gets that argument first. wDesignConcrete also builds twelve per-code child wrappers
''' in its constructors and hands them out through read-only properties, so the children are built
''' the same way as the parent. No method keeps state of its own or checks arguments, so any order
''' of calls is left to the inner object.
''' </summary>
Class wDesignConcrete
    Inherits cWrapper(Of cDesignConcrete)
    Implements cDesignConcrete

    ''' <summary>
    ''' Wraps an existing inner object. MyBase.New must come first, as the language requires, and
    ''' the SafeProp calls below then run on the base once it holds objInner.
    ''' </summary>
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
        ' Each lambda only names which property of the inner cDesignConcrete to read; SafeProp
        ' does the reading, and its result is passed to the child's constructor.
        m_ACI318_08_IBC2009 = New wDCoACI318_08_IBC2009(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.ACI318_08_IBC2009))
        m_ACI318_14 = New wDCoACI318_14(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.ACI318_14))
        m_ACI318_19 = New wDCoACI318_19(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.ACI318_19))
        m_Eurocode_2_2004 = New wDCoEurocode_2_2004(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.Eurocode_2_2004))
        ' The field and child types use the name wDCoSP63133302011 while the member is
        ' SP63_13330_2012. Renaming either means changing the field, this line, the channel
        ' constructor and the property together.
        m_SP63_13330_2012 = New wDCoSP63133302011(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.SP63_13330_2012))
        m_Chinese_2010 = New wDCoChinese_2010(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.Chinese_2010))
        m_BS8110_97 = New wDCoBS8110_97(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.BS8110_97))
        m_AS_3600_09 = New wDCoAS_3600_09(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.AS_3600_09))
        m_Indian_IS_456_2000 = New wDCoIndian_IS_456_2000(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.Indian_IS_456_2000))
        m_AS_3600_2018 = New wDCoAS_3600_2018(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.AS_3600_2018))
        m_Mexican_RCDF_2017 = New wDCoMexican_RCDF_2017(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.Mexican_RCDF_2017))
        m_TS_500_2000_R2018 = New wDCoTS_500_2000_R2018(Me.SafeProp(Function(ByVal t As cDesignConcrete) t.TS_500_2000_R2018))
    End Sub

    ''' <summary>
    ''' Builds the wrapper from a channel name instead: each child receives the same channel name,
    ''' so all twelve share the parent's channel rather than being taken from an inner object's
    ''' properties.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' Adding a design code needs a line here and in the object constructor, plus a field and
        ' an interface property. Otherwise the property returns Nothing on wrappers built by
        ' whichever constructor lacks the line.
        m_ACI318_08_IBC2009 = New wDCoACI318_08_IBC2009(channelName)
        m_ACI318_14 = New wDCoACI318_14(channelName)
        m_ACI318_19 = New wDCoACI318_19(channelName)
        m_Eurocode_2_2004 = New wDCoEurocode_2_2004(channelName)
        m_SP63_13330_2012 = New wDCoSP63133302011(channelName)
        m_Chinese_2010 = New wDCoChinese_2010(channelName)
        m_BS8110_97 = New wDCoBS8110_97(channelName)
        m_AS_3600_09 = New wDCoAS_3600_09(channelName)
        m_Indian_IS_456_2000 = New wDCoIndian_IS_456_2000(channelName)
        m_AS_3600_2018 = New wDCoAS_3600_2018(channelName)
        m_Mexican_RCDF_2017 = New wDCoMexican_RCDF_2017(channelName)
        m_TS_500_2000_R2018 = New wDCoTS_500_2000_R2018(channelName)
    End Sub

#Region "Data"
    ''' <summary>
    ''' These fields are assigned only in the two constructors, so each property below returns the
    ''' same child instance on every read for the life of the wrapper.
    ''' </summary>
    Private m_ACI318_08_IBC2009 As wDCoACI318_08_IBC2009

    Private m_ACI318_14 As wDCoACI318_14

    Private m_ACI318_19 As wDCoACI318_19

    Private m_Eurocode_2_2004 As wDCoEurocode_2_2004
    Private m_SP63_13330_2012 As wDCoSP63133302011
    Private m_Chinese_2010 As wDCoChinese_2010
    Private m_BS8110_97 As wDCoBS8110_97
    Private m_AS_3600_09 As wDCoAS_3600_09
    Private m_Indian_IS_456_2000 As wDCoIndian_IS_456_2000
    Private m_AS_3600_2018 As wDCoAS_3600_2018
    Private m_Mexican_RCDF_2017 As wDCoMexican_RCDF_2017
    Private m_TS_500_2000_R2018 As wDCoTS_500_2000_R2018
#End Region

#Region "Properties"
    ''' <summary>
    ''' The properties are Private and reachable only through a cDesignConcrete reference, because
    ''' they exist to implement that interface. Each returns its stored child as the interface type
    ''' without touching the inner object. For example, reading Eurocode_2_2004 twice gives the same
    ''' wDCoEurocode_2_2004 both times.
    ''' </summary>
    Private ReadOnly Property ACI318_08_IBC2009 As cDCoACI318_08_IBC2009 Implements cDesignConcrete.ACI318_08_IBC2009
        Get
            Return m_ACI318_08_IBC2009
        End Get
    End Property

    Private ReadOnly Property ACI318_14 As cDCoACI318_14 Implements cDesignConcrete.ACI318_14
        Get
            Return m_ACI318_14
        End Get
    End Property

    Private ReadOnly Property ACI318_19 As cDCoACI318_19 Implements cDesignConcrete.ACI318_19
        Get
            Return m_ACI318_19
        End Get
    End Property

    Private ReadOnly Property Eurocode_2_2004 As cDCoEurocode_2_2004 Implements cDesignConcrete.Eurocode_2_2004
        Get
            Return m_Eurocode_2_2004
        End Get
    End Property

    Private ReadOnly Property SP63_13330_2012 As cDCoSP63133302011 Implements cDesignConcrete.SP63_13330_2012
        Get
            Return m_SP63_13330_2012
        End Get
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' CodeName is ByRef, so the name the inner call writes comes back to the caller. The status
    ''' integer is returned as is.
    ''' </summary>
    Private Function GetCode(ByRef CodeName As String) As Integer Implements cDesignConcrete.GetCode
        Return ObjInner.GetCode(CodeName)
    End Function

    ''' <summary>
    ''' Name is passed by value and PropName by reference, so only PropName can carry a value back
    ''' from the inner call.
    ''' </summary>
    Private Function GetDesignSection(ByVal Name As String, ByRef PropName As String) As Integer Implements cDesignConcrete.GetDesignSection
        Return ObjInner.GetDesignSection(Name, PropName)
    End Function

    ''' <summary>
    ''' Forwarded with no caching, so each call reflects the inner object's state at that moment.
    ''' </summary>
    Private Function GetResultsAvailable() As Boolean Implements cDesignConcrete.GetResultsAvailable
        Return ObjInner.GetResultsAvailable()
    End Function

    ''' <summary>
    ''' NumberItems and all arrays are ByRef and forwarded in declared order, so whatever the inner
    ''' call assigns, including new or resized arrays, reaches the caller. ItemType is passed
    ''' explicitly, so the inner call sees the value the caller's call resolved to.
    ''' </summary>
    Private Function GetSummaryResultsBeam(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Location() As Double, ByRef TopCombo() As String, ByRef TopArea() As Double, ByRef BotCombo() As String, ByRef BotArea() As Double, ByRef VMajorCombo() As String, ByRef VMajorArea() As Double, ByRef TLCombo() As String, ByRef TLArea() As Double, ByRef TTCombo() As String, ByRef TTArea() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.GetSummaryResultsBeam
        Return ObjInner.GetSummaryResultsBeam(Name, NumberItems, FrameName, Location, TopCombo, TopArea, BotCombo, BotArea, VMajorCombo, VMajorArea, TLCombo, TLArea, TTCombo, TTArea, ErrorSummary, WarningSummary, ItemType)
    End Function

    ''' <summary>
    ''' Same forwarding as the beam summary. MyOption is the only Integer array. Arguments are
    ''' matched by position, so their order must match the inner signature exactly.
    ''' </summary>
    Private Function GetSummaryResultsColumn(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef MyOption() As Integer, ByRef Location() As Double, ByRef PMMCombo() As String, ByRef PMMArea() As Double, ByRef PMMRatio() As Double, ByRef VMajorCombo() As String, ByRef AVMajor() As Double, ByRef VMinorCombo() As String, ByRef AVMinor() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.GetSummaryResultsColumn
        Return ObjInner.GetSummaryResultsColumn(Name, NumberItems, FrameName, MyOption, Location, PMMCombo, PMMArea, PMMRatio, VMajorCombo, AVMajor, VMinorCombo, AVMinor, ErrorSummary, WarningSummary, ItemType)
    End Function

    ''' <summary>
    ''' Joint results pair a combo-name array with each ratio array. The wrapper does not compare
    ''' the lengths of paired arrays.
    ''' </summary>
    Private Function GetSummaryResultsJoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LCJSRatioMajor() As String, ByRef JSRatioMajor() As Double, ByRef LCJSRatioMinor() As String, ByRef JSRatioMinor() As Double, ByRef LCBCCRatioMajor() As String, ByRef BCCRatioMajor() As Double, ByRef LCBCCRatioMinor() As String, ByRef BCCRatioMinor() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.GetSummaryResultsJoint
        Return ObjInner.GetSummaryResultsJoint(Name, NumberItems, FrameName, LCJSRatioMajor, JSRatioMajor, LCJSRatioMinor, JSRatioMinor, LCBCCRatioMajor, BCCRatioMajor, LCBCCRatioMinor, BCCRatioMinor, ErrorSummary, WarningSummary, ItemType)
    End Function

    ''' <summary>
    ''' The counterpart of GetCode, but CodeName is ByVal here, so only the status integer comes
    ''' back.
    ''' </summary>
    Private Function SetCode(ByVal CodeName As String) As Integer Implements cDesignConcrete.SetCode
        Return ObjInner.SetCode(CodeName)
    End Function

    ''' <summary>
    ''' Name, PropName, LastAnalysis and ItemType are forwarded untouched; the wrapper neither reads
    ''' nor validates any of them.
    ''' </summary>
    Private Function SetDesignSection(ByVal Name As String, ByVal PropName As String, ByVal LastAnalysis As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.SetDesignSection
        Return ObjInner.SetDesignSection(Name, PropName, LastAnalysis, ItemType)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the inner status directly; the wrapper does nothing before or
    ''' after the call.
    ''' </summary>
    Private Function StartDesign() As Integer Implements cDesignConcrete.StartDesign
        Return ObjInner.StartDesign()
    End Function
#End Region

#Region "Interface Properties"
    ''' <summary>
    ''' Same pattern as the properties above: the child built in the constructor is returned, not a
    ''' new wrapper on each read.
    ''' </summary>
    Private ReadOnly Property Chinese_2010 As cDCoChinese_2010 Implements cDesignConcrete.Chinese_2010
        Get
            Return m_Chinese_2010
        End Get
    End Property

    Private ReadOnly Property BS8110_97 As cDCoBS8110_97 Implements cDesignConcrete.BS8110_97
        Get
            Return m_BS8110_97
        End Get
    End Property

    Private ReadOnly Property AS_3600_09 As cDCoAS_3600_09 Implements cDesignConcrete.AS_3600_09
        Get
            Return m_AS_3600_09
        End Get
    End Property

    Private ReadOnly Property Indian_IS_456_2000 As cDCoIndian_IS_456_2000 Implements cDesignConcrete.Indian_IS_456_2000
        Get
            Return m_Indian_IS_456_2000
        End Get
    End Property
#End Region

#Region "Interface Methods"
    ''' <summary>
    ''' Item is ByVal and Value is ByRef, so the preference text comes back in Value and the status
    ''' in the return value.
    ''' </summary>
    Private Function GetRebarPrefsBeam(Item As Integer, ByRef Value As String) As Integer Implements cDesignConcrete.GetRebarPrefsBeam
        Return ObjInner.GetRebarPrefsBeam(Item, Value)
    End Function

    Private Function GetRebarPrefsColumn(Item As Integer, ByRef Value As String) As Integer Implements cDesignConcrete.GetRebarPrefsColumn
        Return ObjInner.GetRebarPrefsColumn(Item, Value)
    End Function

    ''' <summary>
    ''' The _2 variant adds required, minimum and provided areas for top, bottom and major shear. It
    ''' is forwarded on its own, separately from GetSummaryResultsBeam, and the wrapper derives
    ''' neither result from the other.
    ''' </summary>
    Private Function GetSummaryResultsBeam_2(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Location() As Double, ByRef TopCombo() As String, ByRef TopArea() As Double, ByRef TopAreaReq() As Double, ByRef TopAreaMin() As Double, ByRef TopAreaProvided() As Double, ByRef BotCombo() As String, ByRef BotArea() As Double, ByRef BotAreaReq() As Double, ByRef BotAreaMin() As Double, ByRef BotAreaProvided() As Double, ByRef VmajorCombo() As String, ByRef VmajorArea() As Double, ByRef VmajorAreaReq() As Double, ByRef VmajorAreaMin() As Double, ByRef VmajorAreaProvided() As Double, ByRef TLCombo() As String, ByRef TLArea() As Double, ByRef TTCombo() As String, ByRef TTArea() As Double, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.GetSummaryResultsBeam_2
        Return ObjInner.GetSummaryResultsBeam_2(Name, NumberItems, FrameName, Location, TopCombo, TopArea, TopAreaReq, TopAreaMin, TopAreaProvided, BotCombo, BotArea, BotAreaReq, BotAreaMin, BotAreaProvided, VmajorCombo, VmajorArea, VmajorAreaReq, VmajorAreaMin, VmajorAreaProvided, TLCombo, TLArea, TTCombo, TTArea, ErrorSummary, WarningSummary, ItemType)
    End Function
#End Region

#Region "Interface Properties"
    ''' <summary>
    ''' These three children are assigned in both constructors along with the rest, so each read
    ''' returns the instance built there.
    ''' </summary>
    Private ReadOnly Property AS_3600_2018 As cDCoAS_3600_2018 Implements cDesignConcrete.AS_3600_2018
        Get
            Return m_AS_3600_2018
        End Get
    End Property

    Private ReadOnly Property Mexican_RCDF_2017 As cDCoMexican_RCDF_2017 Implements cDesignConcrete.Mexican_RCDF_2017
        Get
            Return m_Mexican_RCDF_2017
        End Get
    End Property

    Private ReadOnly Property TS_500_2000_R2018 As cDCoTS_500_2000_R2018 Implements cDesignConcrete.TS_500_2000_R2018
        Get
            Return m_TS_500_2000_R2018
        End Get
    End Property
#End Region

#Region "Interface Methods"
    ''' <summary>
    ''' NumberItems, FrameName and FramingType come back by reference. FramingType is an Integer
    ''' array that the wrapper passes through without reading its values.
    ''' </summary>
    Private Function GetSeismicFramingType(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef FramingType() As Integer, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignConcrete.GetSeismicFramingType
        Return ObjInner.GetSeismicFramingType(Name, NumberItems, FrameName, FramingType, ItemType)
    End Function
#End Region

End Class

''' <summary>
''' Unlike wDesignConcrete, holds no child wrappers, so both constructors only hand their argument
''' to the base.
''' </summary>
Class wDesignShearWall
    Inherits cWrapper(Of cDesignShearWall)
    Implements cDesignShearWall

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region "Methods"
    ''' <summary>
    ''' Every parameter is a ByRef array, and they are forwarded in declared order. Many
    ''' neighbouring parameters share the Double or String type, so reordering them would swap
    ''' results with no compile error.
    ''' </summary>
    Private Function GetPierSummaryResults(ByRef Story() As String, ByRef PierLabel() As String, ByRef Station() As String, ByRef DesignType() As String, ByRef PierSecType() As String, ByRef EdgeBar() As String, ByRef EndBar() As String, ByRef BarSpacing() As Double, ByRef ReinfPercent() As Double, ByRef CurrPercent() As Double, ByRef DCRatio() As Double, ByRef PierLeg() As String, ByRef LegX1() As Double, ByRef LegY1() As Double, ByRef LegX2() As Double, ByRef LegY2() As Double, ByRef EdgeLeft() As Double, ByRef EdgeRight() As Double, ByRef AsLeft() As Double, ByRef AsRight() As Double, ByRef ShearAv() As Double, ByRef StressCompLeft() As Double, ByRef StressCompRight() As Double, ByRef StressLimitLeft() As Double, ByRef StressLimitRight() As Double, ByRef CDepthLeft() As Double, ByRef CLimitLeft() As Double, ByRef CDepthRight() As Double, ByRef CLimitRight() As Double, ByRef InelasticRotDemand() As Double, ByRef InelasticRotCapacity() As Double, ByRef NormCompStress() As Double, ByRef NormCompStressLimit() As Double, ByRef CDepth() As Double, ByRef BZoneL() As Double, ByRef BZoneR() As Double, ByRef BZoneLength() As Double, ByRef WarnMsg() As String, ByRef ErrMsg() As String) As Integer Implements cDesignShearWall.GetPierSummaryResults
        Return ObjInner.GetPierSummaryResults(Story, PierLabel, Station, DesignType, PierSecType, EdgeBar, EndBar, BarSpacing, ReinfPercent, CurrPercent, DCRatio, PierLeg, LegX1, LegY1, LegX2, LegY2, EdgeLeft, EdgeRight, AsLeft, AsRight, ShearAv, StressCompLeft, StressCompRight, StressLimitLeft, StressLimitRight, CDepthLeft, CLimitLeft, CDepthRight, CLimitRight, InelasticRotDemand, InelasticRotCapacity, NormCompStress, NormCompStressLimit, CDepth, BZoneL, BZoneR, BZoneLength, WarnMsg, ErrMsg)
    End Function

    ''' <summary>
    ''' Rebar data comes back in parallel arrays. fc, fy and fys are adjacent Double arrays, so
    ''' their order here must match the inner signature or the values would silently trade places.
    ''' </summary>
    Private Function GetRebar(ByRef AreaObjName() As String, ByRef StoryName() As String, ByRef PierLabel() As String, ByRef StationLocation() As String, ByRef LegID() As String, ByRef LeftX1() As Double, ByRef LeftY1() As Double, ByRef RightX2() As Double, ByRef RightY2() As Double, ByRef Length() As Double, ByRef Thickness() As Double, ByRef fc() As Double, ByRef fy() As Double, ByRef fys() As Double, ByRef Flexural() As String, ByRef ShearAndConfinement() As String) As Integer Implements cDesignShearWall.GetRebar
        Return ObjInner.GetRebar(AreaObjName, StoryName, PierLabel, StationLocation, LegID, LeftX1, LeftY1, RightX2, RightY2, Length, Thickness, fc, fy, fys, Flexural, ShearAndConfinement)
    End Function

    ''' <summary>
    ''' Spandrel results follow the same pattern: everything except the status integer comes back
    ''' through the ByRef arrays.
    ''' </summary>
    Private Function GetSpandrelSummaryResults(ByRef Story() As String, ByRef Spandrel() As String, ByRef Station() As String, ByRef TopRebar() As Double, ByRef TopRebarRatio() As Double, ByRef TopRebarCombo() As String, ByRef MuTop() As Double, ByRef BotRebar() As Double, ByRef BotRebarRatio() As Double, ByRef BotRebarCombo() As String, ByRef MuBot() As Double, ByRef AVert() As Double, ByRef AHorz() As Double, ByRef ShearCombo() As String, ByRef Vu() As Double, ByRef ADiag() As Double, ByRef ShearDiagCombo() As String, ByRef VuDiag() As Double, ByRef WarnMsg() As String, ByRef ErrMsg() As String) As Integer Implements cDesignShearWall.GetSpandrelSummaryResults
        Return ObjInner.GetSpandrelSummaryResults(Story, Spandrel, Station, TopRebar, TopRebarRatio, TopRebarCombo, MuTop, BotRebar, BotRebarRatio, BotRebarCombo, MuBot, AVert, AHorz, ShearCombo, Vu, ADiag, ShearDiagCombo, VuDiag, WarnMsg, ErrMsg)
    End Function

    ''' <summary>
    ''' The pier and spandrel preference getters mirror the beam and column ones in wDesignConcrete:
    ''' Item goes in by value, and Value comes back by reference.
    ''' </summary>
    Private Function GetRebarPrefsPier(Item As Integer, ByRef Value As String) As Integer Implements cDesignShearWall.GetRebarPrefsPier
        Return ObjInner.GetRebarPrefsPier(Item, Value)
    End Function

    Private Function GetRebarPrefsSpandrel(Item As Integer, ByRef Value As String) As Integer Implements cDesignShearWall.GetRebarPrefsSpandrel
        Return ObjInner.GetRebarPrefsSpandrel(Item, Value)
    End Function
#End Region
End Class
