''' <summary>
''' Declares the COM interface for area objects. Through it, areas can be created from coordinates
''' or existing points, renamed, counted and deleted, and their loads, mass, modifiers, springs,
''' property, diaphragm, pier, spandrel, opening flag, selection and groups can be read or assigned.
''' Most members address one area by its Name string, and most assignments and deletions take an
''' optional eItemType that defaults to eItemType.Objects. Multi-valued results come back as ByRef
''' counts plus arrays. The DispIds do not follow declaration order, so both the declared order and
''' each number must stay as they are.
''' </summary>
<System.Runtime.InteropServices.Guid("ED2DB520-52D4-4B27-8838-A5E9C271F8C3")> _
Public Interface cAreaObj

	''' <summary>
	''' X, Y and Z each hold NumberPoints coordinates, in the system named by CSys (default
	''' "Global"). Name is ByRef, so the callee can write a name back into the caller's variable.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
	Function AddByCoord(ByVal NumberPoints As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, ByRef Name As String, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "", Optional ByVal CSys As String = "Global") As Integer

	''' <summary>
	''' Takes existing point names instead of coordinates and has no CSys parameter. As in
	''' AddByCoord, Name is ByRef and PropName defaults to "Default".
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
	Function AddByPoint(ByVal NumberPoints As Integer, ByRef Point() As String, ByRef Name As String, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "") As Integer

	<System.Runtime.InteropServices.DispId(3)> _
	Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
	Function Count() As Integer

	''' <summary>
	''' ItemType is optional here and in every deletion below. A call with only Name uses
	''' eItemType.Objects.
	''' </summary>
	<System.Runtime.InteropServices.DispId(5)> _
	Function Delete(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function DeleteLoadTemperature(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
	Function DeleteLoadUniform(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(8)> _
	Function DeleteLoadUniformToFrame(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(9)> _
	Function DeleteLoadWindPressure(ByVal Name As String, ByVal LoadPat As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function DeleteMass(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(11)> _
	Function DeleteModifiers(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(12)> _
	Function DeleteSpring(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(14)> _
	Function GetEdgeConstraint(ByVal Name As String, ByRef ConstraintExists As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(15)> _
	Function GetElm(ByVal Name As String, ByRef NElm As Integer, ByRef Elm() As String) As Integer

	<System.Runtime.InteropServices.DispId(16)> _
	Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer

	''' <summary>
	''' NumberItems sizes five arrays read together. AreaName is returned per entry, so each entry
	''' carries its own area name instead of relying on the Name that was passed in.
	''' </summary>
	<System.Runtime.InteropServices.DispId(17)> _
	Function GetLoadTemperature(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Value() As Double, ByRef PatternName() As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(18)> _
	Function GetLoadUniform(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef CSys() As String, ByRef Dir() As Integer, ByRef Value() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Returns the same arrays as GetLoadUniform plus DistType, with one value per item.
	''' </summary>
	<System.Runtime.InteropServices.DispId(19)> _
	Function GetLoadUniformToFrame(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef CSys() As String, ByRef Dir() As Integer, ByRef Value() As Double, ByRef DistType() As Integer, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(20)> _
	Function GetLoadWindPressure(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Cp() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(21)> _
	Function GetLocalAxes(ByVal Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(23)> _
	Function GetMass(ByVal Name As String, ByRef MassOverL2 As Double) As Integer

	<System.Runtime.InteropServices.DispId(24)> _
	Function GetMaterialOverwrite(ByVal Name As String, ByRef PropName As String) As Integer

	<System.Runtime.InteropServices.DispId(25)> _
	Function GetModifiers(ByVal Name As String, ByRef Value() As Double) As Integer

	<System.Runtime.InteropServices.DispId(26)> _
	Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

	''' <summary>
	''' Declared between DispIds 26 and 28 yet numbered 56. Renumbering it to tidy the sequence
	''' would break late-bound callers, and moving it would break early-bound ones.
	''' </summary>
	<System.Runtime.InteropServices.DispId(56)> _
	Function GetOpening(ByVal Name As String, ByRef IsOpening As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(28)> _
	Function GetPoints(ByVal Name As String, ByRef NumberPoints As Integer, ByRef Point() As String) As Integer

	<System.Runtime.InteropServices.DispId(29)> _
	Function GetProperty(ByVal Name As String, ByRef PropName As String) As Integer

	<System.Runtime.InteropServices.DispId(30)> _
	Function GetSelected(ByVal Name As String, ByRef Selected As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(31)> _
	Function GetSelectedEdge(ByVal Name As String, ByRef NumberEdges As Integer, ByRef Selected() As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(34)> _
	Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double, Optional ByVal IsGlobal As Boolean = True) As Integer

	<System.Runtime.InteropServices.DispId(36)> _
	Function SetEdgeConstraint(ByVal Name As String, ByVal ConstraintExists As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(37)> _
	Function SetGroupAssign(ByVal Name As String, ByVal GroupName As String, Optional ByVal Remove As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(38)> _
	Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer

	''' <summary>
	''' The optional parameters come in the order PatternName, Replace, ItemType. Passing ItemType
	''' positionally therefore also requires the two before it.
	''' </summary>
	<System.Runtime.InteropServices.DispId(39)> _
	Function SetLoadTemperature(ByVal Name As String, ByVal LoadPat As String, ByVal MyType As Integer, ByVal Value As Double, Optional ByVal PatternName As String = "", Optional ByVal Replace As Boolean = True, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Value comes before Dir here, while GetLoadUniform returns Dir before Value. Argument order
	''' must be checked when copying between the two, and CSys follows the optional Replace.
	''' </summary>
	<System.Runtime.InteropServices.DispId(40)> _
	Function SetLoadUniform(ByVal Name As String, ByVal LoadPat As String, ByVal Value As Double, ByVal Dir As Integer, Optional ByVal Replace As Boolean = True, Optional ByVal CSys As String = "Global", Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' DistType is required and sits before the optional Replace and CSys, matching the extra
	''' DistType array of the getter.
	''' </summary>
	<System.Runtime.InteropServices.DispId(41)> _
	Function SetLoadUniformToFrame(ByVal Name As String, ByVal LoadPat As String, ByVal Value As Double, ByVal Dir As Integer, ByVal DistType As Integer, Optional ByVal Replace As Boolean = True, Optional ByVal CSys As String = "Global", Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(42)> _
	Function SetLoadWindPressure(ByVal Name As String, ByVal LoadPat As String, ByVal MyType As Integer, ByVal Cp As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(43)> _
	Function SetLocalAxes(ByVal Name As String, ByVal Ang As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Replace defaults to False here, whereas SetLoadTemperature, SetLoadUniform and
	''' SetLoadUniformToFrame default it to True. Omitting it therefore has the opposite effect from
	''' those setters.
	''' </summary>
	<System.Runtime.InteropServices.DispId(45)> _
	Function SetMass(ByVal Name As String, ByVal MassOverL2 As Double, Optional ByVal Replace As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(46)> _
	Function SetMaterialOverwrite(ByVal Name As String, ByVal PropName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(47)> _
	Function SetModifiers(ByVal Name As String, ByRef Value() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(57)> _
	Function SetOpening(ByVal Name As String, ByVal IsOpening As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(49)> _
	Function SetProperty(ByVal Name As String, ByVal PropName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(50)> _
	Function SetSelected(ByVal Name As String, ByVal Selected As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	''' <summary>
	''' Addresses one edge by EdgeNum and takes no ItemType. GetSelectedEdge returns every edge at
	''' once as NumberEdges Booleans.
	''' </summary>
	<System.Runtime.InteropServices.DispId(51)> _
	Function SetSelectedEdge(ByVal Name As String, ByVal EdgeNum As Integer, ByVal Selected As Boolean) As Integer

	''' <summary>
	''' Numbered 89 although it is declared among the 50s. SetGroupAssign sits at 37, with Remove
	''' defaulting to False.
	''' </summary>
	<System.Runtime.InteropServices.DispId(89)> _
	Function GetGroupAssign(ByVal Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer

	<System.Runtime.InteropServices.DispId(54)> _
	Function GetDesignOrientation(ByVal Name As String, ByRef DesignOrientation As eAreaDesignOrientation) As Integer

	<System.Runtime.InteropServices.DispId(55)> _
	Function GetNameListOnStory(ByVal StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

	<System.Runtime.InteropServices.DispId(58)> _
	Function GetDiaphragm(ByVal Name As String, ByRef DiaphragmName As String) As Integer

	<System.Runtime.InteropServices.DispId(59)> _
	Function SetDiaphragm(ByVal Name As String, ByVal DiaphragmName As String) As Integer

	''' <summary>
	''' Returns three arrays read together, pairing each name with a label and a story.
	''' GetLabelFromName and GetNameFromLabel convert a single item in either direction.
	''' </summary>
	<System.Runtime.InteropServices.DispId(77)> _
	Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer

	<System.Runtime.InteropServices.DispId(78)> _
	Function GetLabelFromName(ByVal Name As String, ByRef Label As String, ByRef Story As String) As Integer

	<System.Runtime.InteropServices.DispId(79)> _
	Function GetNameFromLabel(ByVal Label As String, ByVal Story As String, ByRef Name As String) As Integer

	''' <summary>
	''' Pier layers give the bar size as a BarSizeName string and add three end-zone arrays. The
	''' spandrel reader below uses a BarSizeIndex Integer and has no end-zone data. Both index their
	''' arrays by layer up to NumberRebarLayers.
	''' </summary>
	<System.Runtime.InteropServices.DispId(80)> _
	Function GetRebarDataPier(ByVal Name As String, ByRef NumberRebarLayers As Integer, ByRef LayerID() As String, ByRef LayerType() As eWallPierRebarLayerType, ByRef ClearCover() As Double, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef BarSpacing() As Double, ByRef NumberBars() As Integer, ByRef Confined() As Boolean, ByRef EndZoneLength() As Double, ByRef EndZoneThickness() As Double, ByRef EndZoneOffset() As Double) As Integer

	<System.Runtime.InteropServices.DispId(81)> _
	Function GetRebarDataSpandrel(ByVal Name As String, ByRef NumberRebarLayers As Integer, ByRef LayerID() As String, ByRef LayerType() As eWallSpandrelRebarLayerType, ByRef ClearCover() As Double, ByRef BarSizeIndex() As Integer, ByRef BarArea() As Double, ByRef BarSpacing() As Double, ByRef NumberBars() As Integer, ByRef Confined() As Boolean) As Integer

	''' <summary>
	''' Returns every area in one call. Per-area names and orientations are sized by NumberNames,
	''' while point names and coordinates come back in flat arrays sized by NumberBoundaryPts,
	''' together with the Integer array PointDelimiter.
	''' </summary>
	<System.Runtime.InteropServices.DispId(82)> _
	Function GetAllAreas(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef DesignOrientation() As eAreaDesignOrientation, ByRef NumberBoundaryPts As Integer, ByRef PointDelimiter() As Integer, ByRef PointNames() As String, ByRef PointX() As Double, ByRef PointY() As Double, ByRef PointZ() As Double) As Integer

	<System.Runtime.InteropServices.DispId(83)> _
	Function GetPier(ByVal Name As String, ByRef PierName As String) As Integer

	<System.Runtime.InteropServices.DispId(84)> _
	Function SetPier(ByVal Name As String, ByVal PierName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(85)> _
	Function GetSpandrel(ByVal Name As String, ByRef SpandrelName As String) As Integer

	<System.Runtime.InteropServices.DispId(86)> _
	Function SetSpandrel(ByVal Name As String, ByVal SpandrelName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(87)> _
	Function GetSpringAssignment(ByVal Name As String, ByRef SpringProp As String) As Integer

	<System.Runtime.InteropServices.DispId(88)> _
	Function SetSpringAssignment(ByVal Name As String, ByVal SpringProp As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	<System.Runtime.InteropServices.DispId(90)> _
	Function GetOffsets3(ByVal Name As String, ByRef NumberPoints As Integer, ByRef Offsets() As Double) As Integer

	''' <summary>
	''' CurveType, Tension and NumPoints are per-edge arrays indexed with NumEdges. gx, gy and gz
	''' return Double coordinates in the same call.
	''' </summary>
	<System.Runtime.InteropServices.DispId(91)> _
	Function GetCurvedEdges(ByVal Name As String, ByRef NumEdges As Integer, ByRef CurveType() As Integer, ByRef Tension() As Double, ByRef NumPoints() As Integer, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double) As Integer
End Interface
