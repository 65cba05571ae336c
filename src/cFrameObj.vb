' Declares the COM contract for frame objects. It covers creating them from coordinates or
' existing points, and renaming, counting, listing and deleting them. It also covers reading or
' writing their section, releases, offsets, loads, mass, bracing, design settings, labels and
' related assignments. Every member is a function returning Integer, and data comes back through
' ByRef parameters, often as a count plus arrays that the caller reads in step by index. Most
' setters and deleters take an optional eItemType defaulting to eItemType.Objects. Each DispId in
' the interface is distinct, and late-bound callers bind to members by those numbers, not by
' declaration order.
Imports System.Runtime.InteropServices
''' <summary>
''' The Guid is the interface identity that COM clients record, so changing it stops already-built
''' clients from finding this interface even if no member changes.
''' </summary>
<System.Runtime.InteropServices.Guid("F87E3A66-8381-4202-897F-46683A8477D4")> _
Public Interface cFrameObj
    
    ''' <summary>
    ''' Name is ByRef so the name of the created object can be written back to the caller. The two
    ''' coordinate triples are read in the system named by CSys, which defaults to "Global". If
    ''' omitted, PropName is sent as the literal "Default" and UserName as an empty string.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function AddByCoord(ByVal XI As Double, ByVal YI As Double, ByVal ZI As Double, ByVal XJ As Double, ByVal YJ As Double, ByVal ZJ As Double, ByRef Name As String, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "", Optional ByVal CSys As String = "Global") As Integer
    
    ''' <summary>
    ''' Same output convention as AddByCoord, but the ends are existing point names, so no CSys
    ''' argument is taken.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    Function AddByPoint(ByVal Point1 As String, ByVal Point2 As String, ByRef Name As String, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "") As Integer
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(4)> _
    Function Count(Optional ByVal MyType As String = "All") As Integer
    
    ''' <summary>
    ''' ItemType defaults to eItemType.Objects here and on the later Delete and Set members, so a
    ''' caller that omits it sends the same value everywhere.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function Delete(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' MyType defaults to the integer 3 when omitted. Name and ItemType behave as in Delete.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function DeleteLateralBracing(ByVal Name As String, Optional ByVal MyType As Integer = 3, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(8)> _
    Function DeleteLoadDistributed(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(9)> _
    Function DeleteLoadPoint(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(10)> _
    Function DeleteLoadTemperature(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(11)> _
    Function DeleteMass(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(12)> _
    Function DeleteModifiers(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(13)> _
    Function DeleteSpring(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(16)> _
    Function GetDesignProcedure(ByVal Name As String, ByRef MyType As Integer) As Integer
    
    ''' <summary>
    ''' NElm comes back beside three arrays, Elm, RDI and RDJ, which are read together by index.
    ''' Because the arrays are ByRef, the callee can replace them with arrays of its own length, so
    ''' a caller should size nothing in advance.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(17)> _
    Function GetElm(ByVal Name As String, ByRef NElm As Integer, ByRef Elm() As String, ByRef RDI() As Double, ByRef RDJ() As Double) As Integer

    <System.Runtime.InteropServices.DispId(18)> _
    Function GetEndLengthOffset(ByVal Name As String, ByRef AutoOffset As Boolean, ByRef Length1 As Double, ByRef Length2 As Double, ByRef RZ As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(21)> _
    Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer
    
    <System.Runtime.InteropServices.DispId(22)> _
    Function GetHingeAssigns(ByVal Name As String, ByRef NumberHinges As Integer, ByRef HingeNum() As Integer, ByRef Prop() As String, ByRef MyType() As Integer, ByRef Behavior() As Integer, ByRef Source() As String, ByRef RD() As Double) As Integer
    
    ''' <summary>
    ''' This extends GetHingeAssigns with LocType, an array of eHingeLocationType, and with AD after
    ''' RD. Its DispId 122 differs from the 22 of GetHingeAssigns, so both stay callable side by
    ''' side.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(122)> _
    Function GetHingeAssigns_1(ByVal Name As String, ByRef NumberHinges As Integer, ByRef HingeNum() As Integer, ByRef Prop() As String, ByRef MyType() As Integer, ByRef Behavior() As Integer, ByRef Source() As String, ByRef LocType() As eHingeLocationType, ByRef RD() As Double, ByRef AD() As Double) As Integer

    <System.Runtime.InteropServices.DispId(23)> _
    Function GetInsertionPoint(ByVal Name As String, ByRef CardinalPoint As Integer, ByRef Mirror2 As Boolean, ByRef StiffTransform As Boolean, ByRef Offset1() As Double, ByRef Offset2() As Double, ByRef CSys As String) As Integer
    
    ''' <summary>
    ''' NumberItems counts the entries in all eight arrays. Each item carries two relative distances
    ''' (RD1, RD2) and two absolute ones (Dist1, Dist2).
    ''' </summary>
    <System.Runtime.InteropServices.DispId(24)> _
    Function GetLateralBracing(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef MyType() As Integer, ByRef Loc() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double) As Integer

    ''' <summary>
    ''' NumberItems sizes twelve arrays read in step. Each item has paired RD, Dist and Val entries
    ''' for its two ends, plus its own CSys and Dir. ItemType is optional here too, with the same
    ''' default as the setters.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(25)> _
    Function GetLoadDistributed(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double, ByRef Val1() As Double, ByRef Val2() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' This has the same layout as GetLoadDistributed, except that each item has a single RelDist,
    ''' Dist and Val instead of pairs.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(26)> _
    Function GetLoadPoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RelDist() As Double, ByRef Dist() As Double, ByRef Val() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(27)> _
    Function GetLoadTemperature(ByVal Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Val() As Double, ByRef PatternName() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(28)> _
    Function GetLocalAxes(ByVal Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer

    <System.Runtime.InteropServices.DispId(30)> _
    Function GetMass(ByVal Name As String, ByRef MassOverL As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(31)> _
    Function GetMaterialOverwrite(ByVal Name As String, ByRef PropName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(33)> _
    Function GetModifiers(ByVal Name As String, ByRef Value() As Double) As Integer
    
    ''' <summary>
    ''' NumberNames and MyName come back together. The array is ByRef so the callee sets its length.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(34)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
    <System.Runtime.InteropServices.DispId(35)> _
    Function GetOutputStations(ByVal Name As String, ByRef MyType As Integer, ByRef MaxSegSize As Double, ByRef MinSections As Integer, ByRef NoOutPutAndDesignAtElementEnds As Boolean, ByRef NoOutPutAndDesignAtPointLoads As Boolean) As Integer
    
    <System.Runtime.InteropServices.DispId(36)> _
    Function GetPoints(ByVal Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer
    
    <System.Runtime.InteropServices.DispId(37)> _
    Function GetReleases(ByVal Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double) As Integer
    
    ''' <summary>
    ''' PropName and SAuto are both outputs written through ByRef.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(38)> _
    Function GetSection(ByVal Name As String, ByRef PropName As String, ByRef SAuto As String) As Integer
    
    ''' <summary>
    ''' This returns SVarTotalLength before SVarRelStartLoc, whereas SetSection takes
    ''' SVarRelStartLoc before SVarTotalLength. A caller copying values from one to the other by
    ''' position must swap them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(39)> _
    Function GetSectionNonPrismatic(ByVal Name As String, ByRef PropName As String, ByRef SVarTotalLength As Double, ByRef SVarRelStartLoc As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(40)> _
    Function GetSelected(ByVal Name As String, ByRef Selected As Boolean) As Integer
    
    <System.Runtime.InteropServices.DispId(42)> _
    Function GetTCLimits(ByVal Name As String, ByRef LimitCompressionExists As Boolean, ByRef LimitCompression As Double, ByRef LimitTensionExists As Boolean, ByRef LimitTension As Double) As Integer
    
    ''' <summary>
    ''' IsGlobal defaults to True when omitted. Value is returned as an array whose length the
    ''' callee decides.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(43)> _
    Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double, Optional ByVal IsGlobal As Boolean = True) As Integer
    
    <System.Runtime.InteropServices.DispId(71)> _
    Function GetTypeOAPI(ByVal Name As String, ByRef MyType As String) As Integer
    
    <System.Runtime.InteropServices.DispId(47)> _
    Function SetDesignProcedure(ByVal Name As String, ByVal MyType As Integer, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(48)> _
    Function SetEndLengthOffset(ByVal Name As String, ByVal AutoOffset As Boolean, ByVal Length1 As Double, ByVal Length2 As Double, ByVal RZ As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(51)> _
    Function SetGroupAssign(ByVal Name As String, ByVal GroupName As String, Optional ByVal Remove As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(52)> _
    Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer
    
    ''' <summary>
    ''' Offset1 and Offset2 are inputs here yet passed ByRef, as arrays are throughout this
    ''' interface. CSys defaults to "Local", unlike the "Global" default of AddByCoord,
    ''' SetLoadDistributed and SetLoadPoint.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(53)> _
    Function SetInsertionPoint(ByVal Name As String, ByVal CardinalPoint As Integer, ByVal Mirror2 As Boolean, ByVal StiffTransform As Boolean, ByRef Offset1() As Double, ByRef Offset2() As Double, Optional ByVal CSys As String = "Local", Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' RelDist defaults to True, so MyDist1 and MyDist2 are sent with RelDist True unless the
    ''' caller says otherwise.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(54)> _
    Function SetLateralBracing(ByVal Name As String, ByVal MyType As Integer, ByVal Loc As Integer, ByVal MyDist1 As Double, ByVal MyDist2 As Double, Optional ByVal RelDist As Boolean = True, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' CSys defaults to "Global", and RelDist and Replace both default to True. A caller that wants
    ''' either flag False must pass every optional argument before it, or use named arguments.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(55)> _
    Function SetLoadDistributed(ByVal Name As String, ByVal LoadPat As String, ByVal MyType As Integer, ByVal Dir As Integer, ByVal Dist1 As Double, ByVal Dist2 As Double, ByVal Val1 As Double, ByVal Val2 As Double, Optional ByVal CSys As String = "Global", Optional ByVal RelDist As Boolean = True, Optional ByVal Replace As Boolean = True, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(56)> _
    Function SetLoadPoint(ByVal Name As String, ByVal LoadPat As String, ByVal MyType As Integer, ByVal Dir As Integer, ByVal Dist As Double, ByVal Val As Double, Optional ByVal CSys As String = "Global", Optional ByVal RelDist As Boolean = True, Optional ByVal Replace As Boolean = True, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' PatternName defaults to an empty string and Replace to True.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(57)> _
    Function SetLoadTemperature(ByVal Name As String, ByVal LoadPat As String, ByVal MyType As Integer, ByVal Val As Double, Optional ByVal PatternName As String = "", Optional ByVal Replace As Boolean = True, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(58)> _
    Function SetLocalAxes(ByVal Name As String, ByVal Ang As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' Replace defaults to False here, the opposite of the load setters, so omitting it sends
    ''' False.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(60)> _
    Function SetMass(ByVal Name As String, ByVal MassOverL As Double, Optional ByVal Replace As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(61)> _
    Function SetMaterialOverwrite(ByVal Name As String, ByVal PropName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' Value is an input array passed ByRef; GetModifiers returns the same single array shape.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(62)> _
    Function SetModifiers(ByVal Name As String, ByRef Value() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(63)> _
    Function SetOutputStations(ByVal Name As String, ByVal MyType As Integer, ByVal MaxSegSize As Double, ByVal MinSections As Integer, Optional ByVal NoOutPutAndDesignAtElementEnds As Boolean = False, Optional ByVal NoOutPutAndDesignAtPointLoads As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' The four arrays have the same names and types as the outputs of GetReleases, so arrays read
    ''' from one frame can be passed straight back here for another.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(64)> _
    Function SetReleases(ByVal Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' SVarRelStartLoc and SVarTotalLength both default to 0 and follow ItemType, so setting them
    ''' by position also requires passing ItemType.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(65)> _
    Function SetSection(ByVal Name As String, ByVal PropName As String, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal SVarRelStartLoc As Double = 0, Optional ByVal SVarTotalLength As Double = 0) As Integer
    
    <System.Runtime.InteropServices.DispId(66)> _
    Function SetSelected(ByVal Name As String, ByVal Selected As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(69)> _
    Function SetTCLimits(ByVal Name As String, ByVal LimitCompressionExists As Boolean, ByVal LimitCompression As Double, ByVal LimitTensionExists As Boolean, ByVal LimitTension As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(116)> _
    Function GetGroupAssign(ByVal Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer
    
    ''' <summary>
    ''' Together with SetColumnSpliceOverwrite, this exchanges the same pair: an Integer
    ''' SpliceOption and a Double Height.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(112)> _
    Function GetColumnSpliceOverwrite(ByVal Name As String, ByRef SpliceOption As Integer, ByRef Height As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(70)> _
    Function GetNameListOnStory(ByVal StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    ''' <summary>
    ''' NumberNames sizes MyName, MyLabel and MyStory, which are read in step. GetLabelFromName and
    ''' GetNameFromLabel convert a single entry in each direction, and the reverse lookup needs both
    ''' Label and Story.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(95)> _
    Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer

    <System.Runtime.InteropServices.DispId(96)> _
    Function GetLabelFromName(ByVal Name As String, ByRef Label As String, ByRef Story As String) As Integer

    <System.Runtime.InteropServices.DispId(97)> _
    Function GetNameFromLabel(ByVal Label As String, ByVal Story As String, ByRef Name As String) As Integer

    ''' <summary>
    ''' Each of the two supports comes back as a name paired with an eObjType value.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(105)> _
    Function GetSupports(ByVal Name As String, ByRef SupportName1 As String, ByRef SupportType1 As eObjType, ByRef SupportName2 As String, ByRef SupportType2 As eObjType) As Integer

    ''' <summary>
    ''' NumberNames sizes nineteen parallel arrays. Point coordinates are grouped by end (1X, 1Y,
    ''' 1Z, then 2X, 2Y, 2Z), while offsets are grouped by axis (1X, 2X, 1Y, 2Y, 1Z, 2Z), so
    ''' position-based code must not reuse one pattern for the other. csys has no ByVal keyword,
    ''' which in VB.NET still means ByVal, and it defaults to "Global".
    ''' </summary>
    <System.Runtime.InteropServices.DispId(106)> _
    Function GetAllFrames(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropName() As String, ByRef StoryName() As String, ByRef PointName1() As String, _
                          ByRef PointName2() As String, ByRef Point1X() As Double, ByRef Point1Y() As Double, ByRef Point1Z() As Double, ByRef Point2X() As Double, _
                          ByRef Point2Y() As Double, ByRef Point2Z() As Double, ByRef Angle() As Double, ByRef Offset1X() As Double, ByRef Offset2X() As Double, _
                          ByRef Offset1Y() As Double, ByRef Offset2Y() As Double, ByRef Offset1Z() As Double, ByRef Offset2Z() As Double, ByRef CardinalPoint() As Integer, _
                          Optional csys As String = "Global") As Integer
    
    ''' <summary>
    ''' DesignOrientation is returned as an eFrameDesignOrientation value, not an Integer.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(107)> _
    Function GetDesignOrientation(ByVal Name As String, ByRef DesignOrientation As eFrameDesignOrientation) As Integer

    <System.Runtime.InteropServices.DispId(108)> _
    Function GetPier(ByVal Name As String, ByRef PierName As String) As Integer

    ''' <summary>
    ''' SetPier and SetSpandrel mirror GetPier and GetSpandrel, adding only the optional ItemType.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(109)> _
    Function SetPier(ByVal Name As String, ByVal PierName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(110)> _
    Function GetSpandrel(ByVal Name As String, ByRef SpandrelName As String) As Integer

    <System.Runtime.InteropServices.DispId(113)> _
    Function SetColumnSpliceOverwrite(ByVal Name As String, ByVal SpliceOption As Integer, ByVal Height As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(111)> _
    Function SetSpandrel(ByVal Name As String, ByVal SpandrelName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <System.Runtime.InteropServices.DispId(114)> _
    Function GetSpringAssignment(ByVal Name As String, ByRef SpringProp As String) As Integer

    ''' <summary>
    ''' SpringProp is the same string GetSpringAssignment returns.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(115)> _
    Function SetSpringAssignment(ByVal Name As String, ByVal SpringProp As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' NumPnts comes back with the three coordinate arrays gx, gy and gz, read in step, alongside
    ''' the scalar CurveType and Tension.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(117)> _
    Function GetCurved_2(ByVal Name As String, ByRef CurveType As Integer, ByRef Tension As Double, ByRef NumPnts As Integer, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double) As Integer

End Interface
