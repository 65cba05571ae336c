''' <summary>
''' Implements cTendonObj by forwarding each member unchanged to the ObjInner of cWrapper(Of
''' cTendonObj) and returning its Integer as is. Most members are reads, whose results flow back
''' through ByRef arrays and counts. SetSelected and SetGroupAssign send changes inward. No state is
''' held here, so consistency between calls depends entirely on the inner object. Members are
''' Private and reachable only through a cTendonObj reference.
''' </summary>
Friend Class wTendonObj
    Inherits cWrapper(Of cTendonObj)
    Implements cTendonObj

    ''' <summary>
    ''' Both names pass straight through to the inner object.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cTendonObj.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' Read afresh on every call; no value is cached.
    ''' </summary>
    Private Function Count() As Integer Implements cTendonObj.Count
        Return ObjInner.Count()
    End Function

    ''' <summary>
    ''' NumberNames and MyName come back together from the inner call.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cTendonObj.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    ''' <summary>
    ''' PropName is an output written by the inner call.
    ''' </summary>
    Private Function GetProperty(Name As String, ByRef PropName As String) As Integer Implements cTendonObj.GetProperty
        Return ObjInner.GetProperty(Name, PropName)
    End Function

    ''' <summary>
    ''' Selected is an output; SetSelected is the write side.
    ''' </summary>
    Private Function GetSelected(Name As String, ByRef Selected As Boolean) As Integer Implements cTendonObj.GetSelected
        Return ObjInner.GetSelected(Name, Selected)
    End Function

    ''' <summary>
    ''' NumberPoints and the X, Y and Z arrays are outputs in the coordinate system named by CSys,
    ''' which arrives as "Global" when omitted.
    ''' </summary>
    Private Function GetTendonGeometry(Name As String, ByRef NumberPoints As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, Optional CSys As String = "Global") As Integer Implements cTendonObj.GetTendonGeometry
        Return ObjInner.GetTendonGeometry(Name, NumberPoints, X, Y, Z, CSys)
    End Function

    ''' <summary>
    ''' Selected and ItemType are forwarded as given.
    ''' </summary>
    Private Function SetSelected(Name As String, Selected As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.SetSelected
        Return ObjInner.SetSelected(Name, Selected, ItemType)
    End Function

    ''' <summary>
    ''' NumberGroups and Groups are outputs written by the inner call.
    ''' </summary>
    Private Function GetGroupAssign(Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer Implements cTendonObj.GetGroupAssign
        Return ObjInner.GetGroupAssign(Name, NumberGroups, Groups)
    End Function

    ''' <summary>
    ''' Remove arrives as False when omitted.
    ''' </summary>
    Private Function SetGroupAssign(Name As String, GroupName As String, Optional Remove As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.SetGroupAssign
        Return ObjInner.SetGroupAssign(Name, GroupName, Remove, ItemType)
    End Function

    ''' <summary>
    ''' Eight outputs run in a fixed order. LoadPatFinal and LoadPatTransfer share a type, as do
    ''' JackFrom, LoadType and LossSpecification, so reordering them would compile unnoticed.
    ''' </summary>
    Private Function GetLoadForceStress_1(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef LoadPatFinal() As String, ByRef LoadPatTransfer() As String, ByRef JackFrom() As Integer, ByRef LoadType() As Integer, ByRef LoadValue() As Double, ByRef LossSpecification() As Integer, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetLoadForceStress_1
        Return ObjInner.GetLoadForceStress_1(Name, NumberItems, TendonName, LoadPatFinal, LoadPatTransfer, JackFrom, LoadType, LoadValue, LossSpecification, ItemType)
    End Function

    ''' <summary>
    ''' Six Double() loss arrays follow the two coefficient arrays; all are ByRef and forwarded
    ''' positionally, so their order must match the inner member exactly.
    ''' </summary>
    Private Function GetLossesDetailed(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef CurvatureCoeff() As Double, ByRef WobbleCoeff() As Double, ByRef LossAnchorage() As Double, ByRef LossShortening() As Double, ByRef LossCreep() As Double, ByRef LossShrinkage() As Double, ByRef LossSteelRelax() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetLossesDetailed
        Return ObjInner.GetLossesDetailed(Name, NumberItems, TendonName, CurvatureCoeff, WobbleCoeff, LossAnchorage, LossShortening, LossCreep, LossShrinkage, LossSteelRelax, ItemType)
    End Function

    ''' <summary>
    ''' StressingFixed and LongTermFixed are parallel to TendonName; GetLossesPercent has the same
    ''' layout.
    ''' </summary>
    Private Function GetLossesFixed(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef StressingFixed() As Double, ByRef LongTermFixed() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetLossesFixed
        Return ObjInner.GetLossesFixed(Name, NumberItems, TendonName, StressingFixed, LongTermFixed, ItemType)
    End Function

    ''' <summary>
    ''' Same layout as GetLossesFixed with percentage arrays in their place.
    ''' </summary>
    Private Function GetLossesPercent(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef StressingPercent() As Double, ByRef LongTermPercent() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetLossesPercent
        Return ObjInner.GetLossesPercent(Name, NumberItems, TendonName, StressingPercent, LongTermPercent, ItemType)
    End Function

    ''' <summary>
    ''' StoryName is the only input; the names come back as in GetNameList.
    ''' </summary>
    Private Function GetNameListOnStory(StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cTendonObj.GetNameListOnStory
        Return ObjInner.GetNameListOnStory(StoryName, NumberNames, MyName)
    End Function

    ''' <summary>
    ''' NumberStrands is parallel to TendonName and is filled by the inner call.
    ''' </summary>
    Private Function GetNumberStrands(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef NumberStrands() As Integer, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetNumberStrands
        Return ObjInner.GetNumberStrands(Name, NumberItems, TendonName, NumberStrands, ItemType)
    End Function

    ''' <summary>
    ''' DatumOffset is parallel to TendonName; ItemType is forwarded as given.
    ''' </summary>
    Private Function GetDatumOffset(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef DatumOffset() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetDatumOffset
        Return ObjInner.GetDatumOffset(Name, NumberItems, TendonName, DatumOffset, ItemType)
    End Function

    ''' <summary>
    ''' DrawingPointID, gx, gy and gz are parallel outputs, forwarded in this order.
    ''' </summary>
    Private Function GetDrawingPoint(Name As String, ByRef NumberItems As Integer, ByRef TendonName() As String, ByRef DrawingPointID() As String, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cTendonObj.GetDrawingPoint
        Return ObjInner.GetDrawingPoint(Name, NumberItems, TendonName, DrawingPointID, gx, gy, gz, ItemType)
    End Function

    ''' <summary>
    ''' Hands an existing inner object to cWrapper.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    ''' <summary>
    ''' Hands a channel name to cWrapper instead.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
