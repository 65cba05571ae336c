''' <summary>
''' Routes each cDStEurocode_3_2005 call to the inner object and returns that object's integer
''' result unchanged. GetOverwrite and GetPreference pass Value, and GetOverwrite also ProgDet,
''' ByRef, so the values the inner call writes come back to the caller. SetOverwrite's ItemType
''' falls back to eItemType.Objects. The members are Private interface implementations. Both
''' constructors hand their argument to the base class.
''' </summary>
Friend Class wDStEurocode_3_2005
    Inherits cWrapper(Of cDStEurocode_3_2005)
    Implements cDStEurocode_3_2005

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStEurocode_3_2005.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStEurocode_3_2005.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStEurocode_3_2005.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStEurocode_3_2005.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
