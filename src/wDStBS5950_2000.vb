''' <summary>
''' Forwards the four cDStBS5950_2000 operations to ObjInner in their given argument order and
''' returns each call's integer unchanged. GetOverwrite fills Value and ProgDet, and GetPreference
''' fills Value, through ByRef, so the inner results are what the caller receives. Because the
''' members are Private, they are reached only through the interface. Both constructors are thin
''' pass-throughs to cWrapper.
''' </summary>
Friend Class wDStBS5950_2000
    Inherits cWrapper(Of cDStBS5950_2000)
    Implements cDStBS5950_2000

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStBS5950_2000.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStBS5950_2000.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStBS5950_2000.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStBS5950_2000.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
