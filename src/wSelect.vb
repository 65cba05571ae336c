''' <summary>
''' Forwards cSelect's selection commands to the ObjInner held by cWrapper(Of cSelect) and returns
''' its Integer unchanged. Because every member is Private, callers reach them only through a
''' cSelect reference, and nothing is stored between calls.
''' </summary>
Friend Class wSelect
    Inherits cWrapper(Of cSelect)
    Implements cSelect

    ''' <summary>
    ''' Deselect arrives as False when omitted.
    ''' </summary>
    Private Function All(Optional Deselect As Boolean = False) As Integer Implements cSelect.All
        Return ObjInner.All(Deselect)
    End Function

    Private Function ClearSelection() As Integer Implements cSelect.ClearSelection
        Return ObjInner.ClearSelection()
    End Function

    ''' <summary>
    ''' NumberItems and the two parallel arrays are filled by the inner call and returned through
    ''' the caller's variables.
    ''' </summary>
    Private Function GetSelected(ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String) As Integer Implements cSelect.GetSelected
        Return ObjInner.GetSelected(NumberItems, ObjectType, ObjectName)
    End Function

    ''' <summary>
    ''' Name and Deselect are forwarded as given.
    ''' </summary>
    Private Function Group(Name As String, Optional Deselect As Boolean = False) As Integer Implements cSelect.Group
        Return ObjInner.Group(Name, Deselect)
    End Function

    Private Function InvertSelection() As Integer Implements cSelect.InvertSelection
        Return ObjInner.InvertSelection()
    End Function

    Private Function PreviousSelection() As Integer Implements cSelect.PreviousSelection
        Return ObjInner.PreviousSelection()
    End Function

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
