' Declares the COM interface for querying area elements, and every member here only reads. Count
' returns its number directly. GetNameList returns a name count and array. Every other function
' takes an element Name and returns loads, local axes, material overwrite, modifiers, object,
' offsets, points, property, thickness or transformation matrix through ByRef parameters.
Option Strict Off
Option Explicit On


Imports System.Runtime.InteropServices
<Guid("DF6D6666-2994-4BE3-99BD-8852EF105329")>
Public Interface cAreaElm
	
	<DispId(1)>
	Function Count() As Integer
	
	''' <summary>
	''' ItemTypeElm is last and optional, defaulting to eItemTypeElm.Element. GetLoadUniform has the
	''' same default, with CSys and Integer Dir arrays instead of MyType and PatternName.
	''' </summary>
	<DispId(2)>
	Function GetLoadTemperature(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName As String(), ByRef LoadPat As String(), ByRef MyType As Integer(), ByRef Value As Double(), ByRef PatternName As String(), Optional ByVal ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer
	
	<DispId(3)>
	Function GetLoadUniform(ByVal Name As String, ByRef NumberItems As Integer, ByRef AreaName As String(), ByRef LoadPat As String(), ByRef CSys As String(), ByRef Dir As Integer(), ByRef Value As Double(), Optional ByVal ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer
	
	<DispId(4)>
	Function GetLocalAxes(ByVal Name As String, ByRef Ang As Double) As Integer
	
	<DispId(5)>
	Function GetMaterialOverwrite(ByVal Name As String, ByRef PropName As String) As Integer
	
	<DispId(6)>
	Function GetModifiers(ByVal Name As String, ByRef Value As Double()) As Integer
	
	<DispId(7)>
	Function GetNameList(ByRef NumberNames As Integer, ByRef MyName As String()) As Integer
	
	<DispId(8)>
	Function GetObj(ByVal Name As String, ByRef Obj As String) As Integer
	
	''' <summary>
	''' GetOffsets and GetThickness share one shape: an Integer type, a pattern name with its scale
	''' factor, and a Double array of values.
	''' </summary>
	<DispId(9)>
	Function GetOffsets(ByVal Name As String, ByRef OffsetType As Integer, ByRef OffsetPattern As String, ByRef OffsetPatternSF As Double, ByRef Offset As Double()) As Integer
	
	<DispId(10)>
	Function GetPoints(ByVal Name As String, ByRef NumberPoints As Integer, ByRef Point As String()) As Integer
	
	<DispId(11)>
	Function GetProperty(ByVal Name As String, ByRef PropName As String) As Integer
	
	<DispId(12)>
	Function GetThickness(ByVal Name As String, ByRef ThicknessType As Integer, ByRef ThicknessPattern As String, ByRef ThicknessPatternSF As Double, ByRef Thickness As Double()) As Integer
	
	<DispId(13)>
	Function GetTransformationMatrix(ByVal Name As String, ByRef Value As Double()) As Integer
	
End Interface
