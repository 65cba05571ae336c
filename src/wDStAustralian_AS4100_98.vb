''' <summary>
''' Satisfies cDStAustralian_AS4100_98 by passing every call through to the inner object that
''' cWrapper holds and returning that object's integer result as is. The ByRef arguments of the two
''' getters let the inner writes reach the caller. SetOverwrite defaults ItemType to
''' eItemType.Objects. The members are Private interface implementations, callable only through the
''' interface. Each constructor sends its argument on to the base class.
''' </summary>
Friend Class wDStAustralian_AS4100_98
    Inherits cWrapper(Of cDStAustralian_AS4100_98)
    Implements cDStAustralian_AS4100_98

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAustralian_AS4100_98.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStAustralian_AS4100_98.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAustralian_AS4100_98.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStAustralian_AS4100_98.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
