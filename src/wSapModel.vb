''' <summary>
''' Adapter for cSapModel. Both constructors build one child adapter per property: from the inner
''' object's property in object mode, from the same channel name in channel mode. The version is
''' the host program's API version, handed to the children whose members are gated on it.
''' </summary>
Friend Class wSapModel
    Inherits cWrapper(Of cSapModel)
    Implements cSapModel

    ''' <summary>
    ''' The field has the concrete adapter type while the property has the interface type. Adapters
    ''' implement their interface members privately, so the interface reference File returns is what
    ''' lets callers reach them.
    ''' </summary>
    Private m_File As wFile
    ''' <summary>
    ''' ReadOnly and returning the stored field, so every read gives back the same adapter instance
    ''' the constructor built, never a new one.
    ''' </summary>
    Private ReadOnly Property File As cFile Implements cSapModel.File
        Get
            Return m_File
        End Get
    End Property

    ''' <summary>
    ''' Like every m_ field here, this is assigned only in the two constructors below, so the
    ''' instance it holds never changes over the life of this object.
    ''' </summary>
    Private m_Analyze As wAnalyze
    Private ReadOnly Property Analyze As cAnalyze Implements cSapModel.Analyze
        Get
            Return m_Analyze
        End Get
    End Property

    ''' <summary>
    ''' Exposed as Results but backed by wAnalysisResults; property names and adapter class names do
    ''' not always match, so trace by type rather than by name.
    ''' </summary>
    Private m_Results As wAnalysisResults
    Private ReadOnly Property Results As cAnalysisResults Implements cSapModel.Results
        Get
            Return m_Results
        End Get
    End Property

    Private m_AreaElm As wAreaElm
    Private ReadOnly Property AreaElm As cAreaElm Implements cSapModel.AreaElm
        Get
            Return m_AreaElm
        End Get
    End Property

    Private m_AreaObj As wAreaObj
    Private ReadOnly Property AreaObj As cAreaObj Implements cSapModel.AreaObj
        Get
            Return m_AreaObj
        End Get
    End Property

    ''' <summary>
    ''' Exposed as RespCombo but backed by wCombo, which implements cCombo.
    ''' </summary>
    Private m_RespCombo As wCombo
    Private ReadOnly Property RespCombo As cCombo Implements cSapModel.RespCombo
        Get
            Return m_RespCombo
        End Get
    End Property

    ''' <summary>
    ''' Exposed as ConstraintDef but backed by wConstraint.
    ''' </summary>
    Private m_ConstraintDef As wConstraint
    Private ReadOnly Property ConstraintDef As cConstraint Implements cSapModel.ConstraintDef
        Get
            Return m_ConstraintDef
        End Get
    End Property

    ''' <summary>
    ''' The getter does no work beyond returning the field, so any cost of building this adapter was
    ''' paid once, in the constructor.
    ''' </summary>
    Private m_DatabaseTables As wDatabaseTables
    Private ReadOnly Property DatabaseTables As cDatabaseTables Implements cSapModel.DatabaseTables
        Get
            Return m_DatabaseTables
        End Get
    End Property

    ''' <summary>
    ''' Unlike DesignCompositeColumn next to it, this adapter gets no version argument in either
    ''' constructor.
    ''' </summary>
    Private m_DesignCompositeBeam As wDesignCompositeBeam
    Private ReadOnly Property DesignCompositeBeam As cDesignCompositeBeam Implements cSapModel.DesignCompositeBeam
        Get
            Return m_DesignCompositeBeam
        End Get
    End Property

    ''' <summary>
    ''' One of only two children built with an extra version argument, OAPIVersionNumberGUI, in both
    ''' constructors; the other is SectCut.
    ''' </summary>
    Private m_DesignCompositeColumn As wDesignCompositeColumn
    Private ReadOnly Property DesignCompositeColumn As cDesignCompositeColumn Implements cSapModel.DesignCompositeColumn
        Get
            Return m_DesignCompositeColumn
        End Get
    End Property

    Private m_DesignConcrete As wDesignConcrete
    Private ReadOnly Property DesignConcrete As cDesignConcrete Implements cSapModel.DesignConcrete
        Get
            Return m_DesignConcrete
        End Get
    End Property

    Private m_DesignConcreteSlab As wDesignConcreteSlab
    Private ReadOnly Property DesignConcreteSlab As cDesignConcreteSlab Implements cSapModel.DesignConcreteSlab
        Get
            Return m_DesignConcreteSlab
        End Get
    End Property

    Private m_DesignResults As wDesignResults
    Private ReadOnly Property DesignResults As cDesignResults Implements cSapModel.DesignResults
        Get
            Return m_DesignResults
        End Get
    End Property

    Private m_DesignShearWall As wDesignShearWall
    Private ReadOnly Property DesignShearWall As cDesignShearWall Implements cSapModel.DesignShearWall
        Get
            Return m_DesignShearWall
        End Get
    End Property

    Private m_DesignSteel As wDesignSteel
    Private ReadOnly Property DesignSteel As cDesignSteel Implements cSapModel.DesignSteel
        Get
            Return m_DesignSteel
        End Get
    End Property

    Private m_Detailing As wDetailing
    Private ReadOnly Property Detailing As cDetailing Implements cSapModel.Detailing
        Get
            Return m_Detailing
        End Get
    End Property

    Private m_Diaphragm As wDiaphragm
    Private ReadOnly Property Diaphragm As cDiaphragm Implements cSapModel.Diaphragm
        Get
            Return m_Diaphragm
        End Get
    End Property

    Private m_EditArea As wEditArea
    Private ReadOnly Property EditArea As cEditArea Implements cSapModel.EditArea
        Get
            Return m_EditArea
        End Get
    End Property

    Private m_EditFrame As wEditFrame
    Private ReadOnly Property EditFrame As cEditFrame Implements cSapModel.EditFrame
        Get
            Return m_EditFrame
        End Get
    End Property

    Private m_EditGeneral As wEditGeneral
    Private ReadOnly Property EditGeneral As cEditGeneral Implements cSapModel.EditGeneral
        Get
            Return m_EditGeneral
        End Get
    End Property

    Private m_EditPoint As wEditPoint
    Private ReadOnly Property EditPoint As cEditPoint Implements cSapModel.EditPoint
        Get
            Return m_EditPoint
        End Get
    End Property

    Private m_FrameObj As wFrameObj
    Private ReadOnly Property FrameObj As cFrameObj Implements cSapModel.FrameObj
        Get
            Return m_FrameObj
        End Get
    End Property

    ''' <summary>
    ''' Exposed as Func and backed by wFunction, which implements cFunction.
    ''' </summary>
    Private m_Func As wFunction
    Private ReadOnly Property Func As cFunction Implements cSapModel.Func
        Get
            Return m_Func
        End Get
    End Property

    Private m_GenDispl As wGenDispl
    Private ReadOnly Property GenDispl As cGenDispl Implements cSapModel.GenDispl
        Get
            Return m_GenDispl
        End Get
    End Property

    Private m_GenRefLine As wGenRefLine
    Private ReadOnly Property GenRefLine As cGenRefLine Implements cSapModel.GenRefLine
        Get
            Return m_GenRefLine
        End Get
    End Property

    Private m_GridSys As wGridSys
    Private ReadOnly Property GridSys As cGridSys Implements cSapModel.GridSys
        Get
            Return m_GridSys
        End Get
    End Property

    ''' <summary>
    ''' Exposed as GroupDef but backed by wGroup.
    ''' </summary>
    Private m_GroupDef As wGroup
    Private ReadOnly Property GroupDef As cGroup Implements cSapModel.GroupDef
        Get
            Return m_GroupDef
        End Get
    End Property

    ''' <summary>
    ''' Callers reach the private members of wLineElm through this cLineElm-typed property, because
    ''' those members cannot be called on a wLineElm reference.
    ''' </summary>
    Private m_LineElm As wLineElm
    Private ReadOnly Property LineElm As cLineElm Implements cSapModel.LineElm
        Get
            Return m_LineElm
        End Get
    End Property

    ''' <summary>
    ''' Works the same way for wLinkObj: its privately implemented members are reachable through the
    ''' cLinkObj returned here.
    ''' </summary>
    Private m_LinkObj As wLinkObj
    Private ReadOnly Property LinkObj As cLinkObj Implements cSapModel.LinkObj
        Get
            Return m_LinkObj
        End Get
    End Property

    Private m_LoadCases As wLoadCases
    Private ReadOnly Property LoadCases As cLoadCases Implements cSapModel.LoadCases
        Get
            Return m_LoadCases
        End Get
    End Property

    Private m_LoadPatterns As wLoadPatterns
    Private ReadOnly Property LoadPatterns As cLoadPatterns Implements cSapModel.LoadPatterns
        Get
            Return m_LoadPatterns
        End Get
    End Property

    Private m_NamedDisplay As wNamedDisplay
    Private ReadOnly Property NamedDisplay As cNamedDisplay Implements cSapModel.NamedDisplay
        Get
            Return m_NamedDisplay
        End Get
    End Property

    Private m_NamedSet As wNamedSet
    Private ReadOnly Property NamedSet As cNamedSet Implements cSapModel.NamedSet
        Get
            Return m_NamedSet
        End Get
    End Property

    Private m_Options As wOptions
    Private ReadOnly Property Options As cOptions Implements cSapModel.Options
        Get
            Return m_Options
        End Get
    End Property

    ''' <summary>
    ''' Exposed as PatternDef but backed by wPattern.
    ''' </summary>
    Private m_PatternDef As wPattern
    Private ReadOnly Property PatternDef As cPattern Implements cSapModel.PatternDef
        Get
            Return m_PatternDef
        End Get
    End Property

    Private m_PierLabel As wPierLabel
    Private ReadOnly Property PierLabel As cPierLabel Implements cSapModel.PierLabel
        Get
            Return m_PierLabel
        End Get
    End Property

    Private m_PointObj As wPointObj
    Private ReadOnly Property PointObj As cPointObj Implements cSapModel.PointObj
        Get
            Return m_PointObj
        End Get
    End Property

    Private m_PropFrame As wPropFrame
    Private ReadOnly Property PropFrame As cPropFrame Implements cSapModel.PropFrame
        Get
            Return m_PropFrame
        End Get
    End Property

    ''' <summary>
    ''' Exposed as SectCut but backed by wSectionCut, the second child that receives
    ''' OAPIVersionNumberGUI.
    ''' </summary>
    Private m_SectCut As wSectionCut
    Private ReadOnly Property SectCut As cSectionCut Implements cSapModel.SectCut
        Get
            Return m_SectCut
        End Get
    End Property

    ''' <summary>
    ''' Exposed as SelectObj but backed by wSelect.
    ''' </summary>
    Private m_SelectObj As wSelect
    Private ReadOnly Property SelectObj As cSelect Implements cSapModel.SelectObj
        Get
            Return m_SelectObj
        End Get
    End Property

    Private m_SpandrelLabel As wSpandrelLabel
    Private ReadOnly Property SpandrelLabel As cSpandrelLabel Implements cSapModel.SpandrelLabel
        Get
            Return m_SpandrelLabel
        End Get
    End Property

    Private m_Story As wStory
    Private ReadOnly Property Story As cStory Implements cSapModel.Story
        Get
            Return m_Story
        End Get
    End Property

    Private m_TendonObj As wTendonObj
    Private ReadOnly Property TendonObj As cTendonObj Implements cSapModel.TendonObj
        Get
            Return m_TendonObj
        End Get
    End Property

    Private m_Tower As wTower
    Private ReadOnly Property Tower As cTower Implements cSapModel.Tower
        Get
            Return m_Tower
        End Get
    End Property

    ''' <summary>
    ''' As with every property above, a mode whose constructor skipped this field would leave it
    ''' Nothing and the getter would return Nothing.
    ''' </summary>
    Private m_View As wView
    Private ReadOnly Property View As cView Implements cSapModel.View
        Get
            Return m_View
        End Get
    End Property

    ''' <summary>
    ''' Object mode. VB requires MyBase.New to be the first statement, so the base constructor has
    ''' already run with objInner and version before any SafeProp call below.
    ''' </summary>
    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
        ' Each lambda reads one property of the inner cSapModel and is handed to SafeProp; what
        ' SafeProp returns becomes the inner object of the matching child adapter. The children
        ' are built one at a time in this order.
        m_File = New wFile(SafeProp(Function(t) t.File))
        m_Analyze = New wAnalyze(SafeProp(Function(t) t.Analyze))
        m_Results = New wAnalysisResults(SafeProp(Function(t) t.Results))
        m_AreaElm = New wAreaElm(SafeProp(Function(t) t.AreaElm))
        m_AreaObj = New wAreaObj(SafeProp(Function(t) t.AreaObj))
        m_RespCombo = New wCombo(SafeProp(Function(t) t.RespCombo))
        m_ConstraintDef = New wConstraint(SafeProp(Function(t) t.ConstraintDef))
        m_DatabaseTables = New wDatabaseTables(SafeProp(Function(t) t.DatabaseTables))
        m_DesignCompositeBeam = New wDesignCompositeBeam(SafeProp(Function(t) t.DesignCompositeBeam))
        ' The version handed to this child is OAPIVersionNumberGUI, not this constructor's version
        ' parameter; the same holds for SectCut below.
        m_DesignCompositeColumn = New wDesignCompositeColumn(SafeProp(Function(t) t.DesignCompositeColumn), OAPIVersionNumberGUI)
        m_DesignConcrete = New wDesignConcrete(SafeProp(Function(t) t.DesignConcrete))
        m_DesignConcreteSlab = New wDesignConcreteSlab(SafeProp(Function(t) t.DesignConcreteSlab))
        m_DesignResults = New wDesignResults(SafeProp(Function(t) t.DesignResults))
        m_DesignShearWall = New wDesignShearWall(SafeProp(Function(t) t.DesignShearWall))
        m_DesignSteel = New wDesignSteel(SafeProp(Function(t) t.DesignSteel))
        m_Detailing = New wDetailing(SafeProp(Function(t) t.Detailing))
        m_Diaphragm = New wDiaphragm(SafeProp(Function(t) t.Diaphragm))
        m_EditArea = New wEditArea(SafeProp(Function(t) t.EditArea))
        m_EditFrame = New wEditFrame(SafeProp(Function(t) t.EditFrame))
        m_EditGeneral = New wEditGeneral(SafeProp(Function(t) t.EditGeneral))
        m_EditPoint = New wEditPoint(SafeProp(Function(t) t.EditPoint))
        m_FrameObj = New wFrameObj(SafeProp(Function(t) t.FrameObj))
        m_Func = New wFunction(SafeProp(Function(t) t.Func))
        m_GenDispl = New wGenDispl(SafeProp(Function(t) t.GenDispl))
        m_GenRefLine = New wGenRefLine(SafeProp(Function(t) t.GenRefLine))
        m_GridSys = New wGridSys(SafeProp(Function(t) t.GridSys))
        m_GroupDef = New wGroup(SafeProp(Function(t) t.GroupDef))
        ' The object-mode path for wLineElm: its Object constructor receives the SafeProp result
        ' for LineElm.
        m_LineElm = New wLineElm(SafeProp(Function(t) t.LineElm))
        m_LinkObj = New wLinkObj(SafeProp(Function(t) t.LinkObj))
        m_LoadCases = New wLoadCases(SafeProp(Function(t) t.LoadCases))
        m_LoadPatterns = New wLoadPatterns(SafeProp(Function(t) t.LoadPatterns))
        m_NamedDisplay = New wNamedDisplay(SafeProp(Function(t) t.NamedDisplay))
        m_NamedSet = New wNamedSet(SafeProp(Function(t) t.NamedSet))
        m_Options = New wOptions(SafeProp(Function(t) t.Options))
        m_PatternDef = New wPattern(SafeProp(Function(t) t.PatternDef))
        m_PierLabel = New wPierLabel(SafeProp(Function(t) t.PierLabel))
        m_PointObj = New wPointObj(SafeProp(Function(t) t.PointObj))
        m_PropFrame = New wPropFrame(SafeProp(Function(t) t.PropFrame))
        ' The second child given OAPIVersionNumberGUI; its channel-mode counterpart below passes
        ' the same value.
        m_SectCut = New wSectionCut(SafeProp(Function(t) t.SectCut), OAPIVersionNumberGUI)
        m_SelectObj = New wSelect(SafeProp(Function(t) t.SelectObj))
        m_SpandrelLabel = New wSpandrelLabel(SafeProp(Function(t) t.SpandrelLabel))
        m_Story = New wStory(SafeProp(Function(t) t.Story))
        m_TendonObj = New wTendonObj(SafeProp(Function(t) t.TendonObj))
        m_Tower = New wTower(SafeProp(Function(t) t.Tower))
        ' A new property needs its own line in both constructors; a field left unassigned stays
        ' Nothing and its getter returns Nothing in that mode.
        m_View = New wView(SafeProp(Function(t) t.View))
    End Sub

    ''' <summary>
    ''' Channel mode: no inner object is given, so no SafeProp calls are made. Every child receives
    ''' the same channelName, so all of them share one channel.
    ''' </summary>
    Public Sub New(channelName As String, version As Double)
        MyBase.New(channelName, version)
        m_File = New wFile(channelName)
        m_Analyze = New wAnalyze(channelName)
        m_Results = New wAnalysisResults(channelName)
        m_AreaElm = New wAreaElm(channelName)
        m_AreaObj = New wAreaObj(channelName)
        m_RespCombo = New wCombo(channelName)
        m_ConstraintDef = New wConstraint(channelName)
        m_DatabaseTables = New wDatabaseTables(channelName)
        m_DesignCompositeBeam = New wDesignCompositeBeam(channelName)
        ' Passes the same OAPIVersionNumberGUI as the object-mode constructor, so this child gets
        ' the same version in both modes.
        m_DesignCompositeColumn = New wDesignCompositeColumn(channelName, OAPIVersionNumberGUI)
        m_DesignConcrete = New wDesignConcrete(channelName)
        m_DesignConcreteSlab = New wDesignConcreteSlab(channelName)
        m_DesignResults = New wDesignResults(channelName)
        m_DesignShearWall = New wDesignShearWall(channelName)
        m_DesignSteel = New wDesignSteel(channelName)
        m_Detailing = New wDetailing(channelName)
        m_Diaphragm = New wDiaphragm(channelName)
        m_EditArea = New wEditArea(channelName)
        m_EditFrame = New wEditFrame(channelName)
        m_EditGeneral = New wEditGeneral(channelName)
        m_EditPoint = New wEditPoint(channelName)
        m_FrameObj = New wFrameObj(channelName)
        m_Func = New wFunction(channelName)
        m_GenDispl = New wGenDispl(channelName)
        m_GenRefLine = New wGenRefLine(channelName)
        m_GridSys = New wGridSys(channelName)
        m_GroupDef = New wGroup(channelName)
        m_LineElm = New wLineElm(channelName)
        m_LinkObj = New wLinkObj(channelName)
        m_LoadCases = New wLoadCases(channelName)
        m_LoadPatterns = New wLoadPatterns(channelName)
        m_NamedDisplay = New wNamedDisplay(channelName)
        m_NamedSet = New wNamedSet(channelName)
        m_Options = New wOptions(channelName)
        m_PatternDef = New wPattern(channelName)
        m_PierLabel = New wPierLabel(channelName)
        m_PointObj = New wPointObj(channelName)
        m_PropFrame = New wPropFrame(channelName)
        ' Matches the object-mode line for SectCut, including the OAPIVersionNumberGUI argument.
        m_SectCut = New wSectionCut(channelName, OAPIVersionNumberGUI)
        m_SelectObj = New wSelect(channelName)
        m_SpandrelLabel = New wSpandrelLabel(channelName)
        m_Story = New wStory(channelName)
        m_TendonObj = New wTendonObj(channelName)
        m_Tower = New wTower(channelName)
        ' The last of the assignments; this list must match the object-mode list field for field.
        m_View = New wView(channelName)
    End Sub

End Class
