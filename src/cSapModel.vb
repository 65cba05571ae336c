Imports System.Runtime.InteropServices

''' <summary>
''' The model of a host program, as cOAPI.SapModel hands it out: one read-only property for each
''' API object of the model.
''' </summary>
<Guid("89AB2238-722F-4A40-904B-D3E8ECAE1FC6")>
Public Interface cSapModel

    ''' <summary>
    ''' Channel mode uses each property's declared type, not its name: cWrapper builds the address
    ''' as the channel name plus "/" plus GetType(T).Name, so this object is found at NAME/cFile.
    ''' </summary>
    <DispId(1)>
    ReadOnly Property File As cFile

    ''' <summary>
    ''' Where an adapter reads a property here through SafeProp, a host program that lacks it yields
    ''' Nothing for the child adapter rather than an exception.
    ''' </summary>
    <DispId(2)>
    ReadOnly Property Analyze As cAnalyze

    <DispId(3)>
    ReadOnly Property Results As cAnalysisResults

    <DispId(4)>
    ReadOnly Property AreaElm As cAreaElm

    <DispId(5)>
    ReadOnly Property AreaObj As cAreaObj

    ''' <summary>
    ''' Here the names differ: RespCombo has the type cCombo, so in channel mode its object lives at
    ''' NAME/cCombo, not NAME/RespCombo.
    ''' </summary>
    <DispId(6)>
    ReadOnly Property RespCombo As cCombo

    <DispId(7)>
    ReadOnly Property ConstraintDef As cConstraint

    <DispId(8)>
    ReadOnly Property DatabaseTables As cDatabaseTables

    <DispId(9)>
    ReadOnly Property DesignCompositeBeam As cDesignCompositeBeam

    <DispId(10)>
    ReadOnly Property DesignCompositeColumn As cDesignCompositeColumn

    <DispId(11)>
    ReadOnly Property DesignConcrete As cDesignConcrete

    <DispId(12)>
    ReadOnly Property DesignConcreteSlab As cDesignConcreteSlab

    <DispId(13)>
    ReadOnly Property DesignResults As cDesignResults

    <DispId(14)>
    ReadOnly Property DesignShearWall As cDesignShearWall

    <DispId(15)>
    ReadOnly Property DesignSteel As cDesignSteel

    <DispId(16)>
    ReadOnly Property Detailing As cDetailing

    <DispId(17)>
    ReadOnly Property Diaphragm As cDiaphragm

    <DispId(18)>
    ReadOnly Property EditArea As cEditArea

    <DispId(19)>
    ReadOnly Property EditFrame As cEditFrame

    <DispId(20)>
    ReadOnly Property EditGeneral As cEditGeneral

    <DispId(21)>
    ReadOnly Property EditPoint As cEditPoint

    <DispId(22)>
    ReadOnly Property FrameObj As cFrameObj

    ''' <summary>
    ''' Func has the type cFunction, so its channel address ends in /cFunction.
    ''' </summary>
    <DispId(23)>
    ReadOnly Property Func As cFunction

    <DispId(24)>
    ReadOnly Property GenDispl As cGenDispl

    <DispId(25)>
    ReadOnly Property GenRefLine As cGenRefLine

    <DispId(26)>
    ReadOnly Property GridSys As cGridSys

    ''' <summary>
    ''' GroupDef, ConstraintDef and PatternDef likewise resolve by their types cGroup, cConstraint
    ''' and cPattern.
    ''' </summary>
    <DispId(27)>
    ReadOnly Property GroupDef As cGroup

    <DispId(28)>
    ReadOnly Property LineElm As cLineElm

    <DispId(29)>
    ReadOnly Property LinkObj As cLinkObj

    <DispId(30)>
    ReadOnly Property LoadCases As cLoadCases

    <DispId(31)>
    ReadOnly Property LoadPatterns As cLoadPatterns

    <DispId(32)>
    ReadOnly Property NamedDisplay As cNamedDisplay

    <DispId(33)>
    ReadOnly Property NamedSet As cNamedSet

    <DispId(34)>
    ReadOnly Property Options As cOptions

    <DispId(35)>
    ReadOnly Property PatternDef As cPattern

    <DispId(36)>
    ReadOnly Property PierLabel As cPierLabel

    <DispId(37)>
    ReadOnly Property PointObj As cPointObj

    <DispId(38)>
    ReadOnly Property PropFrame As cPropFrame

    <DispId(39)>
    ReadOnly Property SectCut As cSectionCut

    ''' <summary>
    ''' SelectObj is the cSelect interface, and its channel address ends in /cSelect.
    ''' </summary>
    <DispId(40)>
    ReadOnly Property SelectObj As cSelect

    <DispId(41)>
    ReadOnly Property SpandrelLabel As cSpandrelLabel

    <DispId(42)>
    ReadOnly Property Story As cStory

    <DispId(43)>
    ReadOnly Property TendonObj As cTendonObj

    <DispId(44)>
    ReadOnly Property Tower As cTower

    ''' <summary>
    ''' DispIds 1 to 45 are each used once in this interface. Late-bound COM callers resolve a
    ''' property by its DispId, so a new property needs a number not yet taken, and the existing
    ''' numbers must stay as they are.
    ''' </summary>
    <DispId(45)>
    ReadOnly Property View As cView

End Interface
