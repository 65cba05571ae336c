''' <summary>
''' Implements the interface by passing every overwrite and preference call to the inner object and
''' returning its integer result as is. No argument is validated or changed, and the Private members
''' can be called only through the interface.
''' </summary>
Friend Class wDStEN1993_1_1_2022
    Inherits cWrapper(Of ETABSv1.cDStEN1993_1_1_2022)
    Implements ETABSv1.cDStEN1993_1_1_2022

    ''' <summary>
    ''' The ByRef Value and ProgDet let the inner call's output flow back to the caller.
    ''' </summary>
    Private Function GetOverwrite(Name As String, Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements ETABSv1.cDStEN1993_1_1_2022.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(Item As Integer, ByRef Value As Double) As Integer Implements ETABSv1.cDStEN1993_1_1_2022.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' If ItemType is not given, eItemType.Objects is forwarded.
    ''' </summary>
    Private Function SetOverwrite(Name As String, Item As Integer, Value As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDStEN1993_1_1_2022.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(Item As Integer, Value As Double) As Integer Implements ETABSv1.cDStEN1993_1_1_2022.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
