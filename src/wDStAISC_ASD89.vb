''' <summary>
''' Routes the four cDStAISC_ASD89 calls to the wrapped inner object and returns the integer each
''' one produces, with no checks or conversion in between. GetOverwrite and GetPreference rely on
''' ByRef parameters, so the inner call's values flow back to the caller. The members are Private
''' and reachable only through the interface. Either constructor hands its one argument to cWrapper.
''' </summary>
Friend Class wDStAISC_ASD89
    Inherits cWrapper(Of cDStAISC_ASD89)
    Implements cDStAISC_ASD89

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC_ASD89.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC_ASD89.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC_ASD89.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStAISC_ASD89.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
