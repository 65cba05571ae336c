''' <summary>
''' Wraps a set of structural-model interfaces (grid systems, diaphragms, labels, stories, combos,
''' constraints, generalized displacements, groups, towers, functions) around inner objects. Each
''' wrapper class inherits cWrapper(Of T) and implements the same T, and each of its Function
''' members passes its arguments in declared order to the same-named member of objInner and returns
''' that Integer unchanged. ByRef parameters are passed on ByRef, so values the inner call writes
''' land directly in the original caller's variables. Every class has one constructor taking an
''' inner object and one taking a channel name, and both hand the value to the base. wFunction is
''' the only class holding state of its own: its constructors build wFunctionRS and wFunctionTH
''' wrappers, which its FuncRS and FuncTH properties then return.
''' </summary>
Friend Class wGenRefLine
    Inherits cWrapper(Of cGenRefLine)
    Implements cGenRefLine
    ''' <summary>
    ''' Hands the untyped inner object straight to the cWrapper base; this constructor does no
    ''' conversion or check of its own, so a wrong object type is not caught here.
    ''' </summary>
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' The channel-name form is the other way to build any wrapper in this file; the name reaches
    ''' the base unchanged and nothing else is set up, unlike in wFunction, which also builds its
    ''' sub-wrappers from the same name.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Read methods on this wrapper fill caller-supplied ByRef scalars and arrays through the inner
''' call, while write methods take their values ByVal; all members are Private, so code reaches them
''' only through a cGridSys reference.
''' </summary>
Friend Class wGridSys
    Inherits cWrapper(Of cGridSys)
    Implements cGridSys
    ''' <summary>
    ''' The inner Integer status comes back as is; this layer neither raises an error nor retries,
    ''' so callers must inspect the return value themselves.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cGridSys.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    ''' <summary>
    ''' Count has no out-parameters, so its Integer return is the whole result, unlike the
    ''' ByRef-based Get methods around it.
    ''' </summary>
    Private Function Count() As Integer Implements cGridSys.Count
        Return objInner.Count()
    End Function
    Private Function Delete(Name As String) As Integer Implements cGridSys.Delete
        Return objInner.Delete(Name)
    End Function
    ''' <summary>
    ''' x, y and RZ come back only through the three ByRef Doubles; because they are forwarded
    ''' ByRef, the inner call writes the caller's own variables rather than copies.
    ''' </summary>
    Private Function GetGridSys(Name As String, ByRef x As Double, ByRef y As Double, ByRef RZ As Double) As Integer Implements cGridSys.GetGridSys
        Return objInner.GetGridSys(Name, x, y, RZ)
    End Function
    ''' <summary>
    ''' Both the count and the array are ByRef, so the inner call may reassign the caller's array
    ''' variable outright; an array passed in can be replaced rather than filled in place.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cGridSys.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    ''' <summary>
    ''' Value is one flat Double array; its length and layout are decided entirely by the inner
    ''' implementation, since nothing here sizes or reshapes it.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double) As Integer Implements cGridSys.GetTransformationMatrix
        Return objInner.GetTransformationMatrix(Name, Value)
    End Function
    ''' <summary>
    ''' Takes Name, x, y and RZ in the same order that GetGridSys returns them, so values read by
    ''' one can be handed straight back to the other.
    ''' </summary>
    Private Function SetGridSys(Name As String, x As Double, y As Double, RZ As Double) As Integer Implements cGridSys.SetGridSys
        Return objInner.SetGridSys(Name, x, y, RZ)
    End Function
    ''' <summary>
    ''' Extends GetGridSys with the grid type and per-line X and Y data. Forwarding is purely
    ''' positional and many neighbouring parameters share a type (Double, String, Boolean arrays),
    ''' so a reordering in either signature would swap values without a compile error.
    ''' </summary>
    Private Function GetGridSys_2(Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef GridSysType As String, ByRef NumXLines As Integer, ByRef NumYLines As Integer, ByRef GridLineIDX() As String, ByRef GridLineIDY() As String, ByRef OrdinateX() As Double, ByRef OrdinateY() As Double, ByRef VisibleX() As Boolean, ByRef VisibleY() As Boolean, ByRef BubbleLocX() As String, ByRef BubbleLocY() As String) As Integer Implements cGridSys.GetGridSys_2
        Return objInner.GetGridSys_2(Name, Xo, Yo, RZ, GridSysType, NumXLines, NumYLines, GridLineIDX, GridLineIDY, OrdinateX, OrdinateY, VisibleX, VisibleY, BubbleLocX, BubbleLocY)
    End Function
    Private Function GetGridSysType(Name As String, ByRef GridSysType As String) As Integer Implements cGridSys.GetGridSysType
        Return objInner.GetGridSysType(Name, GridSysType)
    End Function
    ''' <summary>
    ''' Returns names and types as two arrays from one call, where GetNameList plus a GetGridSysType
    ''' call per name would take several round trips.
    ''' </summary>
    Private Function GetNameTypeList(ByRef NumberNames As Integer, ByRef GridSysName() As String, ByRef GridSysType() As String) As Integer Implements cGridSys.GetNameTypeList
        Return objInner.GetNameTypeList(NumberNames, GridSysName, GridSysType)
    End Function
    ''' <summary>
    ''' All 27 parameters are forwarded positionally: Name, then Xo, Yo, RZ, the story-range trio,
    ''' BubbleSize and GridColor, then three groups (X lines, Y lines, general lines), each led by
    ''' its own count. General lines carry two coordinate pairs (GenOrdX1/Y1, GenOrdX2/Y2) instead
    ''' of one ordinate. When editing, keep the call list in exactly the parameter order.
    ''' </summary>
    Private Function GetGridSysCartesian(Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef StoryRangeIsDefault As Boolean, ByRef TopStory As String, ByRef BottomStory As String, ByRef BubbleSize As Double, ByRef GridColor As Integer, ByRef NumXLines As Integer, ByRef GridLineIDX() As String, ByRef OrdinateX() As Double, ByRef VisibleX() As Boolean, ByRef BubbleLocX() As String, ByRef NumYLines As Integer, ByRef GridLineIDY() As String, ByRef OrdinateY() As Double, ByRef VisibleY() As Boolean, ByRef BubbleLocY() As String, ByRef NumGenLines As Integer, ByRef GridLineIDGen() As String, ByRef GenOrdX1() As Double, ByRef GenOrdY1() As Double, ByRef GenOrdX2() As Double, ByRef GenOrdY2() As Double, ByRef VisibleGen() As Boolean, ByRef BubbleLocGen() As String) As Integer Implements cGridSys.GetGridSysCartesian
        Return objInner.GetGridSysCartesian(Name, Xo, Yo, RZ, StoryRangeIsDefault, TopStory, BottomStory, BubbleSize, GridColor, NumXLines, GridLineIDX, OrdinateX, VisibleX, BubbleLocX, NumYLines, GridLineIDY, OrdinateY, VisibleY, BubbleLocY, NumGenLines, GridLineIDGen, GenOrdX1, GenOrdY1, GenOrdX2, GenOrdY2, VisibleGen, BubbleLocGen)
    End Function
    ''' <summary>
    ''' Shares the first nine parameters with GetGridSysCartesian, then has R and T line groups in
    ''' place of X and Y and no general-line group, for 19 parameters in all.
    ''' </summary>
    Private Function GetGridSysCylindrical(Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef StoryRangeIsDefault As Boolean, ByRef TopStory As String, ByRef BottomStory As String, ByRef BubbleSize As Double, ByRef GridColor As Integer, ByRef NumRLines As Integer, ByRef GridLineIDR() As String, ByRef OrdinateR() As Double, ByRef VisibleR() As Boolean, ByRef BubbleLocR() As String, ByRef NumTLines As Integer, ByRef GridLineIDT() As String, ByRef OrdinateT() As Double, ByRef VisibleT() As Boolean, ByRef BubbleLocT() As String) As Integer Implements cGridSys.GetGridSysCylindrical
        Return objInner.GetGridSysCylindrical(Name, Xo, Yo, RZ, StoryRangeIsDefault, TopStory, BottomStory, BubbleSize, GridColor, NumRLines, GridLineIDR, OrdinateR, VisibleR, BubbleLocR, NumTLines, GridLineIDT, OrdinateT, VisibleT, BubbleLocT)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' The diaphragm definition exposed here carries a single Boolean, SemiRigid, read by GetDiaphragm
''' and written by SetDiaphragm.
''' </summary>
Friend Class wDiaphragm
    Inherits cWrapper(Of cDiaphragm)
    Implements cDiaphragm
    ''' <summary>
    ''' Old and new names are both String, so swapping them at a call site still compiles; the order
    ''' given is passed on unchanged.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cDiaphragm.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    Private Function Delete(Name As String) As Integer Implements cDiaphragm.Delete
        Return objInner.Delete(Name)
    End Function
    ''' <summary>
    ''' SemiRigid is the only data output; the Integer return is the inner status, not the flag.
    ''' </summary>
    Private Function GetDiaphragm(Name As String, ByRef SemiRigid As Boolean) As Integer Implements cDiaphragm.GetDiaphragm
        Return objInner.GetDiaphragm(Name, SemiRigid)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cDiaphragm.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    Private Function SetDiaphragm(Name As String, SemiRigid As Boolean) As Integer Implements cDiaphragm.SetDiaphragm
        Return objInner.SetDiaphragm(Name, SemiRigid)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Declares nothing beyond its constructors, as do wGenRefLine and wPattern. Because a class that
''' implements an interface must implement all of its members, any member later added to cNamedSet
''' needs a forwarding member here before this compiles.
''' </summary>
Friend Class wNamedSet
    Inherits cWrapper(Of cNamedSet)
    Implements cNamedSet
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Each spandrel label carries one IsMultiStory flag, set by SetSpandrel and read back by
''' GetSpandrel or, for all labels at once, by GetNameList.
''' </summary>
Friend Class wSpandrelLabel
    Inherits cWrapper(Of cSpandrelLabel)
    Implements cSpandrelLabel
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cSpandrelLabel.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    Private Function Delete(Name As String) As Integer Implements cSpandrelLabel.Delete
        Return objInner.Delete(Name)
    End Function
    Private Function GetSpandrel(Name As String, ByRef IsMultiStory As Boolean) As Integer Implements cSpandrelLabel.GetSpandrel
        Return objInner.GetSpandrel(Name, IsMultiStory)
    End Function
    ''' <summary>
    ''' Unlike the other GetNameList forms in this file, this one has a third ByRef array,
    ''' IsMultiStory, returned alongside MyName, so code written against the two-argument form
    ''' elsewhere cannot be reused here.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef IsMultiStory() As Boolean) As Integer Implements cSpandrelLabel.GetNameList
        Return objInner.GetNameList(NumberNames, MyName, IsMultiStory)
    End Function
    ''' <summary>
    ''' Seventeen parameters are forwarded positionally: Name, NumberStories, StoryName, then one
    ''' array per property, with left-side depth, thickness and centroid values always listed before
    ''' the right-side ones. Adjacent Double arrays make order mistakes compile silently.
    ''' </summary>
    Private Function GetSectionProperties(Name As String, ByRef NumberStories As Integer, ByRef StoryName() As String, ByRef NumAreaObj() As Integer, ByRef NumLineObj() As Integer, ByRef Length() As Double, ByRef DepthLeft() As Double, ByRef ThickLeft() As Double, ByRef DepthRight() As Double, ByRef ThickRight() As Double, ByRef MatProp() As String, ByRef CGLeftX() As Double, ByRef CGLeftY() As Double, ByRef CGLeftZ() As Double, ByRef CGRightX() As Double, ByRef CGRightY() As Double, ByRef CGRightZ() As Double) As Integer Implements cSpandrelLabel.GetSectionProperties
        Return objInner.GetSectionProperties(Name, NumberStories, StoryName, NumAreaObj, NumLineObj, Length, DepthLeft, ThickLeft, DepthRight, ThickRight, MatProp, CGLeftX, CGLeftY, CGLeftZ, CGRightX, CGRightY, CGRightZ)
    End Function
    Private Function SetSpandrel(Name As String, IsMultiStory As Boolean) As Integer Implements cSpandrelLabel.SetSpandrel
        Return objInner.SetSpandrel(Name, IsMultiStory)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Pier labels carry no flag, so GetPier and SetPier take only the name and their Integer status is
''' the whole result.
''' </summary>
Friend Class wPierLabel
    Inherits cWrapper(Of cPierLabel)
    Implements cPierLabel
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cPierLabel.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    Private Function Delete(Name As String) As Integer Implements cPierLabel.Delete
        Return objInner.Delete(Name)
    End Function
    Private Function GetPier(Name As String) As Integer Implements cPierLabel.GetPier
        Return objInner.GetPier(Name)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cPierLabel.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    ''' <summary>
    ''' Mirrors the spandrel GetSectionProperties but uses bottom and top instead of left and right
    ''' and adds AxisAngle after StoryName. Both have 17 parameters, so code copied between them
    ''' lines up by count while the meanings differ.
    ''' </summary>
    Private Function GetSectionProperties(Name As String, ByRef NumberStories As Integer, ByRef StoryName() As String, ByRef AxisAngle() As Double, ByRef NumAreaObjs() As Integer, ByRef NumLineObjs() As Integer, ByRef WidthBot() As Double, ByRef ThicknessBot() As Double, ByRef WidthTop() As Double, ByRef ThicknessTop() As Double, ByRef MatProp() As String, ByRef CGBotX() As Double, ByRef CGBotY() As Double, ByRef CGBotZ() As Double, ByRef CGTopX() As Double, ByRef CGTopY() As Double, ByRef CGTopZ() As Double) As Integer Implements cPierLabel.GetSectionProperties
        Return objInner.GetSectionProperties(Name, NumberStories, StoryName, AxisAngle, NumAreaObjs, NumLineObjs, WidthBot, ThicknessBot, WidthTop, ThicknessTop, MatProp, CGBotX, CGBotY, CGBotZ, CGTopX, CGTopY, CGTopZ)
    End Function
    Private Function SetPier(Name As String) As Integer Implements cPierLabel.SetPier
        Return objInner.SetPier(Name)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
''' <summary>
''' Single-story getters and setters sit beside bulk forms (GetStories, SetStories and their _2
''' variants) that move every story's data in one call.
''' </summary>
Friend Class wStory
    Inherits cWrapper(Of cStory)
    Implements cStory
    Private Function GetElevation(Name As String, ByRef Elevation As Double) As Integer Implements cStory.GetElevation
        Return objInner.GetElevation(Name, Elevation)
    End Function
    Private Function GetGUID(Name As String, ByRef GUID As String) As Integer Implements cStory.GetGUID
        Return objInner.GetGUID(Name, GUID)
    End Function
    Private Function GetHeight(Name As String, ByRef Height As Double) As Integer Implements cStory.GetHeight
        Return objInner.GetHeight(Name, Height)
    End Function
    Private Function GetMasterStory(Name As String, ByRef IsMasterStory As Boolean) As Integer Implements cStory.GetMasterStory
        Return objInner.GetMasterStory(Name, IsMasterStory)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cStory.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    ''' <summary>
    ''' Returns IsMasterStory and SimilarToStory together, where GetMasterStory gives only the
    ''' first; SetSimilarTo and SetMasterStory write them separately.
    ''' </summary>
    Private Function GetSimilarTo(Name As String, ByRef IsMasterStory As Boolean, ByRef SimilarToStory As String) As Integer Implements cStory.GetSimilarTo
        Return objInner.GetSimilarTo(Name, IsMasterStory, SimilarToStory)
    End Function
    Private Function GetSplice(Name As String, ByRef SpliceAbove As Boolean, ByRef SpliceHeight As Double) As Integer Implements cStory.GetSplice
        Return objInner.GetSplice(Name, SpliceAbove, SpliceHeight)
    End Function
    ''' <summary>
    ''' Returns seven ByRef arrays plus the count. SetStories takes the same arrays in the same
    ''' order but no count, so the inner call has only the arrays themselves to go by for how many
    ''' stories there are.
    ''' </summary>
    Private Function GetStories(ByRef NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryElevations() As Double, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double) As Integer Implements cStory.GetStories
        Return objInner.GetStories(NumberStories, StoryNames, StoryElevations, StoryHeights, IsMasterStory, SimilarToStory, SpliceAbove, SpliceHeight)
    End Function
    ''' <summary>
    ''' Because this member is Private and reachable only through cStory, an omitted GUID is filled
    ''' at the call site from cStory's declaration, not from the default written here.
    ''' </summary>
    Private Function SetGUID(Name As String, Optional GUID As String = "") As Integer Implements cStory.SetGUID
        Return objInner.SetGUID(Name, GUID)
    End Function
    Private Function SetElevation(Name As String, Elevation As Double) As Integer Implements cStory.SetElevation
        Return objInner.SetElevation(Name, Elevation)
    End Function
    Private Function SetHeight(Name As String, Height As Double) As Integer Implements cStory.SetHeight
        Return objInner.SetHeight(Name, Height)
    End Function
    Private Function SetMasterStory(Name As String, IsMasterStory As Boolean) As Integer Implements cStory.SetMasterStory
        Return objInner.SetMasterStory(Name, IsMasterStory)
    End Function
    Private Function SetSimilarTo(Name As String, SimilarToStory As String) As Integer Implements cStory.SetSimilarTo
        Return objInner.SetSimilarTo(Name, SimilarToStory)
    End Function
    Private Function SetSplice(Name As String, SpliceAbove As Boolean, SpliceHeight As Double) As Integer Implements cStory.SetSplice
        Return objInner.SetSplice(Name, SpliceAbove, SpliceHeight)
    End Function
    ''' <summary>
    ''' The arrays are passed ByVal, which copies only the array references. The inner call can
    ''' still change elements the caller sees, but it cannot replace the caller's arrays.
    ''' </summary>
    Private Function SetStories(StoryNames() As String, StoryElevations() As Double, StoryHeights() As Double, IsMasterStory() As Boolean, SimilarToStory() As String, SpliceAbove() As Boolean, SpliceHeight() As Double) As Integer Implements cStory.SetStories
        Return objInner.SetStories(StoryNames, StoryElevations, StoryHeights, IsMasterStory, SimilarToStory, SpliceAbove, SpliceHeight)
    End Function
    ''' <summary>
    ''' Adds BaseElevation ahead of the count and a color array at the end, compared with
    ''' GetStories.
    ''' </summary>
    Private Function GetStories_2(ByRef BaseElevation As Double, ByRef NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryElevations() As Double, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double, ByRef color() As Integer) As Integer Implements cStory.GetStories_2
        Return objInner.GetStories_2(BaseElevation, NumberStories, StoryNames, StoryElevations, StoryHeights, IsMasterStory, SimilarToStory, SpliceAbove, SpliceHeight, color)
    End Function
    ''' <summary>
    ''' Unlike SetStories, this form takes BaseElevation and NumberStories but no StoryElevations
    ''' array, so only heights are passed per story. Its arrays are ByRef, so the inner call could
    ''' reassign the caller's array variables.
    ''' </summary>
    Private Function SetStories_2(BaseElevation As Double, NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double, ByRef color() As Integer) As Integer Implements cStory.SetStories_2
        Return objInner.SetStories_2(BaseElevation, NumberStories, StoryNames, StoryHeights, IsMasterStory, SimilarToStory, SpliceAbove, SpliceHeight, color)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wCombo
    Inherits cWrapper(Of cCombo)
    Implements cCombo
    ''' <summary>
    ''' ComboType is a plain Integer, so any value compiles here; what each value means is left to
    ''' the inner side.
    ''' </summary>
    Private Function Add(Name As String, ComboType As Integer) As Integer Implements cCombo.Add
        Return objInner.Add(Name, ComboType)
    End Function
    ''' <summary>
    ''' Four independent flags, one per design kind, are passed through together in a single call.
    ''' </summary>
    Private Function AddDesignDefaultCombos(DesignSteel As Boolean, DesignConcrete As Boolean, DesignAluminum As Boolean, DesignColdFormed As Boolean) As Integer Implements cCombo.AddDesignDefaultCombos
        Return objInner.AddDesignDefaultCombos(DesignSteel, DesignConcrete, DesignAluminum, DesignColdFormed)
    End Function
    Private Function Delete(Name As String) As Integer Implements cCombo.Delete
        Return objInner.Delete(Name)
    End Function
    Private Function DeleteCase(Name As String, CNameType As eCNameType, CName As String) As Integer Implements cCombo.DeleteCase
        Return objInner.DeleteCase(Name, CNameType, CName)
    End Function
    ''' <summary>
    ''' Items are addressed by the pair CNameType plus CName, matching DeleteCase and SetCaseList,
    ''' with SF as a third parallel array. GetCaseList_1 inserts ModeNumber between CName and SF, so
    ''' positional code ported between the two must shift SF.
    ''' </summary>
    Private Function GetCaseList(Name As String, ByRef NumberItems As Integer, ByRef CNameType() As eCNameType, ByRef CName() As String, ByRef SF() As Double) As Integer Implements cCombo.GetCaseList
        Return objInner.GetCaseList(Name, NumberItems, CNameType, CName, SF)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cCombo.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    Private Function GetTypeOAPI(name As String, ByRef ComboType As Integer) As Integer Implements cCombo.GetTypeOAPI
        Return objInner.GetTypeOAPI(name, ComboType)
    End Function
    ''' <summary>
    ''' Adds one item per call (one CName and SF), unlike GetCaseList, which returns all items at
    ''' once. CNameType is ByRef, matching the interface signature.
    ''' </summary>
    Private Function SetCaseList(Name As String, ByRef CNameType As eCNameType, CName As String, SF As Double) As Integer Implements cCombo.SetCaseList
        Return objInner.SetCaseList(Name, CNameType, CName, SF)
    End Function
    Private Function GetCaseList_1(Name As String, ByRef NumberItems As Integer, ByRef CNameType() As eCNameType, ByRef CName() As String, ByRef ModeNumber() As Integer, ByRef SF() As Double) As Integer Implements cCombo.GetCaseList_1
        Return objInner.GetCaseList_1(Name, NumberItems, CNameType, CName, ModeNumber, SF)
    End Function
    Private Function SetCaseList_1(Name As String, ByRef CNameType As eCNameType, CName As String, ModeNumber As Integer, SF As Double) As Integer Implements cCombo.SetCaseList_1
        Return objInner.SetCaseList_1(Name, CNameType, CName, ModeNumber, SF)
    End Function
    ''' <summary>
    ''' Has the same shape as GetTypeOAPI (Name in, ComboType out); this wrapper forwards each to
    ''' its own inner member and does not relate the two.
    ''' </summary>
    Private Function GetTypeCombo(Name As String, ByRef ComboType As Integer) As Integer Implements cCombo.GetTypeCombo
        Return objInner.GetTypeCombo(Name, ComboType)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wConstraint
    Inherits cWrapper(Of cConstraint)
    Implements cConstraint
    Private Function Delete(Name As String) As Integer Implements cConstraint.Delete
        Return objInner.Delete(Name)
    End Function
    ''' <summary>
    ''' Axis comes back as eConstraintAxis and CSys as a name; both are ByRef outputs.
    ''' </summary>
    Private Function GetDiaphragm(Name As String, ByRef Axis As eConstraintAxis, ByRef CSys As String) As Integer Implements cConstraint.GetDiaphragm
        Return objInner.GetDiaphragm(Name, Axis, CSys)
    End Function
    ''' <summary>
    ''' This body substitutes nothing: Axis and CSys reach the inner call exactly as the call site
    ''' supplied them, including any defaults filled in from the cConstraint declaration.
    ''' </summary>
    Private Function SetDiaphragm(Name As String, Optional Axis As eConstraintAxis = eConstraintAxis.AutoAxis, Optional CSys As String = "Global") As Integer Implements cConstraint.SetDiaphragm
        Return objInner.SetDiaphragm(Name, Axis, CSys)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cConstraint.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wGenDispl
    Inherits cWrapper(Of cGenDispl)
    Implements cGenDispl
    Private Function Add(Name As String, MyType As Integer) As Integer Implements cGenDispl.Add
        Return objInner.Add(Name, MyType)
    End Function
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cGenDispl.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    Private Function Count() As Integer Implements cGenDispl.Count
        Return objInner.Count()
    End Function
    ''' <summary>
    ''' Inside this method the name Count refers to the ByRef Integer parameter, not to the Count
    ''' function of the same class, because the parameter shadows it.
    ''' </summary>
    Private Function CountPoint(Name As String, ByRef Count As Integer) As Integer Implements cGenDispl.CountPoint
        Return objInner.CountPoint(Name, Count)
    End Function
    Private Function Delete(Name As String) As Integer Implements cGenDispl.Delete
        Return objInner.Delete(Name)
    End Function
    Private Function DeletePoint(Name As String, PointName As String) As Integer Implements cGenDispl.DeletePoint
        Return objInner.DeletePoint(Name, PointName)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cGenDispl.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    ''' <summary>
    ''' Returns six component arrays, U1 to U3 and R1 to R3, across all points, next to PointName.
    ''' SetPoint instead takes one point at a time with a single SF array, whose element order is
    ''' set by the inner side.
    ''' </summary>
    Private Function GetPoint(Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef U1() As Double, ByRef U2() As Double, ByRef U3() As Double, ByRef R1() As Double, ByRef R2() As Double, ByRef R3() As Double) As Integer Implements cGenDispl.GetPoint
        Return objInner.GetPoint(Name, NumberItems, PointName, U1, U2, U3, R1, R2, R3)
    End Function
    Private Function GetTypeOAPI(name As String, ByRef MyType As Integer) As Integer Implements cGenDispl.GetTypeOAPI
        Return objInner.GetTypeOAPI(name, MyType)
    End Function
    Private Function SetPoint(Name As String, PointName As String, ByRef SF() As Double) As Integer Implements cGenDispl.SetPoint
        Return objInner.SetPoint(Name, PointName, SF)
    End Function
    ''' <summary>
    ''' SetType and SetTypeOAPI have identical signatures and are forwarded to separate inner
    ''' members; likewise GetTypeOAPI and GetTypeGenDispl.
    ''' </summary>
    Private Function SetType(Name As String, MyType As Integer) As Integer Implements cGenDispl.SetType
        Return objInner.SetType(Name, MyType)
    End Function
    Private Function SetTypeOAPI(Name As String, MyType As Integer) As Integer Implements cGenDispl.SetTypeOAPI
        Return objInner.SetTypeOAPI(Name, MyType)
    End Function
    Private Function GetTypeGenDispl(Name As String, ByRef MyType As Integer) As Integer Implements cGenDispl.GetTypeGenDispl
        Return objInner.GetTypeGenDispl(Name, MyType)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wGroup
    Inherits cWrapper(Of cGroup)
    Implements cGroup
    Private Function Count() As Integer Implements cGroup.Count
        Return objInner.Count()
    End Function
    Private Function Delete(Name As String) As Integer Implements cGroup.Delete
        Return objInner.Delete(Name)
    End Function
    ''' <summary>
    ''' ObjectType is an Integer array returned alongside ObjectName, one entry per assigned object,
    ''' with NumberItems as the count.
    ''' </summary>
    Private Function GetAssignments(Name As String, ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String) As Integer Implements cGroup.GetAssignments
        Return objInner.GetAssignments(Name, NumberItems, ObjectType, ObjectName)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cGroup.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    ''' <summary>
    ''' Thirteen outputs are forwarded in order: Color, then twelve SpecifiedFor flags.
    ''' </summary>
    Private Function GetGroup(Name As String, ByRef Color As Integer, ByRef SpecifiedForSelection As Boolean, ByRef SpecifiedForSectionCutDefinition As Boolean, ByRef SpecifiedForSteelDesign As Boolean, ByRef SpecifiedForConcreteDesign As Boolean, ByRef SpecifiedForAluminumDesign As Boolean, ByRef SpecifiedForColdFormedDesign As Boolean, ByRef SpecifiedForStaticNLActiveStage As Boolean, ByRef SpecifiedForBridgeResponseOutput As Boolean, ByRef SpecifiedForAutoSeismicOutput As Boolean, ByRef SpecifiedForAutoWindOutput As Boolean, ByRef SpecifiedForMassAndWeight As Boolean) As Integer Implements cGroup.GetGroup
        Return objInner.GetGroup(Name, Color, SpecifiedForSelection, SpecifiedForSectionCutDefinition, SpecifiedForSteelDesign, SpecifiedForConcreteDesign, SpecifiedForAluminumDesign, SpecifiedForColdFormedDesign, SpecifiedForStaticNLActiveStage, SpecifiedForBridgeResponseOutput, SpecifiedForAutoSeismicOutput, SpecifiedForAutoWindOutput, SpecifiedForMassAndWeight)
    End Function
    ''' <summary>
    ''' Not every Boolean default here is True: SpecifiedForAutoSeismicOutput and
    ''' SpecifiedForAutoWindOutput default to False. Callers using cGroup get whatever defaults that
    ''' interface declares, since omitted optionals are filled at the call site.
    ''' </summary>
    Private Function SetGroup(Name As String, Optional Color As Integer = -1, Optional SpecifiedForSelection As Boolean = True, Optional SpecifiedForSectionCutDefinition As Boolean = True, Optional SpecifiedForSteelDesign As Boolean = True, Optional SpecifiedForConcreteDesign As Boolean = True, Optional SpecifiedForAluminumDesign As Boolean = True, Optional SpecifiedForColdFormedDesign As Boolean = True, Optional SpecifiedForStaticNLActiveStage As Boolean = True, Optional SpecifiedForBridgeResponseOutput As Boolean = True, Optional SpecifiedForAutoSeismicOutput As Boolean = False, Optional SpecifiedForAutoWindOutput As Boolean = False, Optional SpecifiedForMassAndWeight As Boolean = True) As Integer Implements cGroup.SetGroup
        Return objInner.SetGroup(Name, Color, SpecifiedForSelection, SpecifiedForSectionCutDefinition, SpecifiedForSteelDesign, SpecifiedForConcreteDesign, SpecifiedForAluminumDesign, SpecifiedForColdFormedDesign, SpecifiedForStaticNLActiveStage, SpecifiedForBridgeResponseOutput, SpecifiedForAutoSeismicOutput, SpecifiedForAutoWindOutput, SpecifiedForMassAndWeight)
    End Function
    ''' <summary>
    ''' Compared with GetGroup, this form drops the ColdFormed and BridgeResponseOutput flags and
    ''' appends SteelJoist, Wall, BasePlate and Connection flags, giving 15 parameters. The
    ''' positions after SpecifiedForAluminumDesign therefore differ between the two.
    ''' </summary>
    Private Function GetGroup_1(Name As String, ByRef color As Integer, ByRef SpecifiedForSelection As Boolean, ByRef SpecifiedForSectionCutDefinition As Boolean, ByRef SpecifiedForSteelDesign As Boolean, ByRef SpecifiedForConcreteDesign As Boolean, ByRef SpecifiedForAluminumDesign As Boolean, ByRef SpecifiedForStaticNLActiveStage As Boolean, ByRef SpecifiedForAutoSeismicOutput As Boolean, ByRef SpecifiedForAutoWindOutput As Boolean, ByRef SpecifiedForMassAndWeight As Boolean, ByRef SpecifiedForSteelJoistDesign As Boolean, ByRef SpecifiedForWallDesign As Boolean, ByRef SpecifiedForBasePlateDesign As Boolean, ByRef SpecifiedForConnectionDesign As Boolean) As Integer Implements cGroup.GetGroup_1
        Return objInner.GetGroup_1(Name, color, SpecifiedForSelection, SpecifiedForSectionCutDefinition, SpecifiedForSteelDesign, SpecifiedForConcreteDesign, SpecifiedForAluminumDesign, SpecifiedForStaticNLActiveStage, SpecifiedForAutoSeismicOutput, SpecifiedForAutoWindOutput, SpecifiedForMassAndWeight, SpecifiedForSteelJoistDesign, SpecifiedForWallDesign, SpecifiedForBasePlateDesign, SpecifiedForConnectionDesign)
    End Function
    ''' <summary>
    ''' Uses the same flag set and order as GetGroup_1; as in SetGroup, AutoSeismic and AutoWind are
    ''' the two flags that default to False.
    ''' </summary>
    Private Function SetGroup_1(Name As String, Optional color As Integer = -1, Optional SpecifiedForSelection As Boolean = True, Optional SpecifiedForSectionCutDefinition As Boolean = True, Optional SpecifiedForSteelDesign As Boolean = True, Optional SpecifiedForConcreteDesign As Boolean = True, Optional SpecifiedForAluminumDesign As Boolean = True, Optional SpecifiedForStaticNLActiveStage As Boolean = True, Optional SpecifiedForAutoSeismicOutput As Boolean = False, Optional SpecifiedForAutoWindOutput As Boolean = False, Optional SpecifiedForMassAndWeight As Boolean = True, Optional SpecifiedForSteelJoistDesign As Boolean = True, Optional SpecifiedForWallDesign As Boolean = True, Optional SpecifiedForBasePlateDesign As Boolean = True, Optional SpecifiedForConnectionDesign As Boolean = True) As Integer Implements cGroup.SetGroup_1
        Return objInner.SetGroup_1(Name, color, SpecifiedForSelection, SpecifiedForSectionCutDefinition, SpecifiedForSteelDesign, SpecifiedForConcreteDesign, SpecifiedForAluminumDesign, SpecifiedForStaticNLActiveStage, SpecifiedForAutoSeismicOutput, SpecifiedForAutoWindOutput, SpecifiedForMassAndWeight, SpecifiedForSteelJoistDesign, SpecifiedForWallDesign, SpecifiedForBasePlateDesign, SpecifiedForConnectionDesign)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wPattern
    Inherits cWrapper(Of cPattern)
    Implements cPattern
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wTower
    Inherits cWrapper(Of cTower)
    Implements cTower
    Private Function AddCopyOfTower(TowerName As String, NewTowerName As String) As Integer Implements cTower.AddCopyOfTower
        Return objInner.AddCopyOfTower(TowerName, NewTowerName)
    End Function
    ''' <summary>
    ''' Adds a tower from a story count and two heights, a typical one and one for the bottom story;
    ''' the values pass through without any range check here.
    ''' </summary>
    Private Function AddNewTower(TowerName As String, NumberStories As Integer, TypicalStoryHeight As Double, BotttomStoryHeight As Double) As Integer Implements cTower.AddNewTower
        Return objInner.AddNewTower(TowerName, NumberStories, TypicalStoryHeight, BotttomStoryHeight)
    End Function
    ''' <summary>
    ''' RetainedTower and Combine are only needed when multiple towers are being turned off; both
    ''' are optional and forwarded as given.
    ''' </summary>
    Private Function AllowMultipleTowers(AllowMultTowers As Boolean, Optional RetainedTower As String = "", Optional Combine As Boolean = True) As Integer Implements cTower.AllowMultipleTowers
        Return objInner.AllowMultipleTowers(AllowMultTowers, RetainedTower, Combine)
    End Function
    ''' <summary>
    ''' AssocWithTower matters only together with Associate; this wrapper forwards all three without
    ''' checking that they are consistent.
    ''' </summary>
    Private Function DeleteTower(TowerName As String, Associate As Boolean, Optional AssocWithTower As String = "") As Integer Implements cTower.DeleteTower
        Return objInner.DeleteTower(TowerName, Associate, AssocWithTower)
    End Function
    ''' <summary>
    ''' The active tower lives on the inner side. This wrapper caches nothing, so each call asks the
    ''' inner object again, and a SetActiveTower call is seen by the next GetActiveTower call.
    ''' </summary>
    Private Function GetActiveTower(ByRef TowerName As String) As Integer Implements cTower.GetActiveTower
        Return objInner.GetActiveTower(TowerName)
    End Function
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cTower.GetNameList
        Return objInner.GetNameList(NumberNames, MyName)
    End Function
    Private Function RenameTower(TowerName As String, NewTowerName As String) As Integer Implements cTower.RenameTower
        Return objInner.RenameTower(TowerName, NewTowerName)
    End Function
    Private Function SetActiveTower(TowerName As String) As Integer Implements cTower.SetActiveTower
        Return objInner.SetActiveTower(TowerName)
    End Function
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
Friend Class wFunction
    Inherits cWrapper(Of cFunction)
    Implements cFunction
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cFunction.ChangeName
        Return objInner.ChangeName(Name, NewName)
    End Function
    Private Function ConvertToUser(Name As String) As Integer Implements cFunction.ConvertToUser
        Return objInner.ConvertToUser(Name)
    End Function
    ''' <summary>
    ''' FuncType defaults to 0 in both Count and GetNameList, so an omitted type yields the same
    ''' filter in each.
    ''' </summary>
    Private Function Count(Optional FuncType As Integer = 0) As Integer Implements cFunction.Count
        Return objInner.Count(FuncType)
    End Function
    Private Function Delete(Name As String) As Integer Implements cFunction.Delete
        Return objInner.Delete(Name)
    End Function
    ''' <summary>
    ''' Set once in each constructor and never reassigned in this class, so FuncRS returns the same
    ''' wrapper instance for the lifetime of this wFunction.
    ''' </summary>
    Private m_FuncRS As wFunctionRS
    ''' <summary>
    ''' Returns the stored wFunctionRS through the cFunctionRS interface type; nothing is forwarded
    ''' to objInner when this property is read.
    ''' </summary>
    Private ReadOnly Property cFunction_FuncRS() As cFunctionRS Implements cFunction.FuncRS
        Get
            Return m_FuncRS
        End Get
    End Property
    Private m_FuncTH As wFunctionTH
    Private ReadOnly Property cFunction_FuncTH() As cFunctionTH Implements cFunction.FuncTH
        Get
            Return m_FuncTH
        End Get
    End Property
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional FuncType As Integer = 0) As Integer Implements cFunction.GetNameList
        Return objInner.GetNameList(NumberNames, MyName, FuncType)
    End Function
    ''' <summary>
    ''' Returns two Integer codes, FuncType and AddType, for one function name.
    ''' </summary>
    Private Function GetTypeOAPI(Name As String, ByRef FuncType As Integer, ByRef AddType As Integer) As Integer Implements cFunction.GetTypeOAPI
        Return objInner.GetTypeOAPI(Name, FuncType, AddType)
    End Function
    ''' <summary>
    ''' MyTime and Value come back as arrays alongside each other, with NumberItems as the count.
    ''' </summary>
    Private Function GetValues(Name As String, ByRef NumberItems As Integer, ByRef MyTime() As Double, ByRef Value() As Double) As Integer Implements cFunction.GetValues
        Return objInner.GetValues(Name, NumberItems, MyTime, Value)
    End Function
    Public Sub New(ByVal objInner As Object)
        ' Inside this constructor, objInner names the Object-typed parameter, not the typed base
        ' member, because the parameter shadows it; any code added here must keep that in mind.
        MyBase.New(objInner)
        ' Reads the inner object's FuncRS and FuncTH through the base's SafeProp and wraps each
        ' result, so each sub-wrapper sits on the inner object's own sub-object. This runs after
        ' MyBase.New, which the language requires to come first.
        m_FuncRS = New wFunctionRS(SafeProp(Of cFunctionRS)(Function(t) t.FuncRS))
        m_FuncTH = New wFunctionTH(SafeProp(Of cFunctionTH)(Function(t) t.FuncTH))
    End Sub
    Public Sub New(ByVal channelName As String)
        ' With only a channel name, both sub-wrappers are built from that same name rather than
        ' from anything on an inner object.
        MyBase.New(channelName)
        m_FuncRS = New wFunctionRS(channelName)
        m_FuncTH = New wFunctionTH(channelName)
    End Sub
End Class
