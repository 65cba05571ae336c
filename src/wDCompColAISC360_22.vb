''' <summary>
''' Passes overwrite and preference calls straight to the inner object and returns the inner integer
''' result as is; no argument is checked or altered here. The Private implementations can be called
''' only through the interface.
''' </summary>
Friend Class wDCompColAISC360_22
    Inherits cWrapper(Of ETABSv1.cDCompColAISC360_22)
    Implements ETABSv1.cDCompColAISC360_22

    ''' <summary>
    ''' Value and ProgDet are ByRef on both sides of the call, so the values read by the inner
    ''' object reach the caller.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements ETABSv1.cDCompColAISC360_22.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements ETABSv1.cDCompColAISC360_22.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Omitting ItemType forwards eItemType.Objects.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDCompColAISC360_22.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements ETABSv1.cDCompColAISC360_22.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
