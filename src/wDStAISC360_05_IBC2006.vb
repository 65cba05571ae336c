''' <summary>
''' Exposes the cDStAISC360_05_IBC2006 interface by handing each of its four calls to the wrapped
''' inner object, with the same arguments in the same order, and returning the inner integer
''' unchanged. Value and ProgDet are ByRef, so whatever the inner call writes into them reaches the
''' caller. The members are Private, so they can be reached only through an interface reference.
''' Both constructors pass their argument straight to cWrapper.
''' </summary>
Friend Class wDStAISC360_05_IBC2006
    Inherits cWrapper(Of cDStAISC360_05_IBC2006)
    Implements cDStAISC360_05_IBC2006

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStAISC360_05_IBC2006.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStAISC360_05_IBC2006.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStAISC360_05_IBC2006.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStAISC360_05_IBC2006.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
