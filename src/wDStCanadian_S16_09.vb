''' <summary>
''' Presents the inner object through cDStCanadian_S16_09: each member repeats its call on ObjInner
''' and returns the integer that comes back, without inspecting it. The ByRef Value and ProgDet
''' parameters carry the inner results back to the caller. SetOverwrite substitutes
''' eItemType.Objects when no ItemType is supplied. One constructor wraps an existing object and the
''' other takes a channel name, and both defer to cWrapper.
''' </summary>
Friend Class wDStCanadian_S16_09
    Inherits cWrapper(Of cDStCanadian_S16_09)
    Implements cDStCanadian_S16_09

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStCanadian_S16_09.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStCanadian_S16_09.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStCanadian_S16_09.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStCanadian_S16_09.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
