''' <summary>
''' Passes request management straight to the inner object: creating a named request from group,
''' combination and auto-combination case lists, renaming it, deleting it, listing all requests, and
''' reading or replacing one request's groups, combinations or auto-combination cases. Every method
''' returns the inner call's integer result unchanged, and the class keeps no state of its own, so
''' any rule about which request names must already exist is enforced by the inner object, not here.
''' </summary>
Friend Class wDConcreteShellDesignRequest
    Inherits cWrapper(Of ETABSv1.cDConcreteShellDesignRequest)
    Implements ETABSv1.cDConcreteShellDesignRequest

    ''' <summary>
    ''' All four arguments after RequestName, including the AutoCombo flag, are handed over as
    ''' given; nothing here checks for Nothing or empty arrays.
    ''' </summary>
    Private Function Add(RequestName As String, GroupList() As String, ComboList() As String, AutoCombo As Boolean, AutoComboCaseList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.Add
        Return ObjInner.Add(RequestName, GroupList, ComboList, AutoCombo, AutoComboCaseList)
    End Function

    Private Function ChangeName(RequestName As String, NewRequestName As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.ChangeName
        Return ObjInner.ChangeName(RequestName, NewRequestName)
    End Function

    Private Function Delete(RequestName As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.Delete
        Return ObjInner.Delete(RequestName)
    End Function

    ''' <summary>
    ''' NumberRequest and RequestList are ByRef, so the count and names filled in by the inner call
    ''' reach the caller; GetGroupList and GetComboList follow the same pattern for one request.
    ''' </summary>
    Private Function GetRequestList(ByRef NumberRequest As Integer, ByRef RequestList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.GetRequestList
        Return ObjInner.GetRequestList(NumberRequest, RequestList)
    End Function

    Private Function GetGroupList(RequestName As String, ByRef NumberGroup As Integer, ByRef GroupList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.GetGroupList
        Return ObjInner.GetGroupList(RequestName, NumberGroup, GroupList)
    End Function

    Private Function SetGroup(RequestName As String, GroupList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.SetGroup
        Return ObjInner.SetGroup(RequestName, GroupList)
    End Function

    Private Function GetComboList(RequestName As String, ByRef NumberCombo As Integer, ByRef ComboList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.GetComboList
        Return ObjInner.GetComboList(RequestName, NumberCombo, ComboList)
    End Function

    Private Function SetCombo(RequestName As String, ComboList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.SetCombo
        Return ObjInner.SetCombo(RequestName, ComboList)
    End Function

    ''' <summary>
    ''' Only the case list is passed here; unlike Add, there is no AutoCombo flag to go with it.
    ''' </summary>
    Private Function SetAutoCombo(RequestName As String, AutoComboCaseList() As String) As Integer Implements ETABSv1.cDConcreteShellDesignRequest.SetAutoCombo
        Return ObjInner.SetAutoCombo(RequestName, AutoComboCaseList)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
