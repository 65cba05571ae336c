''' <summary>
''' Implements cCaseHyperStatic by passing GetBaseCase, SetBaseCase and SetCase to the same-named
''' methods on ObjInner and returning their Integer results untouched. GetBaseCase fills
''' HyperStaticCase ByRef, while SetBaseCase takes it ByVal. Either constructor gives its inner
''' object or channel name to cWrapper.
''' </summary>
Friend Class wCaseHyperStatic
Inherits cWrapper(Of cCaseHyperStatic)
Implements cCaseHyperStatic
Private Function GetBaseCase(ByVal Name As String, ByRef HyperStaticCase As String) As Integer Implements cCaseHyperStatic.GetBaseCase
Return ObjInner.GetBaseCase(Name, HyperStaticCase)
End Function

Private Function SetBaseCase(ByVal Name As String, ByVal HyperStaticCase As String) As Integer Implements cCaseHyperStatic.SetBaseCase
Return ObjInner.SetBaseCase(Name, HyperStaticCase)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseHyperStatic.SetCase
Return ObjInner.SetCase(Name)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
