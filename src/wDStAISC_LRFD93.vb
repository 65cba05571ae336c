''' <summary>
''' Wraps an inner object so it can be used through cDStAISC_LRFD93: each of the four members makes
''' the same call on ObjInner and returns its integer untouched. The ByRef outputs Value and ProgDet
''' are passed through, so the inner results reach the caller. When SetOverwrite's ItemType is left
''' out, it is eItemType.Objects. Construction takes either an inner object or a channel name.
''' </summary>
Friend Class wDStAISC_LRFD93
    Inherits cWrapper(Of cDStAISC_LRFD93)
    Implements cDStAISC_LRFD93

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC_LRFD93.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC_LRFD93.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC_LRFD93.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStAISC_LRFD93.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
