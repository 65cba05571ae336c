''' <summary>
''' Each interface member forwards its arguments unchanged to the inner object and returns that
''' call's integer result, so the wrapper adds nothing of its own. Because the implementations are
''' Private, they are reachable only through the interface type.
''' </summary>
Friend Class wDCoTCVN5574_2018
    Inherits cWrapper(Of ETABSv1.cDCoTCVN5574_2018)
    Implements ETABSv1.cDCoTCVN5574_2018

    ''' <summary>
    ''' Outputs travel back through the ByRef Value and ProgDet exactly as the inner call sets them.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements ETABSv1.cDCoTCVN5574_2018.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements ETABSv1.cDCoTCVN5574_2018.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' ItemType falls back to eItemType.Objects when omitted.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDCoTCVN5574_2018.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements ETABSv1.cDCoTCVN5574_2018.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
