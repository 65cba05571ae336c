Imports System.Runtime.InteropServices

''' <summary>
''' Points are addressed by the Name that AddCartesian hands back. Most setters take an optional
''' ItemType defaulting to eItemType.Objects, and the coordinate getters default CSys to "Global".
''' </summary>
<Guid("93475B40-C6D5-4DD0-8447-09E475850B60")>
Public Interface cPointObj

    ''' <summary>
    ''' Name is ByRef and receives the created point's name; for the example's AddCartesian(0, 0,
    ''' 4.0, top), UserName is "", CSys "Global", MergeOff False and MergeNumber 0.
    ''' </summary>
    <DispId(1)>
    Function AddCartesian(ByVal X As Double, ByVal Y As Double, ByVal Z As Double, ByRef Name As String, Optional ByVal UserName As String = "", Optional ByVal CSys As String = "Global", Optional ByVal MergeOff As Boolean = False, Optional ByVal MergeNumber As Integer = 0) As Integer

    ''' <summary>
    ''' Both names are inputs; nothing comes back through them.
    ''' </summary>
    <DispId(2)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    ''' <summary>
    ''' Count, CountPanelZone, CountRestraint and CountSpring take no arguments and return an
    ''' Integer directly, unlike CountLoadDispl and CountLoadForce.
    ''' </summary>
    <DispId(3)>
    Function Count() As Integer

    ''' <summary>
    ''' The count comes back through ByRef Count, not the return value; Name and LoadPat default to
    ''' "".
    ''' </summary>
    <DispId(4)>
    Function CountLoadDispl(ByRef Count As Integer, Optional ByVal Name As String = "", Optional ByVal LoadPat As String = "") As Integer

    ''' <summary>
    ''' Same shape as CountLoadDispl, for forces.
    ''' </summary>
    <DispId(5)>
    Function CountLoadForce(ByRef Count As Integer, Optional ByVal Name As String = "", Optional ByVal LoadPat As String = "") As Integer

    <DispId(6)>
    Function CountPanelZone() As Integer

    <DispId(7)>
    Function CountRestraint() As Integer

    <DispId(8)>
    Function CountSpring() As Integer

    ''' <summary>
    ''' Each Delete member takes Name and an optional ItemType defaulting to eItemType.Objects; only
    ''' the two load deletes also require LoadPat.
    ''' </summary>
    <DispId(9)>
    Function DeleteLoadDispl(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(10)>
    Function DeleteLoadForce(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(11)>
    Function DeleteMass(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(12)>
    Function DeletePanelZone(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(13)>
    Function DeleteRestraint(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(14)>
    Function DeleteSpecialPoint(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(15)>
    Function DeleteSpring(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' CommonTo is written back by the callee.
    ''' </summary>
    <DispId(16)>
    Function GetCommonTo(ByVal Name As String, ByRef CommonTo As Integer) As Integer

    ''' <summary>
    ''' NumberItems comes back with three ByRef arrays: ObjectType, ObjectName and PointNumber.
    ''' </summary>
    <DispId(17)>
    Function GetConnectivity(ByVal Name As String, ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String, ByRef PointNumber() As Integer) As Integer

    ''' <summary>
    ''' CSys defaults to "Global"; the example compares the result with the (0, 0, 4.0) it passed to
    ''' AddCartesian.
    ''' </summary>
    <DispId(18)>
    Function GetCoordCartesian(ByVal Name As String, ByRef X As Double, ByRef Y As Double, ByRef Z As Double, Optional ByVal CSys As String = "Global") As Integer

    ''' <summary>
    ''' Uses the same optional CSys as GetCoordCartesian, with R, Theta and Z as outputs.
    ''' </summary>
    <DispId(19)>
    Function GetCoordCylindrical(ByVal Name As String, ByRef R As Double, ByRef Theta As Double, ByRef Z As Double, Optional ByVal CSys As String = "Global") As Integer

    ''' <summary>
    ''' Also defaults CSys to "Global"; R, A and B are outputs.
    ''' </summary>
    <DispId(20)>
    Function GetCoordSpherical(ByVal Name As String, ByRef R As Double, ByRef A As Double, ByRef B As Double, Optional ByVal CSys As String = "Global") As Integer

    ''' <summary>
    ''' Elm is the one ByRef output for the given point name.
    ''' </summary>
    <DispId(21)>
    Function GetElm(ByVal Name As String, ByRef Elm As String) As Integer

    ''' <summary>
    ''' Reads the GUID that SetGUID writes; SetGUID's GUID defaults to "".
    ''' </summary>
    <DispId(22)>
    Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' NumberItems plus ten ByRef arrays, PointName through R3; ItemType defaults to
    ''' eItemType.Objects.
    ''' </summary>
    <DispId(23)>
    Function GetLoadDispl(ByVal Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef LoadPat() As String, ByRef LcStep() As Integer, ByRef CSys() As String, ByRef U1() As Double, ByRef U2() As Double, ByRef U3() As Double, ByRef R1() As Double, ByRef R2() As Double, ByRef R3() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Same shape as GetLoadDispl, with F1 to M3 in place of U1 to R3.
    ''' </summary>
    <DispId(24)>
    Function GetLoadForce(ByVal Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef LoadPat() As String, ByRef LcStep() As Integer, ByRef CSys() As String, ByRef F1() As Double, ByRef F2() As Double, ByRef F3() As Double, ByRef M1() As Double, ByRef M2() As Double, ByRef M3() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' A, B and C come back together with the Advanced flag.
    ''' </summary>
    <DispId(25)>
    Function GetLocalAxes(ByVal Name As String, ByRef A As Double, ByRef B As Double, ByRef C As Double, ByRef Advanced As Boolean) As Integer

    ''' <summary>
    ''' M is ByRef; the array is written by the callee.
    ''' </summary>
    <DispId(26)>
    Function GetMass(ByVal Name As String, ByRef M() As Double) As Integer

    ''' <summary>
    ''' Unlike GetNameListOnStory, this takes no filter.
    ''' </summary>
    <DispId(27)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    ''' <summary>
    ''' The eight ByRef outputs mirror SetPanelZone's inputs in the same order.
    ''' </summary>
    <DispId(28)>
    Function GetPanelZone(ByVal Name As String, ByRef PropType As Integer, ByRef Thickness As Double, ByRef K1 As Double, ByRef K2 As Double, ByRef LinkProp As String, ByRef Connectivity As Integer, ByRef LocalAxisFrom As Integer, ByRef LocalAxisAngle As Double) As Integer

    ''' <summary>
    ''' Value is the counterpart of the array SetRestraint takes.
    ''' </summary>
    <DispId(29)>
    Function GetRestraint(ByVal Name As String, ByRef Value() As Boolean) As Integer

    <DispId(30)>
    Function GetSelected(ByVal Name As String, ByRef Selected As Boolean) As Integer

    <DispId(31)>
    Function GetSpecialPoint(ByVal Name As String, ByRef SpecialPoint As Boolean) As Integer

    ''' <summary>
    ''' GetSpring and GetSpringCoupled return K arrays that match SetSpring and SetSpringCoupled.
    ''' </summary>
    <DispId(32)>
    Function GetSpring(ByVal Name As String, ByRef K() As Double) As Integer

    <DispId(33)>
    Function GetSpringCoupled(ByVal Name As String, ByRef K() As Double) As Integer

    ''' <summary>
    ''' IsGlobal is optional and defaults to True.
    ''' </summary>
    <DispId(34)>
    Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double, Optional ByVal IsGlobal As Boolean = True) As Integer

    <DispId(35)>
    Function IsSpringCoupled(ByVal Name As String, ByRef IsCoupled As Boolean) As Integer

    ''' <summary>
    ''' Remove defaults to False; GetGroupAssign reads the groups back as NumberGroups and Groups.
    ''' </summary>
    <DispId(36)>
    Function SetGroupAssign(ByVal Name As String, ByVal GroupName As String, Optional ByVal Remove As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(37)>
    Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' The CSys default differs: "Local" here but "Global" for SetLoadForce; Replace defaults to
    ''' False in both.
    ''' </summary>
    <DispId(38)>
    Function SetLoadDispl(ByVal Name As String, ByVal LoadPat As String, ByRef Value() As Double, Optional ByVal Replace As Boolean = False, Optional ByVal CSys As String = "Local", Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Value is ByRef, so an array literal goes through a temporary and any write-back is lost.
    ''' </summary>
    <DispId(39)>
    Function SetLoadForce(ByVal Name As String, ByVal LoadPat As String, ByRef Value() As Double, Optional ByVal Replace As Boolean = False, Optional ByVal CSys As String = "Global", Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' SetMass, SetMassByVolume and SetMassByWeight share their trailing options: ItemType Objects,
    ''' IsLocalCSys True and Replace False; only ByVolume adds MatProp.
    ''' </summary>
    <DispId(40)>
    Function SetMass(ByVal Name As String, ByRef M() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal IsLocalCSys As Boolean = True, Optional ByVal Replace As Boolean = False) As Integer

    <DispId(41)>
    Function SetMassByVolume(ByVal Name As String, ByVal MatProp As String, ByRef M() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal IsLocalCSys As Boolean = True, Optional ByVal Replace As Boolean = False) As Integer

    <DispId(42)>
    Function SetMassByWeight(ByVal Name As String, ByRef M() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal IsLocalCSys As Boolean = True, Optional ByVal Replace As Boolean = False) As Integer

    ''' <summary>
    ''' All eight panel-zone values are required; only ItemType is optional.
    ''' </summary>
    <DispId(43)>
    Function SetPanelZone(ByVal Name As String, ByVal PropType As Integer, ByVal Thickness As Double, ByVal K1 As Double, ByVal K2 As Double, ByVal LinkProp As String, ByVal Connectivity As Integer, ByVal LocalAxisFrom As Integer, ByVal LocalAxisAngle As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' The example passes six True values for the base point; the literal reaches the callee as a
    ''' temporary because Value is ByRef.
    ''' </summary>
    <DispId(44)>
    Function SetRestraint(ByVal Name As String, ByRef Value() As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Selected is passed by value here but is ByRef in GetSelected.
    ''' </summary>
    <DispId(45)>
    Function SetSelected(ByVal Name As String, ByVal Selected As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(46)>
    Function SetSpecialPoint(ByVal Name As String, ByVal SpecialPoint As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' IsLocalCSys defaults to True here but to False in SetSpringCoupled, so omitting it passes
    ''' different values to the two.
    ''' </summary>
    <DispId(47)>
    Function SetSpring(ByVal Name As String, ByRef K() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal IsLocalCSys As Boolean = True, Optional ByVal Replace As Boolean = False) As Integer

    <DispId(48)>
    Function SetSpringCoupled(ByVal Name As String, ByRef K() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects, Optional ByVal IsLocalCSys As Boolean = False, Optional ByVal Replace As Boolean = False) As Integer

    <DispId(49)>
    Function GetGroupAssign(ByVal Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer

    ''' <summary>
    ''' Filters the name list by StoryName; GetNameList takes no filter.
    ''' </summary>
    <DispId(50)>
    Function GetNameListOnStory(ByVal StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <DispId(51)>
    Function GetDiaphragm(ByVal Name As String, ByRef DiaphragmOption As eDiaphragmOption, ByRef DiaphragmName As String) As Integer

    ''' <summary>
    ''' DiaphragmName is optional and defaults to ""; GetDiaphragm returns both the option and the
    ''' name.
    ''' </summary>
    <DispId(52)>
    Function SetDiaphragm(ByVal Name As String, ByVal DiaphragmOption As eDiaphragmOption, Optional ByVal DiaphragmName As String = "") As Integer

    ''' <summary>
    ''' Four outputs: NumberNames plus the MyName, MyLabel and MyStory arrays.
    ''' </summary>
    <DispId(53)>
    Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer

    ''' <summary>
    ''' GetLabelFromName and GetNameFromLabel convert in opposite directions; going from a label to
    ''' a name needs its Story as well.
    ''' </summary>
    <DispId(54)>
    Function GetLabelFromName(ByVal Name As String, ByRef Label As String, ByRef Story As String) As Integer

    <DispId(55)>
    Function GetNameFromLabel(ByVal Label As String, ByVal Story As String, ByRef Name As String) As Integer

    ''' <summary>
    ''' The CSys parameter is spelled csys here, which matters only to callers in case-sensitive
    ''' languages that pass it by name.
    ''' </summary>
    <DispId(56)>
    Function GetAllPoints(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, Optional ByVal csys As String = "Global") As Integer

    <DispId(57)>
    Function GetSpringAssignment(ByVal Name As String, ByRef SpringProp As String) As Integer

    ''' <summary>
    ''' Counterpart of GetSpringAssignment, with the usual optional ItemType.
    ''' </summary>
    <DispId(58)>
    Function SetSpringAssignment(ByVal Name As String, ByVal SpringProp As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

End Interface
