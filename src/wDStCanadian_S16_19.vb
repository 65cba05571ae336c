''' <summary>
''' Forwards calls made through cDStCanadian_S16_19 to the wrapped inner object and returns its
''' integer result directly. Outputs travel back through the ByRef parameters, so the caller sees
''' whatever the inner call wrote into Value and ProgDet. If ItemType is omitted on SetOverwrite, it
''' is eItemType.Objects. The members are Private interface implementations. Each constructor passes
''' its single argument to the base wrapper.
''' </summary>
Friend Class wDStCanadian_S16_19
    Inherits cWrapper(Of cDStCanadian_S16_19)
    Implements cDStCanadian_S16_19

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStCanadian_S16_19.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStCanadian_S16_19.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStCanadian_S16_19.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStCanadian_S16_19.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
