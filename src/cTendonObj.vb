Imports System.Runtime.InteropServices

<Guid("A4371C5B-AB45-46E4-B090-3D3E5B9DD2CC")>
Public Interface cTendonObj

    <DispId(1)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    <DispId(2)>
    Function Count() As Integer

    <DispId(3)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <DispId(4)>
    Function GetProperty(ByVal Name As String, ByRef PropName As String) As Integer

    <DispId(5)>
    Function GetSelected(ByVal Name As String, ByRef Selected As Boolean) As Integer

    ''' <summary>
    ''' Coordinates come back in the coordinate system CSys, which defaults to "Global". X, Y and Z
    ''' are read at the same index for NumberPoints points.
    ''' </summary>
    <DispId(6)>
    Function GetTendonGeometry(ByVal Name As String, ByRef NumberPoints As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, Optional ByVal CSys As String = "Global") As Integer

    ''' <summary>
    ''' ItemType defaults to eItemType.Objects, here and in every method below that takes it.
    ''' </summary>
    <DispId(7)>
    Function SetSelected(ByVal Name As String, ByVal Selected As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(8)>
    Function GetGroupAssign(ByVal Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer

    ''' <summary>
    ''' Remove defaults to False when omitted.
    ''' </summary>
    <DispId(9)>
    Function SetGroupAssign(ByVal Name As String, ByVal GroupName As String, Optional ByVal Remove As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Although called with one Name, the load getters return lists: NumberItems entries, each
    ''' named in TendonName, with the other arrays at the same index.
    ''' </summary>
    <DispId(10)>
    Function GetLoadForceStress_1(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef LoadPatFinal() As String, ByRef LoadPatTransfer() As String, ByRef JackFrom() As Integer, ByRef LoadType() As Integer, ByRef LoadValue() As Double, ByRef LossSpecification() As Integer, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' The three loss getters share this layout. Detailed returns coefficients and per-source
    ''' losses, while Fixed and Percent each return a stressing value and a long-term value.
    ''' </summary>
    <DispId(11)>
    Function GetLossesDetailed(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef CurvatureCoeff() As Double, ByRef WobbleCoeff() As Double, ByRef LossAnchorage() As Double, ByRef LossShortening() As Double, ByRef LossCreep() As Double, ByRef LossShrinkage() As Double, ByRef LossSteelRelax() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(12)>
    Function GetLossesFixed(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef StressingFixed() As Double, ByRef LongTermFixed() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    <DispId(13)>
    Function GetLossesPercent(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef StressingPercent() As Double, ByRef LongTermPercent() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' Returns the same shape of result as GetNameList, for the given StoryName.
    ''' </summary>
    <DispId(14)>
    Function GetNameListOnStory(ByVal StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <DispId(15)>
    Function GetNumberStrands(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef NumberStrands() As Integer, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' GetDatumOffset and GetNumberStrands follow the same per-tendon list layout.
    ''' </summary>
    <DispId(16)>
    Function GetDatumOffset(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef DatumOffset() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' DrawingPointID is a String array, with gx, gy and gz at its index; unlike GetTendonGeometry,
    ''' this getter takes no CSys.
    ''' </summary>
    <DispId(17)>
    Function GetDrawingPoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef DrawingPointID() As String, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

End Interface
