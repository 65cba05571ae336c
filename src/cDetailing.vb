' Declares the COM-visible contract for running reinforcement detailing and reading its results
' for beam lines, column stacks, slabs and wall stacks. The Guid attribute fixes the interface
' identity, and each DispId fixes the number that late-bound clients call by. Changing either
' breaks existing clients. Results come back through ByRef scalars and arrays, and most members
' return an Integer. Beam, column and older slab queries are keyed by IDs or names from a listing
' call. The slab and wall queries walk a tree of integer indices, and the bounds for each level
' come from count outputs of the level above.
Imports System.Runtime.InteropServices

''' <summary>
''' Each DispId from 1 to 46 is used exactly once, though not in declaration order. A new member
''' needs an unused number, because a reused one would make two members collide for late-bound
''' callers.
''' </summary>
<Guid("95AF59DE-08D7-4338-A42C-5CF22C36EADB")> Public Interface cDetailing

    ''' <summary>
    ''' Takes no target, so it acts on the detailing state as a whole, like StartDetailing.
    ''' </summary>
    <DispId(1)> Function ClearDetailing() As Integer


    ''' <summary>
    ''' The returned IDs are the BeamLineID keys taken by the beam-line data, GUID and similar-line
    ''' queries.
    ''' </summary>
    <DispId(2)> Function GetDetailedBeamLines(ByRef NumberItems As Integer, ByRef BeamLineIDs As String()) As Integer


    ''' <summary>
    ''' Outputs fall into three groups: span data (NumberSpans, SpanLength), longitudinal sets
    ''' (NumLongBars through LongBarNumLayers) and tie sets (NumTieBars through TieBarType). Bends
    ''' and tie types are Integer codes, and distances and lengths are Double.
    ''' </summary>
    <DispId(3)> Function GetDetailedBeamLineData(BeamLineID As String, ByRef ObjectUniqueNames As String(), ByRef NumberSpans As Integer, ByRef SpanLength As Double(), ByRef NumLongBars As Integer(), ByRef LongBarDiameter As Double(), ByRef LongBarNotation As String(), ByRef LongBarStartDist As Double(), ByRef LongBarStartBend As Integer(), ByRef LongBarEndBend As Integer(), ByRef LongBarLength As Double(), ByRef LongBarNumLayers As Integer(), ByRef NumTieBars As Integer(), ByRef NumTieVertLegs As Integer(), ByRef TieBarDiameter As Double(), ByRef TieBarNotation As String(), ByRef TieBarStartDist As Double(), ByRef TieBarSpacing As Double(), ByRef TieBarType As Integer()) As Integer


    ''' <summary>
    ''' Same outputs as DispId 3, plus LongBarGUID and TieBarGUID inserted before each group's
    ''' diameter. Positional callers must follow this order, so the two signatures are not
    ''' interchangeable.
    ''' </summary>
    <DispId(20)> Function GetDetailedBeamLineData_1(BeamLineID As String, ByRef ObjectUniqueNames As String(), ByRef NumberSpans As Integer, ByRef SpanLength As Double(), ByRef NumLongBars As Integer(), ByRef LongBarGUID As String(), ByRef LongBarDiameter As Double(), ByRef LongBarNotation As String(), ByRef LongBarStartDist As Double(), ByRef LongBarStartBend As Integer(), ByRef LongBarEndBend As Integer(), ByRef LongBarLength As Double(), ByRef LongBarNumLayers As Integer(), ByRef NumTieBars As Integer(), ByRef NumTieVertLegs As Integer(), ByRef TieBarGUID As String(), ByRef TieBarDiameter As Double(), ByRef TieBarNotation As String(), ByRef TieBarStartDist As Double(), ByRef TieBarSpacing As Double(), ByRef TieBarType As Integer()) As Integer


    ''' <summary>
    ''' The returned IDs are the ColumnStackID keys for the column data, GUID and similar-stack
    ''' queries.
    ''' </summary>
    <DispId(4)> Function GetDetailedColumnStacks(ByRef NumberItems As Integer, ByRef ColumnStackIDs As String()) As Integer


    ''' <summary>
    ''' Unlike beam lines, ties are grouped into zones: NumTieZones is a scalar and TieBarZones
    ''' names the zones. Longitudinal data is counted by the scalar NumLongBarSets.
    ''' </summary>
    <DispId(5)> Function GetDetailedColumnStackData(ColumnStackID As String, ByRef ObjectUniqueNames As String(), ByRef NumLongBarSets As Integer, ByRef NumLongBars As Integer(), ByRef LongBarDiameter As Double(), ByRef LongBarNotation As String(), ByRef LongBarStartDist As Double(), ByRef LongBarStartBend As Integer(), ByRef LongBarEndBend As Integer(), ByRef LongBarLength As Double(), ByRef LongBarNumLayers As Integer(), ByRef NumTieZones As Integer, ByRef TieBarZones As String(), ByRef NumTieBars As Integer(), ByRef NumTieVertLegs As Integer(), ByRef TieBarDiameter As Double(), ByRef TieBarNotation As String(), ByRef TieBarStartDist As Double(), ByRef TieBarSpacing As Double(), ByRef TieBarType As Integer()) As Integer


    ''' <summary>
    ''' Adds LongBarGUID, TieBarGUID and a NumTieHorLegs array beside NumTieVertLegs.
    ''' </summary>
    <DispId(21)> Function GetDetailedColumnStackData_1(ColumnStackID As String, ByRef ObjectUniqueNames As String(), ByRef NumLongBarSets As Integer, ByRef NumLongBars As Integer(), ByRef LongBarGUID As String(), ByRef LongBarDiameter As Double(), ByRef LongBarNotation As String(), ByRef LongBarStartDist As Double(), ByRef LongBarStartBend As Integer(), ByRef LongBarEndBend As Integer(), ByRef LongBarLength As Double(), ByRef LongBarNumLayers As Integer(), ByRef NumTieZones As Integer, ByRef TieBarZones As String(), ByRef NumTieBars As Integer(), ByRef NumTieHorLegs As Integer(), ByRef NumTieVertLegs As Integer(), ByRef TieBarGUID As String(), ByRef TieBarDiameter As Double(), ByRef TieBarNotation As String(), ByRef TieBarStartDist As Double(), ByRef TieBarSpacing As Double(), ByRef TieBarType As Integer()) As Integer


    ''' <summary>
    ''' Names, elevations and GUIDs come back as three arrays. The names are the SlabName key for
    ''' the slab bar-data and similar-slab queries.
    ''' </summary>
    <DispId(9)> Function GetDetailedSlabs(ByRef NumberItems As Integer, ByRef Names As String(), ByRef SlabElevations As Double(), ByRef GUIDs As String()) As Integer


    ''' <summary>
    ''' Each entry gives start and end points in X, Y and Z, widths to the left and right, offsets
    ''' from top and bottom, and Integer bend codes at each end. NumData is the entry count.
    ''' </summary>
    <DispId(10)> Function GetDetailedSlabBotBarData(SlabName As String, ByRef NumData As Integer, ByRef Names As String(), ByRef NumBars As Integer(), ByRef BarDiameter As Double(), ByRef BarNotation As String(), ByRef BarMaterial As String(), ByRef StartX As Double(), ByRef StartY As Double(), ByRef StartZ As Double(), ByRef EndX As Double(), ByRef EndY As Double(), ByRef EndZ As Double(), ByRef WidthLeft As Double(), ByRef WidthRight As Double(), ByRef OffsetFromTop As Double(), ByRef OffsetFromBot As Double(), ByRef StartBarBend As Integer(), ByRef EndBarBend As Integer(), ByRef GUIDs As String()) As Integer


    ''' <summary>
    ''' Adds StripNames and SpanNos after GUIDs.
    ''' </summary>
    <DispId(18)> Function GetDetailedSlabBotBarData_1(SlabName As String, ByRef NumData As Integer, ByRef Names As String(), ByRef NumBars As Integer(), ByRef BarDiameter As Double(), ByRef BarNotation As String(), ByRef BarMaterial As String(), ByRef StartX As Double(), ByRef StartY As Double(), ByRef StartZ As Double(), ByRef EndX As Double(), ByRef EndY As Double(), ByRef EndZ As Double(), ByRef WidthLeft As Double(), ByRef WidthRight As Double(), ByRef OffsetFromTop As Double(), ByRef OffsetFromBot As Double(), ByRef StartBarBend As Integer(), ByRef EndBarBend As Integer(), ByRef GUIDs As String(), ByRef StripNames As String(), ByRef SpanNos As Integer()) As Integer


    ''' <summary>
    ''' The signature matches the bottom-bar query (DispId 10), so code written for one can call the
    ''' other unchanged.
    ''' </summary>
    <DispId(11)> Function GetDetailedSlabTopBarData(SlabName As String, ByRef NumData As Integer, ByRef Names As String(), ByRef NumBars As Integer(), ByRef BarDiameter As Double(), ByRef BarNotation As String(), ByRef BarMaterial As String(), ByRef StartX As Double(), ByRef StartY As Double(), ByRef StartZ As Double(), ByRef EndX As Double(), ByRef EndY As Double(), ByRef EndZ As Double(), ByRef WidthLeft As Double(), ByRef WidthRight As Double(), ByRef OffsetFromTop As Double(), ByRef OffsetFromBot As Double(), ByRef StartBarBend As Integer(), ByRef EndBarBend As Integer(), ByRef GUIDs As String()) As Integer


    ''' <summary>
    ''' Adds StripNames and SpanNos after GUIDs, mirroring DispId 18.
    ''' </summary>
    <DispId(19)> Function GetDetailedSlabTopBarData_1(SlabName As String, ByRef NumData As Integer, ByRef Names As String(), ByRef NumBars As Integer(), ByRef BarDiameter As Double(), ByRef BarNotation As String(), ByRef BarMaterial As String(), ByRef StartX As Double(), ByRef StartY As Double(), ByRef StartZ As Double(), ByRef EndX As Double(), ByRef EndY As Double(), ByRef EndZ As Double(), ByRef WidthLeft As Double(), ByRef WidthRight As Double(), ByRef OffsetFromTop As Double(), ByRef OffsetFromBot As Double(), ByRef StartBarBend As Integer(), ByRef EndBarBend As Integer(), ByRef GUIDs As String(), ByRef StripNames As String(), ByRef SpanNos As Integer()) As Integer


    ''' <summary>
    ''' Returns a Boolean directly rather than an Integer with ByRef outputs.
    ''' </summary>
    <DispId(13)> Function GetDetailingAvailable() As Boolean


    ''' <summary>
    ''' NumberUniqueObjects is an array of counts, while ObjectUniqueNames is one flat array of
    ''' names.
    ''' </summary>
    <DispId(7)> Function GetSimilarBeamLines(BeamLineID As String, ByRef NumberSimilarBeams As Integer, ByRef NumberUniqueObjects As Integer(), ByRef ObjectUniqueNames As String()) As Integer


    ''' <summary>
    ''' Same output shape as the beam-line version, DispId 7.
    ''' </summary>
    <DispId(8)> Function GetSimilarColumnStacks(ColumnStackID As String, ByRef NumberSimilarColumns As Integer, ByRef NumberUniqueObjects As Integer(), ByRef ObjectUniqueNames As String()) As Integer


    ''' <summary>
    ''' Returns only Names, with no per-slab object counts like the beam and column versions have.
    ''' </summary>
    <DispId(12)> Function GetSimilarSlabs(SlabName As String, ByRef NumberSimilarSlabs As Integer, ByRef Names As String()) As Integer


    ''' <summary>
    ''' OverwriteExisting is the only input; no list of members is taken.
    ''' </summary>
    <DispId(6)> Function StartDetailing(OverwriteExisting As Boolean) As Integer


    ''' <summary>
    ''' Keyed by Name rather than a beam-line ID. Each set is described by size, area and count, is
    ''' placed by Location, ClearCover, StartCoord1 and BarLength, and carries Double bend angles.
    ''' </summary>
    <DispId(14)> Function GetBeamLongRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName As String(), ByRef BarArea As Double(), ByRef NumberBars As Integer(), ByRef Location As String(), ByRef ClearCover As Double(), ByRef StartCoord1 As Double(), ByRef BarLength As Double(), ByRef BendingAngleStart As Double(), ByRef BendingAngleEnd As Double(), ByRef RebarSetGUID As String()) As Integer


    ''' <summary>
    ''' Ties are described by Spacing and Lengths instead of the bar count and length of the
    ''' longitudinal query.
    ''' </summary>
    <DispId(15)> Function GetBeamTieRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName As String(), ByRef BarArea As Double(), ByRef NumberLegs As Double(), ByRef Location As String(), ByRef ClearCover As Double(), ByRef StartCoord1 As Double(), ByRef Spacing As Double(), ByRef Lengths As Double(), ByRef RebarSetGUID As String()) As Integer


    ''' <summary>
    ''' Bar counts come three ways: NumberCBars, NumberR3Bars and NumberR2Bars. There are no start
    ''' or length outputs.
    ''' </summary>
    <DispId(16)> Function GetColumnLongRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName As String(), ByRef BarArea As Double(), ByRef NumberCBars As Integer(), ByRef NumberR3Bars As Integer(), ByRef NumberR2Bars As Integer(), ByRef Location As String(), ByRef ClearCover As Double(), ByRef RebarSetGUID As String()) As Integer


    ''' <summary>
    ''' Pattern and ConfineType are Integer codes, legs are counted separately in the 2 and 3
    ''' directions, and Heights stands where the beam ties have Lengths.
    ''' </summary>
    <DispId(17)> Function GetColumnTieRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName As String(), ByRef BarArea As Double(), ByRef Pattern As Integer(), ByRef ConfineType As Integer(), ByRef NumberLegs2Dir As Integer(), ByRef NumberLegs3Dir As Integer(), ByRef Location As String(), ByRef ClearCover As Double(), ByRef StartCoord1 As Double(), ByRef Spacing As Double(), ByRef Heights As Double(), ByRef RebarSetGUID As String()) As Integer


    ''' <summary>
    ''' SimilarFirstBeamUniqueID is a second key beside BeamLineID. Longitudinal GUIDs come in eight
    ''' arrays lettered A to H, and tie GUIDs in three zones A to C.
    ''' </summary>
    <DispId(43)> Function GetDetailedBeamLineGuidData(BeamLineID As String, SimilarFirstBeamUniqueID As String, ByRef LongitudinalABars As String(), ByRef LongitudinalBBars As String(), ByRef LongitudinalCBars As String(), ByRef LongitudinalDBars As String(), ByRef LongitudinalEBars As String(), ByRef LongitudinalFBars As String(), ByRef LongitudinalGBars As String(), ByRef LongitudinalHBars As String(), ByRef ZoneATies As String(), ByRef ZoneBTies As String(), ByRef ZoneCTies As String()) As Integer


    ''' <summary>
    ''' One longitudinal GUID array and three tie arrays, A to C.
    ''' </summary>
    <DispId(44)> Function GetDetailedColumnStackGuidData(ColumnStackID As String, SimilarFirstColumnUniqueID As String, ByRef LongitudinalBars As String(), ByRef TiesA As String(), ByRef TiesB As String(), ByRef TiesC As String()) As Integer


    ''' <summary>
    ''' Replaces the _1 horizontal and vertical leg pair with NumTieR2Legs and NumTieR3Legs, adds
    ''' NumLongR2Bars and NumLongR3Bars, and names the zone array TieBarZone.
    ''' </summary>
    <DispId(45)> Function GetDetailedColumnStackData_2(ColumnStackID As String, ByRef ObjectUniqueNames As String(), ByRef NumLongBarSets As Integer, ByRef NumLongBars As Integer(), ByRef NumLongR2Bars As Integer(), ByRef NumLongR3Bars As Integer(), ByRef LongBarGUID As String(), ByRef LongBarDiameter As Double(), ByRef LongBarNotation As String(), ByRef LongBarStartDist As Double(), ByRef LongBarStartBend As Integer(), ByRef LongBarEndBend As Integer(), ByRef LongBarLength As Double(), ByRef LongBarNumLayers As Integer(), ByRef NumTieZones As Integer, ByRef TieBarZone As String(), ByRef NumTieBars As Integer(), ByRef NumTieR2Legs As Integer(), ByRef NumTieR3Legs As Integer(), ByRef TieBarGUID As String(), ByRef TieBarDiameter As Double(), ByRef TieBarNotation As String(), ByRef TieBarStartDist As Double(), ByRef TieBarSpacing As Double(), ByRef TieBarType As Integer()) As Integer


    ''' <summary>
    ''' Root of the slab walk: NumberDetailingOutput bounds DetailingOutputIndex in the members that
    ''' follow.
    ''' </summary>
    <DispId(22)> Function GetNumberDetailedSlabs(ByRef NumberDetailingOutput As Integer) As Integer


    ''' <summary>
    ''' NumberStrips bounds StripIndex for this output.
    ''' </summary>
    <DispId(23)> Function GetDetailedSlab_OneDetailingOutputInfo(DetailingOutputIndex As Integer, ByRef Guid_ETABS As String, ByRef Floor As String, ByRef StoryNameETABS As String, ByRef LevelZ As Double, ByRef NumberStrips As Integer) As Integer


    ''' <summary>
    ''' NumberRegions bounds DetailingRegionIndex. Every deeper call takes all outer indices again,
    ''' so the caller tracks its position.
    ''' </summary>
    <DispId(24)> Function GetOneDetailedSlab_OneDetailingOutput_StripInfo(DetailingOutputIndex As Integer, StripIndex As Integer, ByRef Name As String, ByRef LayerName As String, ByRef StripType As String, ByRef NumberRegions As Integer) As Integer


    ''' <summary>
    ''' Strip GUIDs need this separate call per strip because the strip info call (DispId 24) does
    ''' not return them.
    ''' </summary>
    <DispId(46)> Function GetOneDetailedSlab_OneDetailingOutput_StripGUID(DetailingOutputIndex As Integer, StripIndex As Integer, ByRef GUID_ETABS As String) As Integer


    ''' <summary>
    ''' The region is the segment X1,Y1 to X2,Y2. NumberTopBars bounds TopRebarIndex and
    ''' NumberBottomBars bounds BottomRebarIndex.
    ''' </summary>
    <DispId(25)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegionInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef NumberTopBars As Integer, ByRef NumberBottomBars As Integer) As Integer


    ''' <summary>
    ''' ReqAst and ProvAst give required and provided steel area for this rebar, beside its segment,
    ''' widths and Z.
    ''' </summary>
    <DispId(26)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebarInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef WidthRight As Double, ByRef WidthLeft As Double, ByRef Z As Double, ByRef ReqAst As Double, ByRef ProvAst As Double) As Integer


    ''' <summary>
    ''' Same outputs as the top-rebar call, DispId 26.
    ''' </summary>
    <DispId(27)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebarInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef WidthRight As Double, ByRef WidthLeft As Double, ByRef Z As Double, ByRef ReqAst As Double, ByRef ProvAst As Double) As Integer


    ''' <summary>
    ''' Each rebar has two bar records, Bar1 and Bar2, with identical outputs. Reading both takes
    ''' two calls with the same four indices.
    ''' </summary>
    <DispId(28)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar1Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer


    ''' <summary>
    ''' Second record for the same top rebar as DispId 28.
    ''' </summary>
    <DispId(29)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar2Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer


    ''' <summary>
    ''' Bottom-face counterpart of DispId 28, indexed by BottomRebarIndex.
    ''' </summary>
    <DispId(30)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar1Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer


    ''' <summary>
    ''' Second record for the same bottom rebar as DispId 30.
    ''' </summary>
    <DispId(31)> Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar2Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer


    ''' <summary>
    ''' Root of the wall walk: NumberWallStacks bounds WallStackIndex.
    ''' </summary>
    <DispId(32)> Function GetNumberDetailedWallStacks(ByRef NumberWallStacks As Integer) As Integer


    ''' <summary>
    ''' NumberPiers bounds PierIndex and NUmberSpandrels bounds SpandrelIndex; the two branches
    ''' below share only WallStackIndex.
    ''' </summary>
    <DispId(33)> Function GetDetailed_OneWallStack(WallStackIndex As Integer, ByRef GUID As String, ByRef TowerID As Integer, ByRef NumberPiers As Integer, ByRef NUmberSpandrels As Integer) As Integer


    ''' <summary>
    ''' NumberDesignLegs bounds DesignLegIndex.
    ''' </summary>
    <DispId(34)> Function GetDetailedWall_OneWallStack_OnePierOutputInfo(WallStackIndex As Integer, PierIndex As Integer, ByRef StoryID As Integer, ByRef ETABSStoryName As String, ByRef NumberDesignLegs As Integer) As Integer


    ''' <summary>
    ''' NumberVerticalBars bounds VerticalBarIndex, and TotalAreaObjects counts the AreaObjectNames
    ''' returned.
    ''' </summary>
    <DispId(35)> Function GetDetailedWall_OneWallStack_OnePier_OneDesignLegOutputInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, ByRef GUID As String, ByRef PierLabel As String, ByRef x1 As Double, ByRef y1 As Double, ByRef z1 As Double, ByRef x2 As Double, ByRef y2 As Double, ByRef z2 As Double, ByRef ZLevel As Double, ByRef NumberVerticalBars As Integer, ByRef NumberHorizontalBars As Integer, ByRef TotalAreaObjects As Integer, ByRef AreaObjectNames As String()) As Integer


    ''' <summary>
    ''' Three bar sizes per set (first, last and others), each given as diameter, area, Fy and
    ''' notation. Number is the bar count and LocationCode is an Integer code.
    ''' </summary>
    <DispId(36)> Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneVerticalBarInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, VerticalBarIndex As Integer, ByRef GUID As String, ByRef BarSizeFirst_Dia As Double, ByRef BarSizeFirst_Area As Double, ByRef BarSizeFirst_Fy As Double, ByRef BarSizeFirst_Notation As String, ByRef BarSizeLast_Dia As Double, ByRef BarSizeLast_Area As Double, ByRef BarSizeLast_Fy As Double, ByRef BarSizeLast_Notation As String, ByRef BarSizeOthers_Dia As Double, ByRef BarSizeOthers_Area As Double, ByRef BarSizeOthers_Fy As Double, ByRef BarSizeOthers_Notation As String, ByRef Number As Integer, ByRef StartX As Double, ByRef StartY As Double, ByRef EndX As Double, ByRef EndY As Double, ByRef StartBarBend As Integer, ByRef EndBarBend As Integer, ByRef OffsetZ As Double, ByRef BarLength As Double, ByRef LocationCode As Integer) As Integer


    ''' <summary>
    ''' NumberOfTiePlines bounds TiePLineIndex. TieShape is an Integer code, and StartZ, EndZ and
    ''' Spacing give the tie run.
    ''' </summary>
    <DispId(37)> Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBarInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, ByRef GUID As String, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef Spacing As Double, ByRef StartZ As Double, ByRef EndZ As Double, ByRef TieShape As Integer, ByRef NumberOfTiePlines As Integer) As Integer


    ''' <summary>
    ''' NumberPoints bounds TPLinePointIndex in DispId 39.
    ''' </summary>
    <DispId(38)> Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBar_OneTiePlineInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, TiePLineIndex As Integer, ByRef Dia As Double, ByRef NumberPoints As Integer, ByRef ZoneLength As Double, ByRef LocationCode As Integer) As Integer


    ''' <summary>
    ''' Although the name skips the wall stack level, WallStackIndex is still the first argument, so
    ''' all six indices are needed for each point.
    ''' </summary>
    <DispId(39)> Function GetDetailedWall_OnePier_OneDesignLeg_OneTieBar_OneTiePline_OnePoint(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, TiePLineIndex As Integer, TPLinePointIndex As Integer, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Integer


    ''' <summary>
    ''' NumberLongBars bounds LongBarIndex and NumberStirrups bounds StirrupsIndex.
    ''' </summary>
    <DispId(40)> Function GetDetailedWall_OneWallStack_OneSpandrelOutputInfo(WallStackIndex As Integer, SpandrelIndex As Integer, ByRef GUID As String, ByRef Name As String, ByRef Height As Double, ByRef Width As Double, ByRef Thickness As Double, ByRef CoverLongBar As Double, ByRef CoverStirrups As Double, ByRef x1 As Double, ByRef y1 As Double, ByRef z1 As Double, ByRef x2 As Double, ByRef y2 As Double, ByRef z2 As Double, ByRef NumberLongBars As Integer, ByRef NumberStirrups As Integer, ByRef TotalAreaObjects As Integer, ByRef AreaObjectNames As String()) As Integer


    ''' <summary>
    ''' The long bar's path comes back whole as X, Y and Z arrays of NumberPoints entries, unlike
    ''' tie polylines, which take one call per point.
    ''' </summary>
    <DispId(41)> Function GetDetailedWall_OneWallStack_OneSpandrel_OneLongBarInfo(WallStackIndex As Integer, SpandrelIndex As Integer, LongBarIndex As Integer, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef NumberPoints As Integer, ByRef X As Double(), ByRef Y As Double(), ByRef Z As Double(), ByRef StartType As Integer, ByRef EndType As Integer) As Integer


    ''' <summary>
    ''' Stirrups run from X1 to X2 at Spacing with NumberLegs legs.
    ''' </summary>
    <DispId(42)> Function GetDetailedWall_OneWallStack_OneSpandrel_OneStirrupsInfo(WallStackIndex As Integer, SpandrelIndex As Integer, StirrupsIndex As Integer, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef X1 As Double, ByRef X2 As Double, ByRef Spacing As Double, ByRef NumberLegs As Integer) As Integer

End Interface
