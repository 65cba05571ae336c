''' <summary>
''' Implements cDStChinese_2010 as a pass-through: each of its four calls goes to ObjInner with the
''' same arguments, and that call's integer is returned unaltered. The ByRef Value and ProgDet let
''' the inner results reach the caller. SetOverwrite defaults ItemType to eItemType.Objects. The
''' members are Private and usable only through the interface. Both constructors just call
''' cWrapper's matching constructor.
''' </summary>
Friend Class wDStChinese_2010
    Inherits cWrapper(Of cDStChinese_2010)
    Implements cDStChinese_2010

    Public Sub New(objInner As Object)
        MyBase.New (objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.new (channelName)
    End Sub

    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDStChinese_2010.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements cDStChinese_2010.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDStChinese_2010.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements cDStChinese_2010.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

End Class
