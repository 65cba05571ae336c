''' <summary>
''' Implements cDesignSteel on top of a wrapped inner object. It forwards every method to ObjInner
''' and returns that call's result unchanged. Each design-code property returns a child wrapper that
''' is built once in the constructor and kept in a private field, so the same child comes back on
''' every read. There are two ways to build it. One takes an existing object, and the children wrap
''' that object's matching sub-objects through SafeProp. The other takes a channel name and gives
''' that same name to the base class and to every child.
''' </summary>
Friend Class wDesignSteel
    Inherits cWrapper(Of cDesignSteel)
    Implements cDesignSteel

    ''' <summary>
    ''' MyBase.New must run first in a Visual Basic constructor, so the wrapper is set up before the
    ''' children are created. Each child then receives what SafeProp returns for a lambda that reads
    ''' one property of a cDesignSteel.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New (objInner)
        ' The generic argument given to SafeProp matches the interface type of the property the
        ' lambda reads, and so the type the child constructor expects.
        m_AISC360_05_IBC2006 = New wDStAISC360_05_IBC2006(SafeProp(Of cDStAISC360_05_IBC2006)(Function(t As cDesignSteel) t.AISC360_05_IBC2006))
        m_Canadian_S16_09 = New wDStCanadian_S16_09(SafeProp(Of cDStCanadian_S16_09)(Function(t As cDesignSteel) t.Canadian_S16_09))
        m_Canadian_S16_14 = New wDStCanadian_S16_14(SafeProp(Of cDStCanadian_S16_14)(Function(t As cDesignSteel) t.Canadian_S16_14))
        m_Canadian_S16_19 = New wDStCanadian_S16_19(SafeProp(Of cDStCanadian_S16_19)(Function(t As cDesignSteel) t.Canadian_S16_19))
        m_Eurocode_3_2005 = New wDStEurocode_3_2005(SafeProp(Of cDStEurocode_3_2005)(Function(t As cDesignSteel) t.Eurocode_3_2005))
        m_SP16_13330_2011 = New wDStSP16_13330_2011(SafeProp(Of cDStSP16_13330_2011)(Function(t As cDesignSteel) t.SP16_13330_2011))
        m_AISC_LRFD93 = New wDStAISC_LRFD93(SafeProp(Of cDStAISC_LRFD93)(Function(t As cDesignSteel) t.AISC_LRFD93))
        m_Australian_AS4100_98 = New wDStAustralian_AS4100_98(SafeProp(Of cDStAustralian_AS4100_98)(Function(t As cDesignSteel) t.Australian_AS4100_98))
        m_BS5950_2000 = New wDStBS5950_2000(SafeProp(Of cDStBS5950_2000)(Function(t As cDesignSteel) t.BS5950_2000))
        m_Chinese_2010 = New wDStChinese_2010(SafeProp(Of cDStChinese_2010)(Function(t As cDesignSteel) t.Chinese_2010))
        m_Chinese_2018 = New wDStChinese_2018(SafeProp(Of cDStChinese_2018)(Function(t As cDesignSteel) t.Chinese_2018))
        m_Indian_IS_800_2007 = New wDStIndian_IS_800_2007(SafeProp(Of cDStIndian_IS_800_2007)(Function(t As cDesignSteel) t.Indian_IS_800_2007))
        m_NewZealand_NZS3404_97 = New wDStNewZealand_NZS3404_97(SafeProp(Of cDStNewZealand_NZS3404_97)(Function(t As cDesignSteel) t.NewZealand_NZS3404_97))
        ' The wrapper types for the two Italian properties are named wDStItalianNTC2008S and
        ' wDStItalianNTC2018S, not after the properties. The lambda must still read
        ' Italian_NTC_2008 or Italian_NTC_2018.
        m_Italian_NTC_2008 = New wDStItalianNTC2008S(SafeProp(Of cDStItalianNTC2008S)(Function(t As cDesignSteel) t.Italian_NTC_2008))
        m_Italian_NTC_2018 = New wDStItalianNTC2018S(SafeProp(Of cDStItalianNTC2018S)(Function(t As cDesignSteel) t.Italian_NTC_2018))
    End Sub

    ''' <summary>
    ''' Every child is built from the same channelName as the parent, so the whole tree of wrappers
    ''' uses one channel.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
        m_AISC360_05_IBC2006 = New wDStAISC360_05_IBC2006(channelName)
        m_Canadian_S16_09 = New wDStCanadian_S16_09(channelName)
        m_Canadian_S16_14 = New wDStCanadian_S16_14(channelName)
        m_Canadian_S16_19 = New wDStCanadian_S16_19(channelName)
        m_Eurocode_3_2005 = New wDStEurocode_3_2005(channelName)
        m_SP16_13330_2011 = New wDStSP16_13330_2011(channelName)
        m_AISC_LRFD93 = New wDStAISC_LRFD93(channelName)
        m_Australian_AS4100_98 = New wDStAustralian_AS4100_98(channelName)
        m_BS5950_2000 = New wDStBS5950_2000(channelName)
        m_Chinese_2010 = New wDStChinese_2010(channelName)
        m_Chinese_2018 = New wDStChinese_2018(channelName)
        m_Indian_IS_800_2007 = New wDStIndian_IS_800_2007(channelName)
        m_NewZealand_NZS3404_97 = New wDStNewZealand_NZS3404_97(channelName)
        ' Each of these assignments stands alone, so their order does not matter. Here the 2018
        ' field happens to be set before the 2008 field.
        m_Italian_NTC_2018 = New wDStItalianNTC2018S(channelName)
        m_Italian_NTC_2008 = New wDStItalianNTC2008S(channelName)
    End Sub

    ''' <summary>
    ''' Each m_ field is assigned only in the constructors and is returned unchanged by its
    ''' property. A new code property needs a field and a line in both constructors. If either line
    ''' is left out, the property returns Nothing when built that way.
    ''' </summary>
    Private m_Canadian_S16_09 As wDStCanadian_S16_09
    ''' <summary>
    ''' A Private member that carries Implements can still be reached through a cDesignSteel
    ''' reference, but not through a wDesignSteel reference.
    ''' </summary>
    Private ReadOnly Property Canadian_S16_09() As cDStCanadian_S16_09 Implements cDesignSteel.Canadian_S16_09
        Get
            Return m_Canadian_S16_09
        End Get
    End Property

    Private m_Canadian_S16_14 As wDStCanadian_S16_14
    Private ReadOnly Property Canadian_S16_14() As cDStCanadian_S16_14 Implements cDesignSteel.Canadian_S16_14
        Get
            Return m_Canadian_S16_14
        End Get
    End Property

    Private m_Canadian_S16_19 As wDStCanadian_S16_19
    Private ReadOnly Property Canadian_S16_19() As cDStCanadian_S16_19 Implements cDesignSteel.Canadian_S16_19
        Get
            Return m_Canadian_S16_19
        End Get
    End Property

    Private m_SP16_13330_2011 As wDStSP16_13330_2011
    Private ReadOnly Property SP16_13330_2011() As cDStSP16_13330_2011 Implements cDesignSteel.SP16_13330_2011
        Get
            Return m_SP16_13330_2011
        End Get
    End Property

    ''' <summary>
    ''' The inner object does the deletion, and its integer status is returned without being
    ''' checked.
    ''' </summary>
    Private Function DeleteResults() As Integer Implements cDesignSteel.DeleteResults
        Return ObjInner.DeleteResults()
    End Function

    Private m_Eurocode_3_2005 As wDStEurocode_3_2005
    Private ReadOnly Property Eurocode_3_2005() As cDStEurocode_3_2005 Implements cDesignSteel.Eurocode_3_2005
        Get
            Return m_Eurocode_3_2005
        End Get
    End Property

    ''' <summary>
    ''' CodeName is ByRef, so the name the inner call writes into it reaches the caller.
    ''' </summary>
    Private Function GetCode(ByRef CodeName As String) As Integer Implements cDesignSteel.GetCode
        Return ObjInner.GetCode(CodeName)
    End Function

    ''' <summary>
    ''' NumberItems and MyName are ByRef. The count and array the inner call produces are exactly
    ''' what the caller gets back.
    ''' </summary>
    Private Function GetComboDeflection(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignSteel.GetComboDeflection
        Return ObjInner.GetComboDeflection(NumberItems, MyName)
    End Function

    Private Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignSteel.GetComboStrength
        Return ObjInner.GetComboStrength(NumberItems, MyName)
    End Function

    Private Function GetDesignSection(Name As String, ByRef PropName As String) As Integer Implements cDesignSteel.GetDesignSection
        Return ObjInner.GetDesignSection(Name, PropName)
    End Function

    Private Function GetGroup(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignSteel.GetGroup
        Return ObjInner.GetGroup(NumberItems, MyName)
    End Function

    ''' <summary>
    ''' The inner Boolean is returned as is. This wrapper does not use it to guard any other call
    ''' here, StartDesign included.
    ''' </summary>
    Private Function GetResultsAvailable() As Boolean Implements cDesignSteel.GetResultsAvailable
        Return ObjInner.GetResultsAvailable()
    End Function

    ''' <summary>
    ''' All the output arrays are passed ByRef in the interface's order. Swapping two of them would
    ''' silently mix up the results. ItemType is eItemType.Objects when the caller leaves it out.
    ''' </summary>
    Private Function GetSummaryResults(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef Ratio() As Double, ByRef RatioType() As Integer, ByRef Location() As Double, ByRef ComboName() As String, ByRef ErrorSummary() As String, ByRef WarningSummary() As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignSteel.GetSummaryResults
        Return ObjInner.GetSummaryResults(Name, NumberItems, FrameName, Ratio, RatioType, Location, ComboName, ErrorSummary, WarningSummary, ItemType)
    End Function

    ''' <summary>
    ''' Active is an output here and is filled by the inner call. In SetTargetDispl it is an
    ''' optional input instead.
    ''' </summary>
    Private Function GetTargetDispl(ByRef NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, ByRef Active As Boolean) As Integer Implements cDesignSteel.GetTargetDispl
        Return ObjInner.GetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    ''' <summary>
    ''' ModalCase is ByRef, so the getter can return the modal case name as well as the Mode and
    ''' Period arrays.
    ''' </summary>
    Private Function GetTargetPeriod(ByRef NumberItems As Integer, ByRef ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, ByRef Active As Boolean) As Integer Implements cDesignSteel.GetTargetPeriod
        Return ObjInner.GetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    Private Function ResetOverwrites() As Integer Implements cDesignSteel.ResetOverwrites
        Return ObjInner.ResetOverwrites()
    End Function

    ''' <summary>
    ''' Name is used together with ItemType, which defaults to eItemType.Objects.
    ''' </summary>
    Private Function SetAutoSelectNull(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignSteel.SetAutoSelectNull
        Return ObjInner.SetAutoSelectNull(Name, ItemType)
    End Function

    Private Function SetCode(CodeName As String) As Integer Implements cDesignSteel.SetCode
        Return ObjInner.SetCode(CodeName)
    End Function

    ''' <summary>
    ''' Selected goes through unchanged, so the inner object decides whether the combination is
    ''' added or removed.
    ''' </summary>
    Private Function SetComboDeflection(Name As String, Selected As Boolean) As Integer Implements cDesignSteel.SetComboDeflection
        Return ObjInner.SetComboDeflection(Name, Selected)
    End Function

    Private Function SetComboStrength(Name As String, Selected As Boolean) As Integer Implements cDesignSteel.SetComboStrength
        Return ObjInner.SetComboStrength(Name, Selected)
    End Function

    Private Function SetDesignSection(Name As String, PropName As String, LastAnalysis As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignSteel.SetDesignSection
        Return ObjInner.SetDesignSection(Name, PropName, LastAnalysis, ItemType)
    End Function

    Private Function SetGroup(Name As String, Selected As Boolean) As Integer Implements cDesignSteel.SetGroup
        Return ObjInner.SetGroup(Name, Selected)
    End Function

    ''' <summary>
    ''' NumberItems is ByVal and the three arrays are ByRef. When Active is omitted it defaults to
    ''' True, so target displacements are set active unless the caller passes False.
    ''' </summary>
    Private Function SetTargetDispl(NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, Optional Active As Boolean = True) As Integer Implements cDesignSteel.SetTargetDispl
        Return ObjInner.SetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    ''' <summary>
    ''' This follows the same pattern as SetTargetDispl: Active defaults to True, and the Mode and
    ''' Period arrays are passed by reference.
    ''' </summary>
    Private Function SetTargetPeriod(NumberItems As Integer, ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, Optional Active As Boolean = True) As Integer Implements cDesignSteel.SetTargetPeriod
        Return ObjInner.SetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    ''' <summary>
    ''' Nothing is checked before the call is forwarded, so any requirements before a design run are
    ''' left to the inner object.
    ''' </summary>
    Private Function StartDesign() As Integer Implements cDesignSteel.StartDesign
        Return ObjInner.StartDesign()
    End Function

    ''' <summary>
    ''' N1 and N2 are ByRef alongside NumberItems and MyName, and all four are filled by the inner
    ''' call.
    ''' </summary>
    Private Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer Implements cDesignSteel.VerifyPassed
        Return ObjInner.VerifyPassed(NumberItems, N1, N2, MyName)
    End Function

    Private Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignSteel.VerifySections
        Return ObjInner.VerifySections(NumberItems, MyName)
    End Function

    ''' <summary>
    ''' This returns the child wrapper created in the constructor, so repeated reads give the same
    ''' instance.
    ''' </summary>
    Private m_AISC_LRFD93 As wDStAISC_LRFD93
    Private ReadOnly Property AISC_LRFD93() As cDStAISC_LRFD93 Implements cDesignSteel.AISC_LRFD93
        Get
            Return m_AISC_LRFD93
        End Get
    End Property

    Private m_Australian_AS4100_98 As wDStAustralian_AS4100_98
    Private ReadOnly Property Australian_AS4100_98() As cDStAustralian_AS4100_98 Implements cDesignSteel.Australian_AS4100_98
        Get
            Return m_Australian_AS4100_98
        End Get
    End Property

    Private m_BS5950_2000 As wDStBS5950_2000
    Private ReadOnly Property BS5950_2000() As cDStBS5950_2000 Implements cDesignSteel.BS5950_2000
        Get
            Return m_BS5950_2000
        End Get
    End Property

    Private m_Chinese_2010 As wDStChinese_2010
    Private ReadOnly Property Chinese_2010() As cDStChinese_2010 Implements cDesignSteel.Chinese_2010
        Get
            Return m_Chinese_2010
        End Get
    End Property

    Private m_Chinese_2018 As wDStChinese_2018
    Private ReadOnly Property Chinese_2018() As cDStChinese_2018 Implements cDesignSteel.Chinese_2018
        Get
            Return m_Chinese_2018
        End Get
    End Property

    Private m_Indian_IS_800_2007 As wDStIndian_IS_800_2007
    Private ReadOnly Property Indian_IS_800_2007() As cDStIndian_IS_800_2007 Implements cDesignSteel.Indian_IS_800_2007
        Get
            Return m_Indian_IS_800_2007
        End Get
    End Property

    Private m_NewZealand_NZS3404_97 As wDStNewZealand_NZS3404_97
    Private ReadOnly Property NewZealand_NZS3404_97() As cDStNewZealand_NZS3404_97 Implements cDesignSteel.NewZealand_NZS3404_97
        Get
            Return m_NewZealand_NZS3404_97
        End Get
    End Property

    ''' <summary>
    ''' The field's type is the wrapper wDStItalianNTC2008S, which the property returns as the
    ''' interface cDStItalianNTC2008S.
    ''' </summary>
    Private m_Italian_NTC_2008 As wDStItalianNTC2008S
    Private ReadOnly Property Italian_NTC_2008() As cDStItalianNTC2008S Implements cDesignSteel.Italian_NTC_2008
        Get
            Return m_Italian_NTC_2008
        End Get
    End Property

    Private m_Italian_NTC_2018 As wDStItalianNTC2018S
    Private ReadOnly Property Italian_NTC_2018() As cDStItalianNTC2018S Implements cDesignSteel.Italian_NTC_2018
        Get
            Return m_Italian_NTC_2018
        End Get
    End Property

    ''' <summary>
    ''' This child is assigned first in both constructors, unlike its place among the fields here.
    ''' </summary>
    Private m_AISC360_05_IBC2006 As wDStAISC360_05_IBC2006
    Private ReadOnly Property AISC360_05_IBC2006() As cDStAISC360_05_IBC2006 Implements cDesignSteel.AISC360_05_IBC2006
        Get
            Return m_AISC360_05_IBC2006
        End Get
    End Property

    ''' <summary>
    ''' This variant returns per-check ratios and combinations instead of the single Ratio and
    ''' Location arrays of GetSummaryResults. All fourteen outputs must keep the interface's order.
    ''' </summary>
    Private Function GetSummaryResults_2(Name As String, ByRef NumberItems As Integer, ByRef FrameType() As String, ByRef DesignSect() As String, ByRef Status() As String, ByRef PMMCombo() As String, ByRef PMMRatio() As Double, ByRef PRatio() As Double, ByRef MMajRatio() As Double, ByRef MMinRatio() As Double, ByRef VMajCombo() As String, ByRef VMajRatio() As Double, ByRef VMinCombo() As String, ByRef VMinRatio() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignSteel.GetSummaryResults_2
        Return ObjInner.GetSummaryResults_2(Name, NumberItems, FrameType, DesignSect, Status, PMMCombo, PMMRatio, PRatio, MMajRatio, MMinRatio, VMajCombo, VMajRatio, VMinCombo, VMinRatio, ItemType)
    End Function

    ''' <summary>
    ''' This variant adds FrameName and returns FrameType as eFrameDesignOrientation values, not
    ''' strings. Otherwise it forwards the same outputs as GetSummaryResults_2.
    ''' </summary>
    Private Function GetSummaryResults_3(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef FrameType() As eFrameDesignOrientation, ByRef DesignSect() As String, ByRef Status() As String, ByRef PMMCombo() As String, ByRef PMMRatio() As Double, ByRef PRatio() As Double, ByRef MMajRatio() As Double, ByRef MMinRatio() As Double, ByRef VMajCombo() As String, ByRef VMajRatio() As Double, ByRef VMinCombo() As String, ByRef VMinRatio() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignSteel.GetSummaryResults_3
        Return ObjInner.GetSummaryResults_3(Name, NumberItems, FrameName, FrameType, DesignSect, Status, PMMCombo, PMMRatio, PRatio, MMajRatio, MMinRatio, VMajCombo, VMajRatio, VMinCombo, VMinRatio, ItemType)
    End Function

End Class
