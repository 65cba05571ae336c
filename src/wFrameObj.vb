''' <summary>
''' Adapter for cFrameObj. Each member passes its arguments to ObjInner and returns the inner
''' result code untouched.
''' </summary>
Friend Class wFrameObj
    Inherits cWrapper(Of cFrameObj)
    Implements cFrameObj

    ''' <summary>
    ''' Passes objInner to the cWrapper base. Each member below forwards to ObjInner and keeps no
    ''' state here.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' This is the channel-name route into the base. No member's behaviour depends on which
    ''' constructor was used.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' The six coordinates are all Double and are forwarded by position, so XI..ZI must stay ahead
    ''' of XJ..ZJ. Name is ByRef and receives whatever name the inner call assigns. Because the
    ''' method is Private, outside callers go through cFrameObj, and VB fills omitted optionals from
    ''' that declaration. The defaults written here apply only to calls made inside this class.
    ''' </summary>
    Private Function AddByCoord(XI As Double, YI As Double, ZI As Double, XJ As Double, YJ As Double, ZJ As Double, ByRef Name As String, Optional PropName As String = "Default", Optional UserName As String = "", Optional CSys As String = "Global") As Integer Implements cFrameObj.AddByCoord
        Return ObjInner.AddByCoord(XI, YI, ZI, XJ, YJ, ZJ, Name, PropName, UserName, CSys)
    End Function

    ''' <summary>
    ''' Point1 and Point2 are both String and are forwarded in order, so swapping them would compile
    ''' and reverse the frame's ends.
    ''' </summary>
    Private Function AddByPoint(Point1 As String, Point2 As String, ByRef Name As String, Optional PropName As String = "Default", Optional UserName As String = "") As Integer Implements cFrameObj.AddByPoint
        Return ObjInner.AddByPoint(Point1, Point2, Name, PropName, UserName)
    End Function

    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cFrameObj.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' The returned Integer is the inner count, not a result code. MyType is forwarded as received.
    ''' </summary>
    Private Function Count(Optional MyType As String = "All") As Integer Implements cFrameObj.Count
        Return ObjInner.Count(MyType)
    End Function

    Private Function Delete(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.Delete
        Return ObjInner.Delete(Name, ItemType)
    End Function

    ''' <summary>
    ''' An omitted MyType is filled from the cFrameObj declaration. Whatever arrives is passed
    ''' through unchanged.
    ''' </summary>
    Private Function DeleteLateralBracing(Name As String, Optional MyType As Integer = 3, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteLateralBracing
        Return ObjInner.DeleteLateralBracing(Name, MyType, ItemType)
    End Function

    ''' <summary>
    ''' DeleteLoadDistributed, DeleteLoadPoint and DeleteLoadTemperature share one signature keyed
    ''' by load pattern. Only the inner member called differs between them.
    ''' </summary>
    Private Function DeleteLoadDistributed(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteLoadDistributed
        Return ObjInner.DeleteLoadDistributed(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteLoadPoint(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteLoadPoint
        Return ObjInner.DeleteLoadPoint(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteLoadTemperature(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteLoadTemperature
        Return ObjInner.DeleteLoadTemperature(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteMass(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteMass
        Return ObjInner.DeleteMass(Name, ItemType)
    End Function

    Private Function DeleteModifiers(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteModifiers
        Return ObjInner.DeleteModifiers(Name, ItemType)
    End Function

    Private Function DeleteSpring(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.DeleteSpring
        Return ObjInner.DeleteSpring(Name, ItemType)
    End Function

    Private Function GetDesignProcedure(Name As String, ByRef MyType As Integer) As Integer Implements cFrameObj.GetDesignProcedure
        Return ObjInner.GetDesignProcedure(Name, MyType)
    End Function

    ''' <summary>
    ''' NElm is returned alongside three parallel ByRef arrays: Elm, RDI and RDJ.
    ''' </summary>
    Private Function GetElm(Name As String, ByRef NElm As Integer, ByRef Elm() As String, ByRef RDI() As Double, ByRef RDJ() As Double) As Integer Implements cFrameObj.GetElm
        Return ObjInner.GetElm(Name, NElm, Elm, RDI, RDJ)
    End Function

    Private Function GetEndLengthOffset(Name As String, ByRef AutoOffset As Boolean, ByRef Length1 As Double, ByRef Length2 As Double, ByRef RZ As Double) As Integer Implements cFrameObj.GetEndLengthOffset
        Return ObjInner.GetEndLengthOffset(Name, AutoOffset, Length1, Length2, RZ)
    End Function

    Private Function GetGUID(Name As String, ByRef GUID As String) As Integer Implements cFrameObj.GetGUID
        Return ObjInner.GetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' This takes six ByRef arrays after the count. GetHingeAssigns_1 below is the same call with
    ''' LocType and AD added.
    ''' </summary>
    Private Function GetHingeAssigns(Name As String, ByRef NumberHinges As Integer, ByRef HingeNum() As Integer, ByRef Prop() As String, ByRef MyType() As Integer, ByRef Behavior() As Integer, ByRef Source() As String, ByRef RD() As Double) As Integer Implements cFrameObj.GetHingeAssigns
        Return ObjInner.GetHingeAssigns(Name, NumberHinges, HingeNum, Prop, MyType, Behavior, Source, RD)
    End Function

    ''' <summary>
    ''' LocType sits between Source and RD, and AD comes last. This ordering differs from
    ''' GetHingeAssigns, so the two forwarding lines cannot be copied between the members.
    ''' </summary>
    Private Function GetHingeAssigns_1(Name As String, ByRef NumberHinges As Integer, ByRef HingeNum() As Integer, ByRef Prop() As String, ByRef MyType() As Integer, ByRef Behavior() As Integer, ByRef Source() As String, ByRef LocType() As eHingeLocationType, ByRef RD() As Double, ByRef AD() As Double) As Integer Implements cFrameObj.GetHingeAssigns_1
        Return ObjInner.GetHingeAssigns_1(Name, NumberHinges, HingeNum, Prop, MyType, Behavior, Source, LocType, RD, AD)
    End Function

    ''' <summary>
    ''' Offset1 and Offset2 are ByRef Double arrays, and CSys is returned through a ByRef String.
    ''' SetInsertionPoint takes the same values with CSys ByVal and optional.
    ''' </summary>
    Private Function GetInsertionPoint(Name As String, ByRef CardinalPoint As Integer, ByRef Mirror2 As Boolean, ByRef StiffTransform As Boolean, ByRef Offset1() As Double, ByRef Offset2() As Double, ByRef CSys As String) As Integer Implements cFrameObj.GetInsertionPoint
        Return ObjInner.GetInsertionPoint(Name, CardinalPoint, Mirror2, StiffTransform, Offset1, Offset2, CSys)
    End Function

    ''' <summary>
    ''' After NumberItems come eight parallel ByRef arrays, forwarded by position. RD1, RD2, Dist1
    ''' and Dist2 are all Double(), so their order must stay aligned with the inner call.
    ''' </summary>
    Private Function GetLateralBracing(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef MyType() As Integer, ByRef Loc() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double) As Integer Implements cFrameObj.GetLateralBracing
        Return ObjInner.GetLateralBracing(Name, NumberItems, FrameName, MyType, Loc, RD1, RD2, Dist1, Dist2)
    End Function

    ''' <summary>
    ''' Thirteen outputs follow Name, and eight of them are Double() in RD1, RD2, Dist1, Dist2,
    ''' Val1, Val2 order. Misplacing one would compile without complaint.
    ''' </summary>
    Private Function GetLoadDistributed(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double, ByRef Val1() As Double, ByRef Val2() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.GetLoadDistributed
        Return ObjInner.GetLoadDistributed(Name, NumberItems, FrameName, LoadPat, MyType, CSys, Dir, RD1, RD2, Dist1, Dist2, Val1, Val2, ItemType)
    End Function

    ''' <summary>
    ''' This is the point-load counterpart of GetLoadDistributed. It returns single RelDist, Dist
    ''' and Val arrays instead of the paired 1/2 arrays.
    ''' </summary>
    Private Function GetLoadPoint(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RelDist() As Double, ByRef Dist() As Double, ByRef Val() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.GetLoadPoint
        Return ObjInner.GetLoadPoint(Name, NumberItems, FrameName, LoadPat, MyType, CSys, Dir, RelDist, Dist, Val, ItemType)
    End Function

    Private Function GetLoadTemperature(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Val() As Double, ByRef PatternName() As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.GetLoadTemperature
        Return ObjInner.GetLoadTemperature(Name, NumberItems, FrameName, LoadPat, MyType, Val, PatternName, ItemType)
    End Function

    ''' <summary>
    ''' Ang and Advanced both come back ByRef. SetLocalAxes below accepts only Ang, and no member in
    ''' this class sets Advanced.
    ''' </summary>
    Private Function GetLocalAxes(Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer Implements cFrameObj.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, Ang, Advanced)
    End Function

    ''' <summary>
    ''' MassOverL is a single ByRef Double. SetMass is its counterpart, and its Replace flag is
    ''' forwarded with the other arguments.
    ''' </summary>
    Private Function GetMass(Name As String, ByRef MassOverL As Double) As Integer Implements cFrameObj.GetMass
        Return ObjInner.GetMass(Name, MassOverL)
    End Function

    Private Function GetMaterialOverwrite(Name As String, ByRef PropName As String) As Integer Implements cFrameObj.GetMaterialOverwrite
        Return ObjInner.GetMaterialOverwrite(Name, PropName)
    End Function

    Private Function GetModifiers(Name As String, ByRef Value() As Double) As Integer Implements cFrameObj.GetModifiers
        Return ObjInner.GetModifiers(Name, Value)
    End Function

    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cFrameObj.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    ''' <summary>
    ''' Five outputs come back ByRef. The two Boolean flags keep the same order in
    ''' SetOutputStations, where they become optional.
    ''' </summary>
    Private Function GetOutputStations(Name As String, ByRef MyType As Integer, ByRef MaxSegSize As Double, ByRef MinSections As Integer, ByRef NoOutPutAndDesignAtElementEnds As Boolean, ByRef NoOutPutAndDesignAtPointLoads As Boolean) As Integer Implements cFrameObj.GetOutputStations
        Return ObjInner.GetOutputStations(Name, MyType, MaxSegSize, MinSections, NoOutPutAndDesignAtElementEnds, NoOutPutAndDesignAtPointLoads)
    End Function

    Private Function GetPoints(Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer Implements cFrameObj.GetPoints
        Return ObjInner.GetPoints(Name, Point1, Point2)
    End Function

    ''' <summary>
    ''' II and JJ are Boolean arrays, and StartValue and EndValue are Double arrays. SetReleases
    ''' takes the same four by reference, in the same order.
    ''' </summary>
    Private Function GetReleases(Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double) As Integer Implements cFrameObj.GetReleases
        Return ObjInner.GetReleases(Name, II, JJ, StartValue, EndValue)
    End Function

    ''' <summary>
    ''' PropName and SAuto are both ByRef Strings, returned in that order.
    ''' </summary>
    Private Function GetSection(Name As String, ByRef PropName As String, ByRef SAuto As String) As Integer Implements cFrameObj.GetSection
        Return ObjInner.GetSection(Name, PropName, SAuto)
    End Function

    ''' <summary>
    ''' SVarTotalLength comes before SVarRelStartLoc here, while SetSection takes SVarRelStartLoc
    ''' first. Keep each forwarding line matched to its own signature.
    ''' </summary>
    Private Function GetSectionNonPrismatic(Name As String, ByRef PropName As String, ByRef SVarTotalLength As Double, ByRef SVarRelStartLoc As Double) As Integer Implements cFrameObj.GetSectionNonPrismatic
        Return ObjInner.GetSectionNonPrismatic(Name, PropName, SVarTotalLength, SVarRelStartLoc)
    End Function

    Private Function GetSelected(Name As String, ByRef Selected As Boolean) As Integer Implements cFrameObj.GetSelected
        Return ObjInner.GetSelected(Name, Selected)
    End Function

    Private Function GetTCLimits(Name As String, ByRef LimitCompressionExists As Boolean, ByRef LimitCompression As Double, ByRef LimitTensionExists As Boolean, ByRef LimitTension As Double) As Integer Implements cFrameObj.GetTCLimits
        Return ObjInner.GetTCLimits(Name, LimitCompressionExists, LimitCompression, LimitTensionExists, LimitTension)
    End Function

    ''' <summary>
    ''' IsGlobal is forwarded as received. The cAreaElm version of this call takes no such flag.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double, Optional IsGlobal As Boolean = True) As Integer Implements cFrameObj.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value, IsGlobal)
    End Function

    Private Function GetTypeOAPI(Name As String, ByRef MyType As String) As Integer Implements cFrameObj.GetTypeOAPI
        Return ObjInner.GetTypeOAPI(Name, MyType)
    End Function

    ''' <summary>
    ''' MyType is a plain Integer. It is forwarded unchanged, just as GetDesignProcedure returns it.
    ''' </summary>
    Private Function SetDesignProcedure(Name As String, MyType As Integer, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetDesignProcedure
        Return ObjInner.SetDesignProcedure(Name, MyType, ItemType)
    End Function

    ''' <summary>
    ''' AutoOffset, Length1, Length2 and RZ match GetEndLengthOffset's outputs in order, followed by
    ''' the optional ItemType.
    ''' </summary>
    Private Function SetEndLengthOffset(Name As String, AutoOffset As Boolean, Length1 As Double, Length2 As Double, RZ As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetEndLengthOffset
        Return ObjInner.SetEndLengthOffset(Name, AutoOffset, Length1, Length2, RZ, ItemType)
    End Function

    ''' <summary>
    ''' Remove is forwarded as received, and the same signature both adds and removes a group
    ''' assignment.
    ''' </summary>
    Private Function SetGroupAssign(Name As String, GroupName As String, Optional Remove As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetGroupAssign
        Return ObjInner.SetGroupAssign(Name, GroupName, Remove, ItemType)
    End Function

    ''' <summary>
    ''' GUID is forwarded exactly as received.
    ''' </summary>
    Private Function SetGUID(Name As String, Optional GUID As String = "") As Integer Implements cFrameObj.SetGUID
        Return ObjInner.SetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' The offset arrays are ByRef even though they are inputs, so the caller's array references go
    ''' straight to the inner call.
    ''' </summary>
    Private Function SetInsertionPoint(Name As String, CardinalPoint As Integer, Mirror2 As Boolean, StiffTransform As Boolean, ByRef Offset1() As Double, ByRef Offset2() As Double, Optional CSys As String = "Local", Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetInsertionPoint
        Return ObjInner.SetInsertionPoint(Name, CardinalPoint, Mirror2, StiffTransform, Offset1, Offset2, CSys, ItemType)
    End Function

    ''' <summary>
    ''' MyDist1 and MyDist2 are forwarded together with RelDist, which decides how the inner call
    ''' reads them. Their order must match the inner signature.
    ''' </summary>
    Private Function SetLateralBracing(Name As String, MyType As Integer, Loc As Integer, MyDist1 As Double, MyDist2 As Double, Optional RelDist As Boolean = True, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetLateralBracing
        Return ObjInner.SetLateralBracing(Name, MyType, Loc, MyDist1, MyDist2, RelDist, ItemType)
    End Function

    ''' <summary>
    ''' Dist1, Dist2, Val1 and Val2 are four consecutive Doubles forwarded by position. CSys,
    ''' RelDist, Replace and ItemType follow them, all optional.
    ''' </summary>
    Private Function SetLoadDistributed(Name As String, LoadPat As String, MyType As Integer, Dir As Integer, Dist1 As Double, Dist2 As Double, Val1 As Double, Val2 As Double, Optional CSys As String = "Global", Optional RelDist As Boolean = True, Optional Replace As Boolean = True, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetLoadDistributed
        Return ObjInner.SetLoadDistributed(Name, LoadPat, MyType, Dir, Dist1, Dist2, Val1, Val2, CSys, RelDist, Replace, ItemType)
    End Function

    ''' <summary>
    ''' This is the point-load form of SetLoadDistributed, with a single Dist and Val. Its optional
    ''' tail keeps the same order.
    ''' </summary>
    Private Function SetLoadPoint(Name As String, LoadPat As String, MyType As Integer, Dir As Integer, Dist As Double, Val As Double, Optional CSys As String = "Global", Optional RelDist As Boolean = True, Optional Replace As Boolean = True, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetLoadPoint
        Return ObjInner.SetLoadPoint(Name, LoadPat, MyType, Dir, Dist, Val, CSys, RelDist, Replace, ItemType)
    End Function

    ''' <summary>
    ''' PatternName and Replace come before ItemType, matching the order of GetLoadTemperature's
    ''' outputs where they overlap.
    ''' </summary>
    Private Function SetLoadTemperature(Name As String, LoadPat As String, MyType As Integer, Val As Double, Optional PatternName As String = "", Optional Replace As Boolean = True, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetLoadTemperature
        Return ObjInner.SetLoadTemperature(Name, LoadPat, MyType, Val, PatternName, Replace, ItemType)
    End Function

    Private Function SetLocalAxes(Name As String, Ang As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetLocalAxes
        Return ObjInner.SetLocalAxes(Name, Ang, ItemType)
    End Function

    Private Function SetMass(Name As String, MassOverL As Double, Optional Replace As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetMass
        Return ObjInner.SetMass(Name, MassOverL, Replace, ItemType)
    End Function

    Private Function SetMaterialOverwrite(Name As String, PropName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetMaterialOverwrite
        Return ObjInner.SetMaterialOverwrite(Name, PropName, ItemType)
    End Function

    ''' <summary>
    ''' Value is ByRef although this member sets data, so the caller's array is handed to the inner
    ''' call by reference.
    ''' </summary>
    Private Function SetModifiers(Name As String, ByRef Value() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetModifiers
        Return ObjInner.SetModifiers(Name, Value, ItemType)
    End Function

    ''' <summary>
    ''' This mirrors GetOutputStations. The two Boolean flags are optional here and are forwarded
    ''' before ItemType.
    ''' </summary>
    Private Function SetOutputStations(Name As String, MyType As Integer, MaxSegSize As Double, MinSections As Integer, Optional NoOutPutAndDesignAtElementEnds As Boolean = False, Optional NoOutPutAndDesignAtPointLoads As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetOutputStations
        Return ObjInner.SetOutputStations(Name, MyType, MaxSegSize, MinSections, NoOutPutAndDesignAtElementEnds, NoOutPutAndDesignAtPointLoads, ItemType)
    End Function

    ''' <summary>
    ''' The release arrays are passed ByRef, in the same II, JJ, StartValue, EndValue order that
    ''' GetReleases returns.
    ''' </summary>
    Private Function SetReleases(Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetReleases
        Return ObjInner.SetReleases(Name, II, JJ, StartValue, EndValue, ItemType)
    End Function

    ''' <summary>
    ''' The optional parameters run ItemType, then SVarRelStartLoc, then SVarTotalLength. A call
    ''' that omits ItemType must name the later arguments.
    ''' </summary>
    Private Function SetSection(Name As String, PropName As String, Optional ItemType As eItemType = eItemType.Objects, Optional SVarRelStartLoc As Double = 0, Optional SVarTotalLength As Double = 0) As Integer Implements cFrameObj.SetSection
        Return ObjInner.SetSection(Name, PropName, ItemType, SVarRelStartLoc, SVarTotalLength)
    End Function

    Private Function SetSelected(Name As String, Selected As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetSelected
        Return ObjInner.SetSelected(Name, Selected, ItemType)
    End Function

    ''' <summary>
    ''' Each limit value follows its own Exists flag, so the Boolean, Double, Boolean, Double order
    ''' must be preserved.
    ''' </summary>
    Private Function SetTCLimits(Name As String, LimitCompressionExists As Boolean, LimitCompression As Double, LimitTensionExists As Boolean, LimitTension As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetTCLimits
        Return ObjInner.SetTCLimits(Name, LimitCompressionExists, LimitCompression, LimitTensionExists, LimitTension, ItemType)
    End Function

    ''' <summary>
    ''' NumberGroups and Groups come back ByRef, as a count and a list.
    ''' </summary>
    Private Function GetGroupAssign(Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer Implements cFrameObj.GetGroupAssign
        Return ObjInner.GetGroupAssign(Name, NumberGroups, Groups)
    End Function

    ''' <summary>
    ''' SpliceOption and Height come back ByRef. SetColumnSpliceOverwrite takes the same pair plus
    ''' ItemType.
    ''' </summary>
    Private Function GetColumnSpliceOverwrite(Name As String, ByRef SpliceOption As Integer, ByRef Height As Double) As Integer Implements cFrameObj.GetColumnSpliceOverwrite
        Return ObjInner.GetColumnSpliceOverwrite(Name, SpliceOption, Height)
    End Function

    ''' <summary>
    ''' This is the same as GetNameList but filtered by StoryName, which is forwarded first.
    ''' </summary>
    Private Function GetNameListOnStory(StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cFrameObj.GetNameListOnStory
        Return ObjInner.GetNameListOnStory(StoryName, NumberNames, MyName)
    End Function

    ''' <summary>
    ''' Three parallel ByRef String arrays follow the count, in MyName, MyLabel, MyStory order.
    ''' </summary>
    Private Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer Implements cFrameObj.GetLabelNameList
        Return ObjInner.GetLabelNameList(NumberNames, MyName, MyLabel, MyStory)
    End Function

    ''' <summary>
    ''' GetLabelFromName and GetNameFromLabel map in opposite directions between a name and a
    ''' label-and-story pair.
    ''' </summary>
    Private Function GetLabelFromName(Name As String, ByRef Label As String, ByRef Story As String) As Integer Implements cFrameObj.GetLabelFromName
        Return ObjInner.GetLabelFromName(Name, Label, Story)
    End Function

    Private Function GetNameFromLabel(Label As String, Story As String, ByRef Name As String) As Integer Implements cFrameObj.GetNameFromLabel
        Return ObjInner.GetNameFromLabel(Label, Story, Name)
    End Function

    ''' <summary>
    ''' Each support comes back as a name paired with its eObjType, in the order name1, type1,
    ''' name2, type2.
    ''' </summary>
    Private Function GetSupports(Name As String, ByRef SupportName1 As String, ByRef SupportType1 As eObjType, ByRef SupportName2 As String, ByRef SupportType2 As eObjType) As Integer Implements cFrameObj.GetSupports
        Return ObjInner.GetSupports(Name, SupportName1, SupportType1, SupportName2, SupportType2)
    End Function

    ''' <summary>
    ''' Nineteen ByRef arrays follow NumberNames. The offsets are interleaved as Offset1X, Offset2X,
    ''' Offset1Y, Offset2Y, Offset1Z, Offset2Z rather than grouped by end, and that order is
    ''' forwarded exactly. Because most of these are Double(), any reordering compiles and silently
    ''' swaps coordinates.
    ''' </summary>
    Private Function GetAllFrames(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropName() As String, ByRef StoryName() As String, ByRef PointName1() As String, ByRef PointName2() As String, ByRef Point1X() As Double, ByRef Point1Y() As Double, ByRef Point1Z() As Double, ByRef Point2X() As Double, ByRef Point2Y() As Double, ByRef Point2Z() As Double, ByRef Angle() As Double, ByRef Offset1X() As Double, ByRef Offset2X() As Double, ByRef Offset1Y() As Double, ByRef Offset2Y() As Double, ByRef Offset1Z() As Double, ByRef Offset2Z() As Double, ByRef CardinalPoint() As Integer, Optional csys As String = "Global") As Integer Implements cFrameObj.GetAllFrames
        Return ObjInner.GetAllFrames(NumberNames, MyName, PropName, StoryName, PointName1, PointName2, Point1X, Point1Y, Point1Z, Point2X, Point2Y, Point2Z, Angle, Offset1X, Offset2X, Offset1Y, Offset2Y, Offset1Z, Offset2Z, CardinalPoint, csys)
    End Function

    Private Function GetDesignOrientation(Name As String, ByRef DesignOrientation As eFrameDesignOrientation) As Integer Implements cFrameObj.GetDesignOrientation
        Return ObjInner.GetDesignOrientation(Name, DesignOrientation)
    End Function

    ''' <summary>
    ''' GetPier and SetPier form a get/set pair for one frame's pier name. The setter also takes
    ''' ItemType.
    ''' </summary>
    Private Function GetPier(Name As String, ByRef PierName As String) As Integer Implements cFrameObj.GetPier
        Return ObjInner.GetPier(Name, PierName)
    End Function

    Private Function SetPier(Name As String, PierName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetPier
        Return ObjInner.SetPier(Name, PierName, ItemType)
    End Function

    ''' <summary>
    ''' GetSpandrel returns one ByRef String. SetSpandrel is its setter, with ItemType.
    ''' </summary>
    Private Function GetSpandrel(Name As String, ByRef SpandrelName As String) As Integer Implements cFrameObj.GetSpandrel
        Return ObjInner.GetSpandrel(Name, SpandrelName)
    End Function

    Private Function SetColumnSpliceOverwrite(Name As String, SpliceOption As Integer, Height As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetColumnSpliceOverwrite
        Return ObjInner.SetColumnSpliceOverwrite(Name, SpliceOption, Height, ItemType)
    End Function

    Private Function SetSpandrel(Name As String, SpandrelName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetSpandrel
        Return ObjInner.SetSpandrel(Name, SpandrelName, ItemType)
    End Function

    ''' <summary>
    ''' GetSpringAssignment and SetSpringAssignment form a get/set pair keyed by frame name.
    ''' </summary>
    Private Function GetSpringAssignment(Name As String, ByRef SpringProp As String) As Integer Implements cFrameObj.GetSpringAssignment
        Return ObjInner.GetSpringAssignment(Name, SpringProp)
    End Function

    Private Function SetSpringAssignment(Name As String, SpringProp As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cFrameObj.SetSpringAssignment
        Return ObjInner.SetSpringAssignment(Name, SpringProp, ItemType)
    End Function

    ''' <summary>
    ''' NumPnts is returned with three ByRef coordinate arrays, gx, gy and gz, in that order. This
    ''' class has no matching setter.
    ''' </summary>
    Private Function GetCurved_2(Name As String, ByRef CurveType As Integer, ByRef Tension As Double, ByRef NumPnts As Integer, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double) As Integer Implements cFrameObj.GetCurved_2
        Return ObjInner.GetCurved_2(Name, CurveType, Tension, NumPnts, gx, gy, gz)
    End Function
End Class
