''' <summary>
''' Forwards each overwrite and preference read or write to the inner object and returns its integer
''' result unchanged, with no checks or state of its own. The members are Private, so callers reach
''' them only through the interface.
''' </summary>
Friend Class wDCoACI318_25
    Inherits cWrapper(Of ETABSv1.cDCoACI318_25)
    Implements ETABSv1.cDCoACI318_25

    ''' <summary>
    ''' Value and ProgDet are handed on ByRef, so whatever the inner call writes into them lands in
    ''' the caller's variables.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements ETABSv1.cDCoACI318_25.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements ETABSv1.cDCoACI318_25.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' If ItemType is omitted, eItemType.Objects is what gets forwarded.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDCoACI318_25.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements ETABSv1.cDCoACI318_25.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
