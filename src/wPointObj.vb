''' <summary>
''' Implements cPointObj by passing every member, argument for argument and in the same order, to
''' the ObjInner supplied by cWrapper(Of cPointObj), and returning the Integer it gives back
''' unchanged. No state is kept here and no member depends on an earlier call, so ordering rules,
''' validation and the meaning of return codes all come from the inner object. Every member is
''' Private, so callers reach them only through a cPointObj reference. Optional values a caller
''' leaves out are filled in at that call site and arrive here as explicit arguments. The two
''' constructors differ only in what they hand to the base class.
''' </summary>
Friend Class wPointObj
    Inherits cWrapper(Of cPointObj)
    Implements cPointObj

    ''' <summary>
    ''' Name is ByRef, so whatever the inner call writes into it is what the caller sees afterwards.
    ''' With MergeOff False and MergeNumber 0 when omitted, merging is left to the inner object's
    ''' rules.
    ''' </summary>
    Private Function AddCartesian(X As Double, Y As Double, Z As Double, ByRef Name As String, Optional UserName As String = "", Optional CSys As String = "Global", Optional MergeOff As Boolean = False, Optional MergeNumber As Integer = 0) As Integer Implements cPointObj.AddCartesian
        Return ObjInner.AddCartesian(X, Y, Z, Name, UserName, CSys, MergeOff, MergeNumber)
    End Function

    ''' <summary>
    ''' Both names pass straight through; an unknown old name or a clashing new one is handled, if
    ''' at all, by the inner object.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cPointObj.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' Read afresh on every call; nothing is cached here, so the value is only as current as the
    ''' inner object's answer.
    ''' </summary>
    Private Function Count() As Integer Implements cPointObj.Count
        Return ObjInner.Count()
    End Function

    ''' <summary>
    ''' Inside this body the parameter Count hides the Count method. The tally comes back through
    ''' that parameter, separate from the returned Integer. Empty Name and LoadPat are forwarded as
    ''' empty strings for the inner object to interpret.
    ''' </summary>
    Private Function CountLoadDispl(ByRef Count As Integer, Optional Name As String = "", Optional LoadPat As String = "") As Integer Implements cPointObj.CountLoadDispl
        Return ObjInner.CountLoadDispl(Count, Name, LoadPat)
    End Function

    ''' <summary>
    ''' Same shape as CountLoadDispl: the tally comes back through the Count parameter, not through
    ''' the return value.
    ''' </summary>
    Private Function CountLoadForce(ByRef Count As Integer, Optional Name As String = "", Optional LoadPat As String = "") As Integer Implements cPointObj.CountLoadForce
        Return ObjInner.CountLoadForce(Count, Name, LoadPat)
    End Function

    ''' <summary>
    ''' Parameterless; the result is whatever Integer the inner object returns.
    ''' </summary>
    Private Function CountPanelZone() As Integer Implements cPointObj.CountPanelZone
        Return ObjInner.CountPanelZone()
    End Function

    ''' <summary>
    ''' Parameterless; the result comes straight from the inner object.
    ''' </summary>
    Private Function CountRestraint() As Integer Implements cPointObj.CountRestraint
        Return ObjInner.CountRestraint()
    End Function

    ''' <summary>
    ''' Parameterless like CountRestraint; nothing here filters or adjusts the result.
    ''' </summary>
    Private Function CountSpring() As Integer Implements cPointObj.CountSpring
        Return ObjInner.CountSpring()
    End Function

    ''' <summary>
    ''' ItemType is forwarded untouched, so the default eItemType.Objects reaches the inner object
    ''' whenever the caller omits it.
    ''' </summary>
    Private Function DeleteLoadDispl(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteLoadDispl
        Return ObjInner.DeleteLoadDispl(Name, LoadPat, ItemType)
    End Function

    ''' <summary>
    ''' Mirrors DeleteLoadDispl, with the same three arguments in the same order.
    ''' </summary>
    Private Function DeleteLoadForce(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteLoadForce
        Return ObjInner.DeleteLoadForce(Name, LoadPat, ItemType)
    End Function

    ''' <summary>
    ''' Only Name and ItemType are forwarded; there is no LoadPat here, unlike the load deletions.
    ''' </summary>
    Private Function DeleteMass(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteMass
        Return ObjInner.DeleteMass(Name, ItemType)
    End Function

    ''' <summary>
    ''' Forwards Name and ItemType as given.
    ''' </summary>
    Private Function DeletePanelZone(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeletePanelZone
        Return ObjInner.DeletePanelZone(Name, ItemType)
    End Function

    ''' <summary>
    ''' Forwards Name and ItemType as given.
    ''' </summary>
    Private Function DeleteRestraint(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteRestraint
        Return ObjInner.DeleteRestraint(Name, ItemType)
    End Function

    ''' <summary>
    ''' Forwards Name and ItemType as given; no check is made that the point is special.
    ''' </summary>
    Private Function DeleteSpecialPoint(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteSpecialPoint
        Return ObjInner.DeleteSpecialPoint(Name, ItemType)
    End Function

    ''' <summary>
    ''' Forwards Name and ItemType as given.
    ''' </summary>
    Private Function DeleteSpring(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.DeleteSpring
        Return ObjInner.DeleteSpring(Name, ItemType)
    End Function

    ''' <summary>
    ''' CommonTo is written by the inner call into the caller's variable.
    ''' </summary>
    Private Function GetCommonTo(Name As String, ByRef CommonTo As Integer) As Integer Implements cPointObj.GetCommonTo
        Return ObjInner.GetCommonTo(Name, CommonTo)
    End Function

    ''' <summary>
    ''' The three arrays are ByRef, so the inner call may hand back arrays of its own size. The
    ''' wrapper neither checks NumberItems against their lengths nor resizes them.
    ''' </summary>
    Private Function GetConnectivity(Name As String, ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String, ByRef PointNumber() As Integer) As Integer Implements cPointObj.GetConnectivity
        Return ObjInner.GetConnectivity(Name, NumberItems, ObjectType, ObjectName, PointNumber)
    End Function

    ''' <summary>
    ''' CSys is passed through as text, so the same point can be read in any coordinate system the
    ''' inner object accepts.
    ''' </summary>
    Private Function GetCoordCartesian(Name As String, ByRef X As Double, ByRef Y As Double, ByRef Z As Double, Optional CSys As String = "Global") As Integer Implements cPointObj.GetCoordCartesian
        Return ObjInner.GetCoordCartesian(Name, X, Y, Z, CSys)
    End Function

    ''' <summary>
    ''' Same pattern as GetCoordCartesian: three outputs and a CSys string forwarded as given.
    ''' </summary>
    Private Function GetCoordCylindrical(Name As String, ByRef R As Double, ByRef Theta As Double, ByRef Z As Double, Optional CSys As String = "Global") As Integer Implements cPointObj.GetCoordCylindrical
        Return ObjInner.GetCoordCylindrical(Name, R, Theta, Z, CSys)
    End Function

    ''' <summary>
    ''' R, A and B come back through the caller's variables in the order the inner call fills them.
    ''' </summary>
    Private Function GetCoordSpherical(Name As String, ByRef R As Double, ByRef A As Double, ByRef B As Double, Optional CSys As String = "Global") As Integer Implements cPointObj.GetCoordSpherical
        Return ObjInner.GetCoordSpherical(Name, R, A, B, CSys)
    End Function

    ''' <summary>
    ''' Elm is an output filled by the inner call.
    ''' </summary>
    Private Function GetElm(Name As String, ByRef Elm As String) As Integer Implements cPointObj.GetElm
        Return ObjInner.GetElm(Name, Elm)
    End Function

    ''' <summary>
    ''' GUID comes back through the caller's variable; see SetGUID for the write side.
    ''' </summary>
    Private Function GetGUID(Name As String, ByRef GUID As String) As Integer Implements cPointObj.GetGUID
        Return ObjInner.GetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' Twelve outputs are forwarded in exactly this order. Several neighbours share a type (U1 to
    ''' R3 are all Double()), so swapping two here would still compile but silently mix components.
    ''' </summary>
    Private Function GetLoadDispl(Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef LoadPat() As String, ByRef LcStep() As Integer, ByRef CSys() As String, ByRef U1() As Double, ByRef U2() As Double, ByRef U3() As Double, ByRef R1() As Double, ByRef R2() As Double, ByRef R3() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.GetLoadDispl
        Return ObjInner.GetLoadDispl(Name, NumberItems, PointName, LoadPat, LcStep, CSys, U1, U2, U3, R1, R2, R3, ItemType)
    End Function

    ''' <summary>
    ''' Same layout as GetLoadDispl with F1 to M3 in place of U1 to R3; keep the positional order
    ''' identical when changing either.
    ''' </summary>
    Private Function GetLoadForce(Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef LoadPat() As String, ByRef LcStep() As Integer, ByRef CSys() As String, ByRef F1() As Double, ByRef F2() As Double, ByRef F3() As Double, ByRef M1() As Double, ByRef M2() As Double, ByRef M3() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.GetLoadForce
        Return ObjInner.GetLoadForce(Name, NumberItems, PointName, LoadPat, LcStep, CSys, F1, F2, F3, M1, M2, M3, ItemType)
    End Function

    ''' <summary>
    ''' A, B, C and Advanced are all outputs written by the inner call.
    ''' </summary>
    Private Function GetLocalAxes(Name As String, ByRef A As Double, ByRef B As Double, ByRef C As Double, ByRef Advanced As Boolean) As Integer Implements cPointObj.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, A, B, C, Advanced)
    End Function

    ''' <summary>
    ''' M is ByRef so the inner call can replace the caller's array.
    ''' </summary>
    Private Function GetMass(Name As String, ByRef M() As Double) As Integer Implements cPointObj.GetMass
        Return ObjInner.GetMass(Name, M)
    End Function

    ''' <summary>
    ''' NumberNames and MyName come back together; the wrapper does not check that they agree.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cPointObj.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    ''' <summary>
    ''' Eight outputs follow Name in a fixed order that SetPanelZone repeats. K1 and K2, and
    ''' Connectivity and LocalAxisFrom, share types, so reordering them would compile unnoticed.
    ''' </summary>
    Private Function GetPanelZone(Name As String, ByRef PropType As Integer, ByRef Thickness As Double, ByRef K1 As Double, ByRef K2 As Double, ByRef LinkProp As String, ByRef Connectivity As Integer, ByRef LocalAxisFrom As Integer, ByRef LocalAxisAngle As Double) As Integer Implements cPointObj.GetPanelZone
        Return ObjInner.GetPanelZone(Name, PropType, Thickness, K1, K2, LinkProp, Connectivity, LocalAxisFrom, LocalAxisAngle)
    End Function

    ''' <summary>
    ''' Value is a ByRef Boolean array filled by the inner call.
    ''' </summary>
    Private Function GetRestraint(Name As String, ByRef Value() As Boolean) As Integer Implements cPointObj.GetRestraint
        Return ObjInner.GetRestraint(Name, Value)
    End Function

    ''' <summary>
    ''' Selected is an output; SetSelected is the matching write.
    ''' </summary>
    Private Function GetSelected(Name As String, ByRef Selected As Boolean) As Integer Implements cPointObj.GetSelected
        Return ObjInner.GetSelected(Name, Selected)
    End Function

    ''' <summary>
    ''' SpecialPoint is an output; SetSpecialPoint is the matching write.
    ''' </summary>
    Private Function GetSpecialPoint(Name As String, ByRef SpecialPoint As Boolean) As Integer Implements cPointObj.GetSpecialPoint
        Return ObjInner.GetSpecialPoint(Name, SpecialPoint)
    End Function

    ''' <summary>
    ''' K comes back as a ByRef Double array from the inner call.
    ''' </summary>
    Private Function GetSpring(Name As String, ByRef K() As Double) As Integer Implements cPointObj.GetSpring
        Return ObjInner.GetSpring(Name, K)
    End Function

    ''' <summary>
    ''' Same signature as GetSpring; only the inner member called differs.
    ''' </summary>
    Private Function GetSpringCoupled(Name As String, ByRef K() As Double) As Integer Implements cPointObj.GetSpringCoupled
        Return ObjInner.GetSpringCoupled(Name, K)
    End Function

    ''' <summary>
    ''' IsGlobal arrives as True when the caller leaves it out.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double, Optional IsGlobal As Boolean = True) As Integer Implements cPointObj.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value, IsGlobal)
    End Function

    ''' <summary>
    ''' IsCoupled is an output written by the inner call.
    ''' </summary>
    Private Function IsSpringCoupled(Name As String, ByRef IsCoupled As Boolean) As Integer Implements cPointObj.IsSpringCoupled
        Return ObjInner.IsSpringCoupled(Name, IsCoupled)
    End Function

    ''' <summary>
    ''' Remove arrives as False when omitted, so an omitted flag forwards an assignment rather than
    ''' a removal.
    ''' </summary>
    Private Function SetGroupAssign(Name As String, GroupName As String, Optional Remove As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetGroupAssign
        Return ObjInner.SetGroupAssign(Name, GroupName, Remove, ItemType)
    End Function

    ''' <summary>
    ''' GUID arrives as an empty string when omitted and is forwarded as such.
    ''' </summary>
    Private Function SetGUID(Name As String, Optional GUID As String = "") As Integer Implements cPointObj.SetGUID
        Return ObjInner.SetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' CSys defaults to "Local" here but to "Global" in SetLoadForce, so omitting it gives the two
    ''' calls different systems. Value is ByRef even though it is an input.
    ''' </summary>
    Private Function SetLoadDispl(Name As String, LoadPat As String, ByRef Value() As Double, Optional Replace As Boolean = False, Optional CSys As String = "Local", Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetLoadDispl
        Return ObjInner.SetLoadDispl(Name, LoadPat, Value, Replace, CSys, ItemType)
    End Function

    ''' <summary>
    ''' Replace arrives as False and CSys as "Global" when omitted; both are forwarded unchanged.
    ''' </summary>
    Private Function SetLoadForce(Name As String, LoadPat As String, ByRef Value() As Double, Optional Replace As Boolean = False, Optional CSys As String = "Global", Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetLoadForce
        Return ObjInner.SetLoadForce(Name, LoadPat, Value, Replace, CSys, ItemType)
    End Function

    ''' <summary>
    ''' M is passed by reference although it is an input; IsLocalCSys True and Replace False are the
    ''' omitted values.
    ''' </summary>
    Private Function SetMass(Name As String, ByRef M() As Double, Optional ItemType As eItemType = eItemType.Objects, Optional IsLocalCSys As Boolean = True, Optional Replace As Boolean = False) As Integer Implements cPointObj.SetMass
        Return ObjInner.SetMass(Name, M, ItemType, IsLocalCSys, Replace)
    End Function

    ''' <summary>
    ''' Same as SetMass with MatProp inserted after Name; argument order must stay aligned with the
    ''' inner member.
    ''' </summary>
    Private Function SetMassByVolume(Name As String, MatProp As String, ByRef M() As Double, Optional ItemType As eItemType = eItemType.Objects, Optional IsLocalCSys As Boolean = True, Optional Replace As Boolean = False) As Integer Implements cPointObj.SetMassByVolume
        Return ObjInner.SetMassByVolume(Name, MatProp, M, ItemType, IsLocalCSys, Replace)
    End Function

    ''' <summary>
    ''' Same argument list as SetMass, forwarded to a different inner member.
    ''' </summary>
    Private Function SetMassByWeight(Name As String, ByRef M() As Double, Optional ItemType As eItemType = eItemType.Objects, Optional IsLocalCSys As Boolean = True, Optional Replace As Boolean = False) As Integer Implements cPointObj.SetMassByWeight
        Return ObjInner.SetMassByWeight(Name, M, ItemType, IsLocalCSys, Replace)
    End Function

    ''' <summary>
    ''' The nine values after Name match GetPanelZone's outputs in the same order, followed by
    ''' ItemType.
    ''' </summary>
    Private Function SetPanelZone(Name As String, PropType As Integer, Thickness As Double, K1 As Double, K2 As Double, LinkProp As String, Connectivity As Integer, LocalAxisFrom As Integer, LocalAxisAngle As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetPanelZone
        Return ObjInner.SetPanelZone(Name, PropType, Thickness, K1, K2, LinkProp, Connectivity, LocalAxisFrom, LocalAxisAngle, ItemType)
    End Function

    ''' <summary>
    ''' Value is a ByRef Boolean array, forwarded with ItemType.
    ''' </summary>
    Private Function SetRestraint(Name As String, ByRef Value() As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetRestraint
        Return ObjInner.SetRestraint(Name, Value, ItemType)
    End Function

    ''' <summary>
    ''' Selected and ItemType are forwarded as given.
    ''' </summary>
    Private Function SetSelected(Name As String, Selected As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetSelected
        Return ObjInner.SetSelected(Name, Selected, ItemType)
    End Function

    ''' <summary>
    ''' SpecialPoint and ItemType are forwarded as given.
    ''' </summary>
    Private Function SetSpecialPoint(Name As String, SpecialPoint As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetSpecialPoint
        Return ObjInner.SetSpecialPoint(Name, SpecialPoint, ItemType)
    End Function

    ''' <summary>
    ''' IsLocalCSys arrives as True when omitted.
    ''' </summary>
    Private Function SetSpring(Name As String, ByRef K() As Double, Optional ItemType As eItemType = eItemType.Objects, Optional IsLocalCSys As Boolean = True, Optional Replace As Boolean = False) As Integer Implements cPointObj.SetSpring
        Return ObjInner.SetSpring(Name, K, ItemType, IsLocalCSys, Replace)
    End Function

    ''' <summary>
    ''' Unlike SetSpring, IsLocalCSys arrives as False when omitted, so leaving it out gives the two
    ''' methods different systems.
    ''' </summary>
    Private Function SetSpringCoupled(Name As String, ByRef K() As Double, Optional ItemType As eItemType = eItemType.Objects, Optional IsLocalCSys As Boolean = False, Optional Replace As Boolean = False) As Integer Implements cPointObj.SetSpringCoupled
        Return ObjInner.SetSpringCoupled(Name, K, ItemType, IsLocalCSys, Replace)
    End Function

    ''' <summary>
    ''' NumberGroups and Groups are outputs written by the inner call.
    ''' </summary>
    Private Function GetGroupAssign(Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer Implements cPointObj.GetGroupAssign
        Return ObjInner.GetGroupAssign(Name, NumberGroups, Groups)
    End Function

    ''' <summary>
    ''' StoryName is the only input; the name list comes back as in GetNameList.
    ''' </summary>
    Private Function GetNameListOnStory(StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cPointObj.GetNameListOnStory
        Return ObjInner.GetNameListOnStory(StoryName, NumberNames, MyName)
    End Function

    ''' <summary>
    ''' DiaphragmOption and DiaphragmName are both outputs.
    ''' </summary>
    Private Function GetDiaphragm(Name As String, ByRef DiaphragmOption As eDiaphragmOption, ByRef DiaphragmName As String) As Integer Implements cPointObj.GetDiaphragm
        Return ObjInner.GetDiaphragm(Name, DiaphragmOption, DiaphragmName)
    End Function

    ''' <summary>
    ''' DiaphragmName arrives as an empty string when omitted.
    ''' </summary>
    Private Function SetDiaphragm(Name As String, DiaphragmOption As eDiaphragmOption, Optional DiaphragmName As String = "") As Integer Implements cPointObj.SetDiaphragm
        Return ObjInner.SetDiaphragm(Name, DiaphragmOption, DiaphragmName)
    End Function

    ''' <summary>
    ''' MyName, MyLabel and MyStory are parallel outputs; nothing here checks that their lengths
    ''' match NumberNames.
    ''' </summary>
    Private Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer Implements cPointObj.GetLabelNameList
        Return ObjInner.GetLabelNameList(NumberNames, MyName, MyLabel, MyStory)
    End Function

    ''' <summary>
    ''' Label and Story come back for the given Name; GetNameFromLabel goes the other way.
    ''' </summary>
    Private Function GetLabelFromName(Name As String, ByRef Label As String, ByRef Story As String) As Integer Implements cPointObj.GetLabelFromName
        Return ObjInner.GetLabelFromName(Name, Label, Story)
    End Function

    ''' <summary>
    ''' Takes the Label and Story pair that GetLabelFromName returns and writes the matching Name.
    ''' </summary>
    Private Function GetNameFromLabel(Label As String, Story As String, ByRef Name As String) As Integer Implements cPointObj.GetNameFromLabel
        Return ObjInner.GetNameFromLabel(Label, Story, Name)
    End Function

    ''' <summary>
    ''' The lowercase csys parameter is the same identifier as CSys elsewhere, since Visual Basic
    ''' ignores case; it arrives as "Global" when omitted.
    ''' </summary>
    Private Function GetAllPoints(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, Optional csys As String = "Global") As Integer Implements cPointObj.GetAllPoints
        Return ObjInner.GetAllPoints(NumberNames, MyName, X, Y, Z, csys)
    End Function

    ''' <summary>
    ''' SpringProp is an output written by the inner call.
    ''' </summary>
    Private Function GetSpringAssignment(Name As String, ByRef SpringProp As String) As Integer Implements cPointObj.GetSpringAssignment
        Return ObjInner.GetSpringAssignment(Name, SpringProp)
    End Function

    ''' <summary>
    ''' SpringProp and ItemType are forwarded as given.
    ''' </summary>
    Private Function SetSpringAssignment(Name As String, SpringProp As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cPointObj.SetSpringAssignment
        Return ObjInner.SetSpringAssignment(Name, SpringProp, ItemType)
    End Function

    ''' <summary>
    ''' Hands an existing inner object to cWrapper.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    ''' <summary>
    ''' Hands a channel name to cWrapper instead of an object.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
