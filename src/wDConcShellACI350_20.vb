''' <summary>
''' Adds no members of its own; construction just hands the inner object and version to the base
''' wrapper.
''' </summary>
Friend Class wDConcShellACI350_20
    Inherits cWrapper(Of ETABSv1.cDConcShellACI350_20)
    Implements ETABSv1.cDConcShellACI350_20

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
