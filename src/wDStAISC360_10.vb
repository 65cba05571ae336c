''' <summary>
''' Implements cDStAISC360_10 by forwarding each of its four calls unchanged to the inner object
''' held by cWrapper, and returns that call's integer as it comes back. The ByRef Value and ProgDet
''' arguments carry the inner results back to the caller. SetOverwrite applies eItemType.Objects
''' when ItemType is omitted. It can be built from an existing object or from a channel name.
''' </summary>
Friend Class wDStAISC360_10
    Inherits cWrapper(Of cDStAISC360_10)
    Implements cDStAISC360_10

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC360_10.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC360_10.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC360_10.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStAISC360_10.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
