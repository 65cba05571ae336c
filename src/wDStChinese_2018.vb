''' <summary>
''' Gives the cDStChinese_2018 interface a body by delegating each method to the inner object and
''' returning the integer it yields, with no checks of its own. The ByRef outputs of the two getters
''' are filled by the inner call and seen by the caller. SetOverwrite uses eItemType.Objects when no
''' ItemType is given. Construction goes through cWrapper, either from an object or from a channel
''' name.
''' </summary>
Friend Class wDStChinese_2018
    Inherits cWrapper(Of cDStChinese_2018)
    Implements cDStChinese_2018

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStChinese_2018.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStChinese_2018.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStChinese_2018.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStChinese_2018.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
