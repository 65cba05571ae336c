''' <summary>
''' Implements cDetailing by forwarding each interface member to ObjInner, the inner object supplied
''' by the cWrapper(Of cDetailing) base, with the same arguments in the same order, and returns that
''' call's result unchanged. No member here keeps state, checks input or reshapes data, so all
''' behavior comes from ObjInner: error codes, empty results and out-of-range indexes. ByRef scalars
''' and arrays pass straight through, so whatever ObjInner assigns ends up in the caller's
''' variables. The two constructors only hand an object or a channel name to the base. Members
''' declared Private are reachable only through a cDetailing reference, while the Public ones can
''' also be called on wDetailing.
''' </summary>
Friend Class wDetailing
    Inherits cWrapper(Of cDetailing)
    Implements cDetailing

    ''' <summary>
    ''' Takes no arguments and holds nothing of its own to reset, so clearing affects only ObjInner;
    ''' the Integer status is returned as ObjInner produced it.
    ''' </summary>
    Private Function ClearDetailing() As Integer Implements cDetailing.ClearDetailing
        Return ObjInner.ClearDetailing()
    End Function

    ''' <summary>
    ''' Both parameters are ByRef, so ObjInner may replace the caller's BeamLineIDs array outright,
    ''' not only fill its slots; its size after the call is decided by ObjInner.
    ''' </summary>
    Private Function GetDetailedBeamLines(ByRef NumberItems As Integer, ByRef BeamLineIDs() As String) As Integer Implements cDetailing.GetDetailedBeamLines
        ' Returned unchanged, so a caller tells success from failure by ObjInner's status code
        ' alone.
        Return ObjInner.GetDetailedBeamLines(NumberItems, BeamLineIDs)
    End Function
    ''' <summary>
    ''' Every parameter after BeamLineID is ByRef, so one call fills all span, longitudinal-bar and
    ''' tie-bar arrays for the one beam line named by the by-value ID.
    ''' </summary>
    Private Function GetDetailedBeamLineData(BeamLineID As String, ByRef ObjectUniqueNames() As String, ByRef NumberSpans As Integer, ByRef SpanLength() As Double, ByRef NumLongBars() As Integer, ByRef LongBarDiameter() As Double, ByRef LongBarNotation() As String, ByRef LongBarStartDist() As Double, ByRef LongBarStartBend() As Integer, ByRef LongBarEndBend() As Integer, ByRef LongBarLength() As Double, ByRef LongBarNumLayers() As Integer, ByRef NumTieBars() As Integer, ByRef NumTieVertLegs() As Integer, ByRef TieBarDiameter() As Double, ByRef TieBarNotation() As String, ByRef TieBarStartDist() As Double, ByRef TieBarSpacing() As Double, ByRef TieBarType() As Integer) As Integer Implements cDetailing.GetDetailedBeamLineData
        ' Arguments are matched by position. A swap of two same-typed arrays, such as
        ' LongBarStartBend and LongBarEndBend or TieBarStartDist and TieBarSpacing, would still
        ' compile and silently mix up results.
        Return ObjInner.GetDetailedBeamLineData(BeamLineID, ObjectUniqueNames, NumberSpans, SpanLength, NumLongBars, LongBarDiameter, LongBarNotation, LongBarStartDist, LongBarStartBend, LongBarEndBend, LongBarLength, LongBarNumLayers, NumTieBars, NumTieVertLegs, TieBarDiameter, TieBarNotation, TieBarStartDist, TieBarSpacing, TieBarType)
    End Function
    ''' <summary>
    ''' Has the parameters of GetDetailedBeamLineData plus LongBarGUID after NumLongBars and
    ''' TieBarGUID after NumTieVertLegs. Both members stay because cDetailing declares both, and
    ''' each forwards to its own ObjInner member.
    ''' </summary>
    Private Function GetDetailedBeamLineData_1(BeamLineID As String, ByRef ObjectUniqueNames() As String, ByRef NumberSpans As Integer, ByRef SpanLength() As Double, ByRef NumLongBars() As Integer, ByRef LongBarGUID() As String, ByRef LongBarDiameter() As Double, ByRef LongBarNotation() As String, ByRef LongBarStartDist() As Double, ByRef LongBarStartBend() As Integer, ByRef LongBarEndBend() As Integer, ByRef LongBarLength() As Double, ByRef LongBarNumLayers() As Integer, ByRef NumTieBars() As Integer, ByRef NumTieVertLegs() As Integer, ByRef TieBarGUID() As String, ByRef TieBarDiameter() As Double, ByRef TieBarNotation() As String, ByRef TieBarStartDist() As Double, ByRef TieBarSpacing() As Double, ByRef TieBarType() As Integer) As Integer Implements cDetailing.GetDetailedBeamLineData_1
        ' The two GUID arrays sit in the middle of the list, so each argument after them is one
        ' slot later than in the non-suffixed call; copying that call here without those inserts
        ' would not match.
        Return ObjInner.GetDetailedBeamLineData_1(BeamLineID, ObjectUniqueNames, NumberSpans, SpanLength, NumLongBars, LongBarGUID, LongBarDiameter, LongBarNotation, LongBarStartDist, LongBarStartBend, LongBarEndBend, LongBarLength, LongBarNumLayers, NumTieBars, NumTieVertLegs, TieBarGUID, TieBarDiameter, TieBarNotation, TieBarStartDist, TieBarSpacing, TieBarType)
    End Function

    ''' <summary>
    ''' Mirrors GetDetailedBeamLines for column stacks: a ByRef count plus a ByRef ID array, both
    ''' taken as ObjInner assigns them.
    ''' </summary>
    Private Function GetDetailedColumnStacks(ByRef NumberItems As Integer, ByRef ColumnStackIDs() As String) As Integer Implements cDetailing.GetDetailedColumnStacks
        Return ObjInner.GetDetailedColumnStacks(NumberItems, ColumnStackIDs)
    End Function
    ''' <summary>
    ''' Here the long-bar and tie groupings come back as scalars NumLongBarSets and NumTieZones, and
    ''' ties also return a TieBarZones string array, which the beam-line call does not have.
    ''' </summary>
    Private Function GetDetailedColumnStackData(ColumnStackID As String, ByRef ObjectUniqueNames() As String, ByRef NumLongBarSets As Integer, ByRef NumLongBars() As Integer, ByRef LongBarDiameter() As Double, ByRef LongBarNotation() As String, ByRef LongBarStartDist() As Double, ByRef LongBarStartBend() As Integer, ByRef LongBarEndBend() As Integer, ByRef LongBarLength() As Double, ByRef LongBarNumLayers() As Integer, ByRef NumTieZones As Integer, ByRef TieBarZones() As String, ByRef NumTieBars() As Integer, ByRef NumTieVertLegs() As Integer, ByRef TieBarDiameter() As Double, ByRef TieBarNotation() As String, ByRef TieBarStartDist() As Double, ByRef TieBarSpacing() As Double, ByRef TieBarType() As Integer) As Integer Implements cDetailing.GetDetailedColumnStackData
        Return ObjInner.GetDetailedColumnStackData(ColumnStackID, ObjectUniqueNames, NumLongBarSets, NumLongBars, LongBarDiameter, LongBarNotation, LongBarStartDist, LongBarStartBend, LongBarEndBend, LongBarLength, LongBarNumLayers, NumTieZones, TieBarZones, NumTieBars, NumTieVertLegs, TieBarDiameter, TieBarNotation, TieBarStartDist, TieBarSpacing, TieBarType)
    End Function
    ''' <summary>
    ''' Adds LongBarGUID, TieBarGUID and NumTieHorLegs to GetDetailedColumnStackData. NumTieHorLegs
    ''' sits just before NumTieVertLegs, and as both are Integer arrays, a misordered pair would
    ''' compile.
    ''' </summary>
    Private Function GetDetailedColumnStackData_1(ColumnStackID As String, ByRef ObjectUniqueNames() As String, ByRef NumLongBarSets As Integer, ByRef NumLongBars() As Integer, ByRef LongBarGUID() As String, ByRef LongBarDiameter() As Double, ByRef LongBarNotation() As String, ByRef LongBarStartDist() As Double, ByRef LongBarStartBend() As Integer, ByRef LongBarEndBend() As Integer, ByRef LongBarLength() As Double, ByRef LongBarNumLayers() As Integer, ByRef NumTieZones As Integer, ByRef TieBarZones() As String, ByRef NumTieBars() As Integer, ByRef NumTieHorLegs() As Integer, ByRef NumTieVertLegs() As Integer, ByRef TieBarGUID() As String, ByRef TieBarDiameter() As Double, ByRef TieBarNotation() As String, ByRef TieBarStartDist() As Double, ByRef TieBarSpacing() As Double, ByRef TieBarType() As Integer) As Integer Implements cDetailing.GetDetailedColumnStackData_1
        ' Forwards all arguments by position, including the three inserted ones, to the ObjInner
        ' member of the same name.
        Return ObjInner.GetDetailedColumnStackData_1(ColumnStackID, ObjectUniqueNames, NumLongBarSets, NumLongBars, LongBarGUID, LongBarDiameter, LongBarNotation, LongBarStartDist, LongBarStartBend, LongBarEndBend, LongBarLength, LongBarNumLayers, NumTieZones, TieBarZones, NumTieBars, NumTieHorLegs, NumTieVertLegs, TieBarGUID, TieBarDiameter, TieBarNotation, TieBarStartDist, TieBarSpacing, TieBarType)
    End Function

    ''' <summary>
    ''' Names, SlabElevations and GUIDs are separate ByRef arrays returned together with
    ''' NumberItems; no arguments select slabs, so the listing is whatever ObjInner reports.
    ''' </summary>
    Private Function GetDetailedSlabs(ByRef NumberItems As Integer, ByRef Names() As String, ByRef SlabElevations() As Double, ByRef GUIDs() As String) As Integer Implements cDetailing.GetDetailedSlabs
        Return ObjInner.GetDetailedSlabs(NumberItems, Names, SlabElevations, GUIDs)
    End Function

    ''' <summary>
    ''' Bar coordinates come back as six Double arrays (StartX through EndZ) rather than point
    ''' records. WidthLeft and WidthRight, and OffsetFromTop and OffsetFromBot, are same-typed pairs
    ''' whose order in the forwarding call must match the signature.
    ''' </summary>
    Private Function GetDetailedSlabBotBarData(SlabName As String, ByRef NumData As Integer, ByRef Names() As String, ByRef NumBars() As Integer, ByRef BarDiameter() As Double, ByRef BarNotation() As String, ByRef BarMaterial() As String, ByRef StartX() As Double, ByRef StartY() As Double, ByRef StartZ() As Double, ByRef EndX() As Double, ByRef EndY() As Double, ByRef EndZ() As Double, ByRef WidthLeft() As Double, ByRef WidthRight() As Double, ByRef OffsetFromTop() As Double, ByRef OffsetFromBot() As Double, ByRef StartBarBend() As Integer, ByRef EndBarBend() As Integer, ByRef GUIDs() As String) As Integer Implements cDetailing.GetDetailedSlabBotBarData
        ' SlabName is passed by value, so ObjInner cannot change the caller's string; only the
        ' ByRef arguments that follow carry results back.
        Return ObjInner.GetDetailedSlabBotBarData(SlabName, NumData, Names, NumBars, BarDiameter, BarNotation, BarMaterial, StartX, StartY, StartZ, EndX, EndY, EndZ, WidthLeft, WidthRight, OffsetFromTop, OffsetFromBot, StartBarBend, EndBarBend, GUIDs)
    End Function
    ''' <summary>
    ''' Keeps every parameter of GetDetailedSlabBotBarData in the same place and appends StripNames
    ''' and SpanNos after GUIDs, so the shared prefix lines up with the non-suffixed call.
    ''' </summary>
    Private Function GetDetailedSlabBotBarData_1(SlabName As String, ByRef NumData As Integer, ByRef Names() As String, ByRef NumBars() As Integer, ByRef BarDiameter() As Double, ByRef BarNotation() As String, ByRef BarMaterial() As String, ByRef StartX() As Double, ByRef StartY() As Double, ByRef StartZ() As Double, ByRef EndX() As Double, ByRef EndY() As Double, ByRef EndZ() As Double, ByRef WidthLeft() As Double, ByRef WidthRight() As Double, ByRef OffsetFromTop() As Double, ByRef OffsetFromBot() As Double, ByRef StartBarBend() As Integer, ByRef EndBarBend() As Integer, ByRef GUIDs() As String, ByRef StripNames() As String, ByRef SpanNos() As Integer) As Integer Implements cDetailing.GetDetailedSlabBotBarData_1
        ' Only the last two arguments differ from the non-suffixed forwarding call.
        Return ObjInner.GetDetailedSlabBotBarData_1(SlabName, NumData, Names, NumBars, BarDiameter, BarNotation, BarMaterial, StartX, StartY, StartZ, EndX, EndY, EndZ, WidthLeft, WidthRight, OffsetFromTop, OffsetFromBot, StartBarBend, EndBarBend, GUIDs, StripNames, SpanNos)
    End Function

    ''' <summary>
    ''' Its signature matches GetDetailedSlabBotBarData parameter for parameter; only the ObjInner
    ''' member called differs, so code copied between the two must also change that member name.
    ''' </summary>
    Private Function GetDetailedSlabTopBarData(SlabName As String, ByRef NumData As Integer, ByRef Names() As String, ByRef NumBars() As Integer, ByRef BarDiameter() As Double, ByRef BarNotation() As String, ByRef BarMaterial() As String, ByRef StartX() As Double, ByRef StartY() As Double, ByRef StartZ() As Double, ByRef EndX() As Double, ByRef EndY() As Double, ByRef EndZ() As Double, ByRef WidthLeft() As Double, ByRef WidthRight() As Double, ByRef OffsetFromTop() As Double, ByRef OffsetFromBot() As Double, ByRef StartBarBend() As Integer, ByRef EndBarBend() As Integer, ByRef GUIDs() As String) As Integer Implements cDetailing.GetDetailedSlabTopBarData
        ' Forwards to the top-bar member of ObjInner; sending it to the bottom-bar member would
        ' still compile because the signatures match.
        Return ObjInner.GetDetailedSlabTopBarData(SlabName, NumData, Names, NumBars, BarDiameter, BarNotation, BarMaterial, StartX, StartY, StartZ, EndX, EndY, EndZ, WidthLeft, WidthRight, OffsetFromTop, OffsetFromBot, StartBarBend, EndBarBend, GUIDs)
    End Function
    ''' <summary>
    ''' Top-bar form of the _1 call, with StripNames and SpanNos appended after GUIDs as in
    ''' GetDetailedSlabBotBarData_1.
    ''' </summary>
    Private Function GetDetailedSlabTopBarData_1(SlabName As String, ByRef NumData As Integer, ByRef Names() As String, ByRef NumBars() As Integer, ByRef BarDiameter() As Double, ByRef BarNotation() As String, ByRef BarMaterial() As String, ByRef StartX() As Double, ByRef StartY() As Double, ByRef StartZ() As Double, ByRef EndX() As Double, ByRef EndY() As Double, ByRef EndZ() As Double, ByRef WidthLeft() As Double, ByRef WidthRight() As Double, ByRef OffsetFromTop() As Double, ByRef OffsetFromBot() As Double, ByRef StartBarBend() As Integer, ByRef EndBarBend() As Integer, ByRef GUIDs() As String, ByRef StripNames() As String, ByRef SpanNos() As Integer) As Integer Implements cDetailing.GetDetailedSlabTopBarData_1
        Return ObjInner.GetDetailedSlabTopBarData_1(SlabName, NumData, Names, NumBars, BarDiameter, BarNotation, BarMaterial, StartX, StartY, StartZ, EndX, EndY, EndZ, WidthLeft, WidthRight, OffsetFromTop, OffsetFromBot, StartBarBend, EndBarBend, GUIDs, StripNames, SpanNos)
    End Function

    ''' <summary>
    ''' The only member here that returns Boolean instead of an Integer status; ObjInner's value
    ''' passes through without conversion.
    ''' </summary>
    Private Function GetDetailingAvailable() As Boolean Implements cDetailing.GetDetailingAvailable
        Return ObjInner.GetDetailingAvailable()
    End Function
    ''' <summary>
    ''' For one BeamLineID, returns a count, an Integer array and a flat String array together; how
    ''' the names in ObjectUniqueNames relate to the entries of NumberUniqueObjects is defined by
    ''' ObjInner.
    ''' </summary>
    Private Function GetSimilarBeamLines(BeamLineID As String, ByRef NumberSimilarBeams As Integer, ByRef NumberUniqueObjects() As Integer, ByRef ObjectUniqueNames() As String) As Integer Implements cDetailing.GetSimilarBeamLines
        Return ObjInner.GetSimilarBeamLines(BeamLineID, NumberSimilarBeams, NumberUniqueObjects, ObjectUniqueNames)
    End Function
    ''' <summary>
    ''' Column-stack counterpart of GetSimilarBeamLines, with the same layout of outputs: a count,
    ''' an Integer array and a String array.
    ''' </summary>
    Private Function GetSimilarColumnStacks(ColumnStackID As String, ByRef NumberSimilarColumns As Integer, ByRef NumberUniqueObjects() As Integer, ByRef ObjectUniqueNames() As String) As Integer Implements cDetailing.GetSimilarColumnStacks
        Return ObjInner.GetSimilarColumnStacks(ColumnStackID, NumberSimilarColumns, NumberUniqueObjects, ObjectUniqueNames)
    End Function
    ''' <summary>
    ''' Simpler than the beam and column forms: it has no per-item count array, only a count and a
    ''' Names array for the given SlabName.
    ''' </summary>
    Private Function GetSimilarSlabs(SlabName As String, ByRef NumberSimilarSlabs As Integer, ByRef Names() As String) As Integer Implements cDetailing.GetSimilarSlabs
        Return ObjInner.GetSimilarSlabs(SlabName, NumberSimilarSlabs, Names)
    End Function

    ''' <summary>
    ''' OverwriteExisting is by value, so ObjInner cannot change the caller's flag; the returned
    ''' Integer is the only feedback from the run.
    ''' </summary>
    Private Function StartDetailing(OverwriteExisting As Boolean) As Integer Implements cDetailing.StartDetailing
        Return ObjInner.StartDetailing(OverwriteExisting)
    End Function

    ''' <summary>
    ''' Name is by value and every other parameter is ByRef; BendingAngleStart and BendingAngleEnd
    ''' are adjacent Double arrays, so their order in the call below must match the signature.
    ''' </summary>
    Private Function GetBeamLongRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef NumberBars() As Integer, ByRef Location() As String, ByRef ClearCover() As Double, ByRef StartCoord1() As Double, ByRef BarLength() As Double, ByRef BendingAngleStart() As Double, ByRef BendingAngleEnd() As Double, ByRef RebarSetGUID() As String) As Integer Implements cDetailing.GetBeamLongRebarData
        Return ObjInner.GetBeamLongRebarData(Name, NumberRebarSets, BarSizeName, BarArea, NumberBars, Location, ClearCover, StartCoord1, BarLength, BendingAngleStart, BendingAngleEnd, RebarSetGUID)
    End Function
    ''' <summary>
    ''' NumberLegs is declared as a Double array here, while leg counts elsewhere in this class are
    ''' Integer arrays. Implements requires the type to match cDetailing's declaration, so it cannot
    ''' be changed in this class alone.
    ''' </summary>
    Private Function GetBeamTieRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef NumberLegs() As Double, ByRef Location() As String, ByRef ClearCover() As Double, ByRef StartCoord1() As Double, ByRef Spacing() As Double, ByRef Lengths() As Double, ByRef RebarSetGUID() As String) As Integer Implements cDetailing.GetBeamTieRebarData
        ' Spacing and Lengths are adjacent Double arrays forwarded by position, like every other
        ' argument.
        Return ObjInner.GetBeamTieRebarData(Name, NumberRebarSets, BarSizeName, BarArea, NumberLegs, Location, ClearCover, StartCoord1, Spacing, Lengths, RebarSetGUID)
    End Function

    ''' <summary>
    ''' The bar counts come in the order NumberCBars, NumberR3Bars, NumberR2Bars, with R3 before R2,
    ''' and all three are Integer arrays, so a reordering in the forwarding call would compile
    ''' unnoticed.
    ''' </summary>
    Private Function GetColumnLongRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef NumberCBars() As Integer, ByRef NumberR3Bars() As Integer, ByRef NumberR2Bars() As Integer, ByRef Location() As String, ByRef ClearCover() As Double, ByRef RebarSetGUID() As String) As Integer Implements cDetailing.GetColumnLongRebarData
        Return ObjInner.GetColumnLongRebarData(Name, NumberRebarSets, BarSizeName, BarArea, NumberCBars, NumberR3Bars, NumberR2Bars, Location, ClearCover, RebarSetGUID)
    End Function
    ''' <summary>
    ''' Pattern and ConfineType are Integer arrays, and NumberLegs2Dir precedes NumberLegs3Dir;
    ''' StartCoord1, Spacing and Heights follow as three Double arrays.
    ''' </summary>
    Private Function GetColumnTieRebarData(Name As String, ByRef NumberRebarSets As Integer, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef Pattern() As Integer, ByRef ConfineType() As Integer, ByRef NumberLegs2Dir() As Integer, ByRef NumberLegs3Dir() As Integer, ByRef Location() As String, ByRef ClearCover() As Double, ByRef StartCoord1() As Double, ByRef Spacing() As Double, ByRef Heights() As Double, ByRef RebarSetGUID() As String) As Integer Implements cDetailing.GetColumnTieRebarData
        ' Passes all fourteen arguments in signature order to ObjInner.
        Return ObjInner.GetColumnTieRebarData(Name, NumberRebarSets, BarSizeName, BarArea, Pattern, ConfineType, NumberLegs2Dir, NumberLegs3Dir, Location, ClearCover, StartCoord1, Spacing, Heights, RebarSetGUID)
    End Function

    ''' <summary>
    ''' Takes two by-value strings, BeamLineID and SimilarFirstBeamUniqueID, then eleven String
    ''' arrays: longitudinal groups A through H and tie zones A through C. As all share one type,
    ''' only position tells them apart.
    ''' </summary>
    Private Function GetDetailedBeamLineGuidData(BeamLineID As String, SimilarFirstBeamUniqueID As String, ByRef LongitudinalABars() As String, ByRef LongitudinalBBars() As String, ByRef LongitudinalCBars() As String, ByRef LongitudinalDBars() As String, ByRef LongitudinalEBars() As String, ByRef LongitudinalFBars() As String, ByRef LongitudinalGBars() As String, ByRef LongitudinalHBars() As String, ByRef ZoneATies() As String, ByRef ZoneBTies() As String, ByRef ZoneCTies() As String) As Integer Implements cDetailing.GetDetailedBeamLineGuidData
        Return ObjInner.GetDetailedBeamLineGuidData(BeamLineID, SimilarFirstBeamUniqueID, LongitudinalABars, LongitudinalBBars, LongitudinalCBars, LongitudinalDBars, LongitudinalEBars, LongitudinalFBars, LongitudinalGBars, LongitudinalHBars, ZoneATies, ZoneBTies, ZoneCTies)
    End Function
    ''' <summary>
    ''' Column form of the GUID query: two by-value IDs, then one LongitudinalBars array and three
    ''' tie arrays, TiesA to TiesC.
    ''' </summary>
    Private Function GetDetailedColumnStackGuidData(ColumnStackID As String, SimilarFirstColumnUniqueID As String, ByRef LongitudinalBars() As String, ByRef TiesA() As String, ByRef TiesB() As String, ByRef TiesC() As String) As Integer Implements cDetailing.GetDetailedColumnStackGuidData
        Return ObjInner.GetDetailedColumnStackGuidData(ColumnStackID, SimilarFirstColumnUniqueID, LongitudinalBars, TiesA, TiesB, TiesC)
    End Function

    ''' <summary>
    ''' Compared with _1, it adds NumLongR2Bars and NumLongR3Bars after NumLongBars, replaces the
    ''' horizontal and vertical tie legs with NumTieR2Legs and NumTieR3Legs, and has TieBarZone
    ''' where _1 has TieBarZones.
    ''' </summary>
    Private Function GetDetailedColumnStackData_2(ColumnStackID As String, ByRef ObjectUniqueNames() As String, ByRef NumLongBarSets As Integer, ByRef NumLongBars() As Integer, ByRef NumLongR2Bars() As Integer, ByRef NumLongR3Bars() As Integer, ByRef LongBarGUID() As String, ByRef LongBarDiameter() As Double, ByRef LongBarNotation() As String, ByRef LongBarStartDist() As Double, ByRef LongBarStartBend() As Integer, ByRef LongBarEndBend() As Integer, ByRef LongBarLength() As Double, ByRef LongBarNumLayers() As Integer, ByRef NumTieZones As Integer, ByRef TieBarZone() As String, ByRef NumTieBars() As Integer, ByRef NumTieR2Legs() As Integer, ByRef NumTieR3Legs() As Integer, ByRef TieBarGUID() As String, ByRef TieBarDiameter() As Double, ByRef TieBarNotation() As String, ByRef TieBarStartDist() As Double, ByRef TieBarSpacing() As Double, ByRef TieBarType() As Integer) As Integer Implements cDetailing.GetDetailedColumnStackData_2
        ' Forwarded positionally to ObjInner's own _2 member, with R2 always before R3.
        Return ObjInner.GetDetailedColumnStackData_2(ColumnStackID, ObjectUniqueNames, NumLongBarSets, NumLongBars, NumLongR2Bars, NumLongR3Bars, LongBarGUID, LongBarDiameter, LongBarNotation, LongBarStartDist, LongBarStartBend, LongBarEndBend, LongBarLength, LongBarNumLayers, NumTieZones, TieBarZone, NumTieBars, NumTieR2Legs, NumTieR3Legs, TieBarGUID, TieBarDiameter, TieBarNotation, TieBarStartDist, TieBarSpacing, TieBarType)
    End Function

    ''' <summary>
    ''' Starts the index-driven slab group, where later calls name a slab output by integer position
    ''' rather than by name; this returns the count through NumberDetailingOutput.
    ''' </summary>
    Public Function GetNumberDetailedSlabs(ByRef NumberDetailingOutput As Integer) As Integer Implements cDetailing.GetNumberDetailedSlabs
        Return ObjInner.GetNumberDetailedSlabs(NumberDetailingOutput)
    End Function
    ''' <summary>
    ''' DetailingOutputIndex is by value and is not checked here, so an index outside ObjInner's
    ''' range produces whatever ObjInner returns. NumberStrips comes back as a count.
    ''' </summary>
    Public Function GetDetailedSlab_OneDetailingOutputInfo(DetailingOutputIndex As Integer, ByRef Guid_ETABS As String, ByRef Floor As String, ByRef StoryNameETABS As String, ByRef LevelZ As Double, ByRef NumberStrips As Integer) As Integer Implements cDetailing.GetDetailedSlab_OneDetailingOutputInfo
        Return ObjInner.GetDetailedSlab_OneDetailingOutputInfo(DetailingOutputIndex, Guid_ETABS, Floor, StoryNameETABS, LevelZ, NumberStrips)
    End Function
    ''' <summary>
    ''' Adds StripIndex after DetailingOutputIndex; each deeper slab call keeps all the earlier
    ''' indexes in the same order and appends one more.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_StripInfo(DetailingOutputIndex As Integer, StripIndex As Integer, ByRef Name As String, ByRef LayerName As String, ByRef StripType As String, ByRef NumberRegions As Integer) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_StripInfo
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_StripInfo(DetailingOutputIndex, StripIndex, Name, LayerName, StripType, NumberRegions)
    End Function
    ''' <summary>
    ''' Returns a single GUID string for the strip chosen by the two indexes, separate from the
    ''' strip info call.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_StripGUID(DetailingOutputIndex As Integer, StripIndex As Integer, ByRef GUID_ETABS As String) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_StripGUID
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_StripGUID(DetailingOutputIndex, StripIndex, GUID_ETABS)
    End Function
    ''' <summary>
    ''' X1, Y1, X2, Y2 give the region's two corner coordinates as scalars, and NumberTopBars and
    ''' NumberBottomBars are returned alongside them.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegionInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef NumberTopBars As Integer, ByRef NumberBottomBars As Integer) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegionInfo
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegionInfo(DetailingOutputIndex, StripIndex, DetailingRegionIndex, X1, Y1, X2, Y2, NumberTopBars, NumberBottomBars)
    End Function
    ''' <summary>
    ''' Needs four indexes, ending with TopRebarIndex. WidthRight comes before WidthLeft here, the
    ''' reverse of the slab bar-data arrays, and the forwarding call must keep that order.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebarInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef WidthRight As Double, ByRef WidthLeft As Double, ByRef Z As Double, ByRef ReqAst As Double, ByRef ProvAst As Double) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebarInfo
        ' ReqAst and ProvAst are adjacent Doubles, so swapping them in this call would compile.
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebarInfo(DetailingOutputIndex, StripIndex, DetailingRegionIndex, TopRebarIndex, X1, Y1, X2, Y2, WidthRight, WidthLeft, Z, ReqAst, ProvAst)
    End Function
    ''' <summary>
    ''' Bottom-bar twin of the top-rebar info call with the same parameter layout; only
    ''' BottomRebarIndex and the ObjInner member differ.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebarInfo(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef WidthRight As Double, ByRef WidthLeft As Double, ByRef Z As Double, ByRef ReqAst As Double, ByRef ProvAst As Double) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebarInfo
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebarInfo(DetailingOutputIndex, StripIndex, DetailingRegionIndex, BottomRebarIndex, X1, Y1, X2, Y2, WidthRight, WidthLeft, Z, ReqAst, ProvAst)
    End Function
    ''' <summary>
    ''' Bar1 and Bar2 members share one signature, and Bar1 against Bar2 is chosen by which ObjInner
    ''' member is called, not by an argument.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar1Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar1Info
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar1Info(DetailingOutputIndex, StripIndex, DetailingRegionIndex, TopRebarIndex, GUID, PlaceCode, Dia, Size, Number, StartDist, EndDist, StartBend, EndBend, Material)
    End Function
    ''' <summary>
    ''' Same parameters as the Bar1 call for top rebar; it forwards to the Bar2 member.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar2Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, TopRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar2Info
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneTopRebar_Bar2Info(DetailingOutputIndex, StripIndex, DetailingRegionIndex, TopRebarIndex, GUID, PlaceCode, Dia, Size, Number, StartDist, EndDist, StartBend, EndBend, Material)
    End Function
    ''' <summary>
    ''' Bottom-rebar form of the Bar1 call, indexed by BottomRebarIndex.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar1Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar1Info
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar1Info(DetailingOutputIndex, StripIndex, DetailingRegionIndex, BottomRebarIndex, GUID, PlaceCode, Dia, Size, Number, StartDist, EndDist, StartBend, EndBend, Material)
    End Function
    ''' <summary>
    ''' Completes the four Bar calls: top or bottom and Bar1 or Bar2, each a separate interface
    ''' member.
    ''' </summary>
    Public Function GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar2Info(DetailingOutputIndex As Integer, StripIndex As Integer, DetailingRegionIndex As Integer, BottomRebarIndex As Integer, ByRef GUID As String, ByRef PlaceCode As String, ByRef Dia As Double, ByRef Size As String, ByRef Number As Integer, ByRef StartDist As Double, ByRef EndDist As Double, ByRef StartBend As Integer, ByRef EndBend As Integer, ByRef Material As String) As Integer Implements cDetailing.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar2Info
        Return ObjInner.GetOneDetailedSlab_OneDetailingOutput_OneStrip_OneDetailingRegion_OneBottomRebar_Bar2Info(DetailingOutputIndex, StripIndex, DetailingRegionIndex, BottomRebarIndex, GUID, PlaceCode, Dia, Size, Number, StartDist, EndDist, StartBend, EndBend, Material)
    End Function


    ''' <summary>
    ''' Starts the index-driven wall group; the count comes back through NumberWallStacks.
    ''' </summary>
    Public Function GetNumberDetailedWallStacks(ByRef NumberWallStacks As Integer) As Integer Implements cDetailing.GetNumberDetailedWallStacks
        Return ObjInner.GetNumberDetailedWallStacks(NumberWallStacks)
    End Function

    ''' <summary>
    ''' For one WallStackIndex, returns its GUID, TowerID and the NumberPiers and NumberSpandrels
    ''' counts.
    ''' </summary>
    Public Function GetDetailed_OneWallStack(WallStackIndex As Integer, ByRef GUID As String, ByRef TowerID As Integer, ByRef NumberPiers As Integer, ByRef NumberSpandrels As Integer) As Integer Implements cDetailing.GetDetailed_OneWallStack
        Return ObjInner.GetDetailed_OneWallStack(WallStackIndex, GUID, TowerID, NumberPiers, NumberSpandrels)
    End Function
    ''' <summary>
    ''' Takes PierIndex after WallStackIndex and returns StoryID, a story name and NumberDesignLegs.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OnePierOutputInfo(WallStackIndex As Integer, PierIndex As Integer, ByRef StoryID As Integer, ByRef ETABSStoryName As String, ByRef NumberDesignLegs As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OnePierOutputInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OnePierOutputInfo(WallStackIndex, PierIndex, StoryID, ETABSStoryName, NumberDesignLegs)
    End Function
    ''' <summary>
    ''' Adds DesignLegIndex. It returns two end points as six scalars, a ZLevel, bar counts, and
    ''' AreaObjectNames as a ByRef array alongside TotalAreaObjects.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OnePier_OneDesignLegOutputInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, ByRef GUID As String, ByRef PierLabel As String, ByRef x1 As Double, ByRef y1 As Double, ByRef z1 As Double, ByRef x2 As Double, ByRef y2 As Double, ByRef z2 As Double, ByRef ZLevel As Double, ByRef NumberVerticalBars As Integer, ByRef NumberHorizontalBars As Integer, ByRef TotalAreaObjects As Integer, ByRef AreaObjectNames() As String) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OnePier_OneDesignLegOutputInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OnePier_OneDesignLegOutputInfo(WallStackIndex, PierIndex, DesignLegIndex, GUID, PierLabel, x1, y1, z1, x2, y2, z2, ZLevel, NumberVerticalBars, NumberHorizontalBars, TotalAreaObjects, AreaObjectNames)
    End Function
    ''' <summary>
    ''' Returns three bar-size groups (First, Last, Others), each with diameter, area, Fy and
    ''' notation. Twelve such same-typed values in a row make the forwarding order easy to break
    ''' without a compile error.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneVerticalBarInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, VerticalBarIndex As Integer, ByRef GUID As String, ByRef BarSizeFirst_Dia As Double, ByRef BarSizeFirst_Area As Double, ByRef BarSizeFirst_Fy As Double, ByRef BarSizeFirst_Notation As String, ByRef BarSizeLast_Dia As Double, ByRef BarSizeLast_Area As Double, ByRef BarSizeLast_Fy As Double, ByRef BarSizeLast_Notation As String, ByRef BarSizeOthers_Dia As Double, ByRef BarSizeOthers_Area As Double, ByRef BarSizeOthers_Fy As Double, ByRef BarSizeOthers_Notation As String, ByRef Number As Integer, ByRef StartX As Double, ByRef StartY As Double, ByRef EndX As Double, ByRef EndY As Double, ByRef StartBarBend As Integer, ByRef EndBarBend As Integer, ByRef OffsetZ As Double, ByRef BarLength As Double, ByRef LocationCode As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneVerticalBarInfo
        ' Forwards all twenty-seven arguments by position, with LocationCode last.
        Return ObjInner.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneVerticalBarInfo(WallStackIndex, PierIndex, DesignLegIndex, VerticalBarIndex, GUID, BarSizeFirst_Dia, BarSizeFirst_Area, BarSizeFirst_Fy, BarSizeFirst_Notation, BarSizeLast_Dia, BarSizeLast_Area, BarSizeLast_Fy, BarSizeLast_Notation, BarSizeOthers_Dia, BarSizeOthers_Area, BarSizeOthers_Fy, BarSizeOthers_Notation, Number, StartX, StartY, EndX, EndY, StartBarBend, EndBarBend, OffsetZ, BarLength, LocationCode)
    End Function
    ''' <summary>
    ''' TieBarIndex selects a tie within the design leg; NumberOfTiePlines comes back as a count.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBarInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, ByRef GUID As String, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef Spacing As Double, ByRef StartZ As Double, ByRef EndZ As Double, ByRef TieShape As Integer, ByRef NumberOfTiePlines As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBarInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBarInfo(WallStackIndex, PierIndex, DesignLegIndex, TieBarIndex, GUID, BarSize_Dia, BarSize_Area, BarSize_Fy, BarSize_Notation, Spacing, StartZ, EndZ, TieShape, NumberOfTiePlines)
    End Function
    ''' <summary>
    ''' Adds TiePLineIndex after TieBarIndex and returns NumberPoints for that polyline.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBar_OneTiePlineInfo(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, TiePLineIndex As Integer, ByRef Dia As Double, ByRef NumberPoints As Integer, ByRef ZoneLength As Double, ByRef LocationCode As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBar_OneTiePlineInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OnePier_OneDesignLeg_OneTieBar_OneTiePlineInfo(WallStackIndex, PierIndex, DesignLegIndex, TieBarIndex, TiePLineIndex, Dia, NumberPoints, ZoneLength, LocationCode)
    End Function
    ''' <summary>
    ''' Takes WallStackIndex first like its siblings, then five more indexes down to
    ''' TPLinePointIndex, and returns one X, Y, Z point.
    ''' </summary>
    Public Function GetDetailedWall_OnePier_OneDesignLeg_OneTieBar_OneTiePline_OnePoint(WallStackIndex As Integer, PierIndex As Integer, DesignLegIndex As Integer, TieBarIndex As Integer, TiePLineIndex As Integer, TPLinePointIndex As Integer, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Integer Implements cDetailing.GetDetailedWall_OnePier_OneDesignLeg_OneTieBar_OneTiePline_OnePoint
        Return ObjInner.GetDetailedWall_OnePier_OneDesignLeg_OneTieBar_OneTiePline_OnePoint(WallStackIndex, PierIndex, DesignLegIndex, TieBarIndex, TiePLineIndex, TPLinePointIndex, X, Y, Z)
    End Function
    ''' <summary>
    ''' Spandrel branch of a wall stack: SpandrelIndex follows WallStackIndex and replaces the pier
    ''' and design-leg levels; it returns geometry, covers, counts and area object names.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OneSpandrelOutputInfo(WallStackIndex As Integer, SpandrelIndex As Integer, ByRef GUID As String, ByRef Name As String, ByRef Height As Double, ByRef Width As Double, ByRef Thickness As Double, ByRef CoverLongBar As Double, ByRef CoverStirrups As Double, ByRef x1 As Double, ByRef y1 As Double, ByRef z1 As Double, ByRef x2 As Double, ByRef y2 As Double, ByRef z2 As Double, ByRef NumberLongBars As Integer, ByRef NumberStirrups As Integer, ByRef TotalAreaObjects As Integer, ByRef AreaObjectNames() As String) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OneSpandrelOutputInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OneSpandrelOutputInfo(WallStackIndex, SpandrelIndex, GUID, Name, Height, Width, Thickness, CoverLongBar, CoverStirrups, x1, y1, z1, x2, y2, z2, NumberLongBars, NumberStirrups, TotalAreaObjects, AreaObjectNames)
    End Function
    ''' <summary>
    ''' Unlike the scalar coordinates elsewhere, X, Y and Z are ByRef arrays here, returned with
    ''' NumberPoints, so one call yields a whole polyline.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OneSpandrel_OneLongBarInfo(WallStackIndex As Integer, SpandrelIndex As Integer, LongBarIndex As Integer, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef NumberPoints As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, ByRef StartType As Integer, ByRef EndType As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OneSpandrel_OneLongBarInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OneSpandrel_OneLongBarInfo(WallStackIndex, SpandrelIndex, LongBarIndex, BarSize_Dia, BarSize_Area, BarSize_Fy, BarSize_Notation, NumberPoints, X, Y, Z, StartType, EndType)
    End Function
    ''' <summary>
    ''' StirrupsIndex selects the stirrup group; X1 and X2 are adjacent Doubles, followed by Spacing
    ''' and NumberLegs.
    ''' </summary>
    Public Function GetDetailedWall_OneWallStack_OneSpandrel_OneStirrupsInfo(WallStackIndex As Integer, SpandrelIndex As Integer, StirrupsIndex As Integer, ByRef BarSize_Dia As Double, ByRef BarSize_Area As Double, ByRef BarSize_Fy As Double, ByRef BarSize_Notation As String, ByRef X1 As Double, ByRef X2 As Double, ByRef Spacing As Double, ByRef NumberLegs As Integer) As Integer Implements cDetailing.GetDetailedWall_OneWallStack_OneSpandrel_OneStirrupsInfo
        Return ObjInner.GetDetailedWall_OneWallStack_OneSpandrel_OneStirrupsInfo(WallStackIndex, SpandrelIndex, StirrupsIndex, BarSize_Dia, BarSize_Area, BarSize_Fy, BarSize_Notation, X1, X2, Spacing, NumberLegs)
    End Function


    ''' <summary>
    ''' The object is typed only as Object and goes to the cWrapper base unchanged; no type check
    ''' happens here.
    ''' </summary>
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    ''' <summary>
    ''' The channel name string goes to the base constructor untouched; how it is used is up to
    ''' cWrapper.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
