''' <summary>
''' Forwards a single preference read to the inner object and returns its integer result. The item's
''' value comes back through two ByRef outputs, one text and one numeric, both passed straight
''' through.
''' </summary>
Friend Class wDConcSlabACI318_25
    Inherits cWrapper(Of ETABSv1.cDConcSlabACI318_25)
    Implements ETABSv1.cDConcSlabACI318_25

    Private Function GetPreference(Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer Implements ETABSv1.cDConcSlabACI318_25.GetPreference
        Return ObjInner.GetPreference(Item, textValue, numericValue)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
