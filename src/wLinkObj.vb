''' <summary>
''' Adapter for cLinkObj. Each member passes its arguments to ObjInner and returns the inner
''' result code untouched.
''' </summary>
Friend Class wLinkObj
    Inherits cWrapper(Of cLinkObj)
    Implements cLinkObj

    ''' <summary>
    ''' wSapModel's object-mode constructor calls this with what SafeProp returns for the inner
    ''' model's LinkObj property. The constructor itself does no check or cast on the Object.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' wSapModel's channel-mode constructor calls this with the channel name it shares among all
    ''' child adapters.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' Name is the only ByRef parameter, so it is the one way a name produced by the inner call
    ''' gets back to the caller. All four optionals are always forwarded, so the values in effect
    ''' are those of the cLinkObj declaration the caller used, never a default of the inner method.
    ''' </summary>
    Private Function AddByCoord(XI As Double, YI As Double, ZI As Double, XJ As Double, YJ As Double, ZJ As Double, ByRef Name As String, Optional IsSingleJoint As Boolean = False, Optional PropName As String = "Default", Optional UserName As String = "", Optional CSys As String = "Global") As Integer Implements cLinkObj.AddByCoord
        Return ObjInner.AddByCoord(XI, YI, ZI, XJ, YJ, ZJ, Name, IsSingleJoint, PropName, UserName, CSys)
    End Function

    ''' <summary>
    ''' Same flow as AddByCoord, with two point names in place of six coordinates; there is no CSys
    ''' argument to forward.
    ''' </summary>
    Private Function AddByPoint(Point1 As String, Point2 As String, ByRef Name As String, Optional IsSingleJoint As Boolean = False, Optional PropName As String = "Default", Optional UserName As String = "") As Integer Implements cLinkObj.AddByPoint
        Return ObjInner.AddByPoint(Point1, Point2, Name, IsSingleJoint, PropName, UserName)
    End Function

    ''' <summary>
    ''' Both names are ByVal, so the returned code is the only thing the caller gets back.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cLinkObj.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    Private Function Count() As Integer Implements cLinkObj.Count
        Return ObjInner.Count()
    End Function

    ''' <summary>
    ''' ItemType defaults to eItemType.Objects and is always passed on explicitly, as are the
    ''' ItemType arguments of the setters below.
    ''' </summary>
    Private Function Delete(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.Delete
        Return ObjInner.Delete(Name, ItemType)
    End Function

    Private Function GetElm(Name As String, ByRef Elm As String) As Integer Implements cLinkObj.GetElm
        Return ObjInner.GetElm(Name, Elm)
    End Function

    Private Function GetGUID(Name As String, ByRef GUID As String) As Integer Implements cLinkObj.GetGUID
        Return ObjInner.GetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' Ang and Advanced are both ByRef outputs; GetLocalAxesAdvanced below is a separate call with
    ''' its own outputs.
    ''' </summary>
    Private Function GetLocalAxes(Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer Implements cLinkObj.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, Ang, Advanced)
    End Function

    ''' <summary>
    ''' All twelve outputs, scalars and arrays alike, are ByRef, so each one the inner call writes,
    ''' or each array it replaces, lands in the caller's variable.
    ''' </summary>
    Private Function GetLocalAxesAdvanced(Name As String, ByRef Active As Boolean, ByRef AxVectOpt As Integer, ByRef AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByRef Plane2 As Integer, ByRef PlVectOpt As Integer, ByRef PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer Implements cLinkObj.GetLocalAxesAdvanced
        Return ObjInner.GetLocalAxesAdvanced(Name, Active, AxVectOpt, AxCSys, AxDir, AxPt, AxVect, Plane2, PlVectOpt, PlCSys, PlDir, PlPt, PlVect)
    End Function

    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cLinkObj.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    Private Function GetPoints(Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer Implements cLinkObj.GetPoints
        Return ObjInner.GetPoints(Name, Point1, Point2)
    End Function

    Private Function GetProperty(Name As String, ByRef PropName As String) As Integer Implements cLinkObj.GetProperty
        Return ObjInner.GetProperty(Name, PropName)
    End Function

    Private Function GetSelected(Name As String, ByRef Selected As Boolean) As Integer Implements cLinkObj.GetSelected
        Return ObjInner.GetSelected(Name, Selected)
    End Function

    ''' <summary>
    ''' IsGlobal defaults to True and is forwarded explicitly along with the ByRef Value array.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double, Optional IsGlobal As Boolean = True) As Integer Implements cLinkObj.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value, IsGlobal)
    End Function

    Private Function SetGroupAssign(Name As String, GroupName As String, Optional Remove As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.SetGroupAssign
        Return ObjInner.SetGroupAssign(Name, GroupName, Remove, ItemType)
    End Function

    Private Function SetGUID(Name As String, Optional GUID As String = "") As Integer Implements cLinkObj.SetGUID
        Return ObjInner.SetGUID(Name, GUID)
    End Function

    Private Function SetLocalAxes(Name As String, Ang As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.SetLocalAxes
        Return ObjInner.SetLocalAxes(Name, Ang, ItemType)
    End Function

    ''' <summary>
    ''' The scalar settings are ByVal, but the six arrays are ByRef, so even on this setter the
    ''' inner call can replace the caller's arrays; a caller that reuses them afterwards gets
    ''' whatever the inner call left there.
    ''' </summary>
    Private Function SetLocalAxesAdvanced(Name As String, Active As Boolean, AxVectOpt As Integer, AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, Plane2 As Integer, PlVectOpt As Integer, PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.SetLocalAxesAdvanced
        Return ObjInner.SetLocalAxesAdvanced(Name, Active, AxVectOpt, AxCSys, AxDir, AxPt, AxVect, Plane2, PlVectOpt, PlCSys, PlDir, PlPt, PlVect, ItemType)
    End Function

    Private Function SetProperty(Name As String, PropName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.SetProperty
        Return ObjInner.SetProperty(Name, PropName, ItemType)
    End Function

    Private Function SetSelected(Name As String, Selected As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cLinkObj.SetSelected
        Return ObjInner.SetSelected(Name, Selected, ItemType)
    End Function

    ''' <summary>
    ''' NumberGroups and Groups are ByRef, so the count and the array come back through the caller's
    ''' variables.
    ''' </summary>
    Private Function GetGroupAssign(Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer Implements cLinkObj.GetGroupAssign
        Return ObjInner.GetGroupAssign(Name, NumberGroups, Groups)
    End Function

    ''' <summary>
    ''' Takes a StoryName input ahead of the same ByRef NumberNames and MyName pair that GetNameList
    ''' returns.
    ''' </summary>
    Private Function GetNameListOnStory(StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cLinkObj.GetNameListOnStory
        Return ObjInner.GetNameListOnStory(StoryName, NumberNames, MyName)
    End Function
End Class
