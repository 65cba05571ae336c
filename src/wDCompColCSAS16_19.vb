''' <summary>
''' Every member forwards its arguments in order to the inner object and returns the integer it
''' produces, keeping no state and doing no validation. The implementations are Private, so they are
''' reached only through the interface.
''' </summary>
Friend Class wDCompColCSAS16_19
    Inherits cWrapper(Of ETABSv1.cDCompColCSAS16_19)
    Implements ETABSv1.cDCompColCSAS16_19

    ''' <summary>
    ''' The ByRef Value and ProgDet carry the inner call's output back to the caller unchanged.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements ETABSv1.cDCompColCSAS16_19.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements ETABSv1.cDCompColCSAS16_19.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' eItemType.Objects is forwarded whenever ItemType is not supplied.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDCompColCSAS16_19.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements ETABSv1.cDCompColCSAS16_19.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
