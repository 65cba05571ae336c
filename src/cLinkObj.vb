Imports System.Runtime.InteropServices
''' <summary>
''' The Guid attribute gives COM clients this interface's identity. Early-bound clients call members
''' by declared order, and late-bound clients by DispId, so reordering members or reusing an id
''' breaks existing callers.
''' </summary>
<System.Runtime.InteropServices.Guid("A28B3E57-3C5E-4E9E-8C57-E3BDF928A8D1")> _
Public Interface cLinkObj
    
    ''' <summary>
    ''' IsSingleJoint sits before PropName, unlike in cFrameObj.AddByCoord. Positional calls copied
    ''' from the frame version would shift every later argument by one.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(1)> _
    Function AddByCoord(ByVal XI As Double, ByVal YI As Double, ByVal ZI As Double, ByVal XJ As Double, ByVal YJ As Double, ByVal ZJ As Double, ByRef Name As String, Optional ByVal IsSingleJoint As Boolean = False, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "", Optional ByVal CSys As String = "Global") As Integer

    ''' <summary>
    ''' AddByPoint takes the same optional tail as AddByCoord, IsSingleJoint first, but has no CSys
    ''' argument. Name is ByRef, so the call can hand a name back.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(2)> _
    Function AddByPoint(ByVal Point1 As String, ByVal Point2 As String, ByRef Name As String, Optional ByVal IsSingleJoint As Boolean = False, Optional ByVal PropName As String = "Default", Optional ByVal UserName As String = "") As Integer
    
    ''' <summary>
    ''' The current name comes first and the new name second. Positional callers that swap them
    ''' target the wrong object.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(3)> _
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer
    
    ''' <summary>
    ''' Count is the only member here with no arguments, so its result is the return value itself
    ''' rather than a ByRef output.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(4)> _
    Function Count() As Integer
    
    ''' <summary>
    ''' ItemType defaults to eItemType.Objects here, as in SetGroupAssign, SetLocalAxes,
    ''' SetLocalAxesAdvanced, SetProperty and SetSelected. None of the Get members takes an
    ''' ItemType.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(5)> _
    Function Delete(ByVal Name As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' This returns one element name as a string, not the arrays returned by cFrameObj.GetElm.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> _
    Function GetElm(ByVal Name As String, ByRef Elm As String) As Integer
    
    ''' <summary>
    ''' GetGUID reads through a ByRef string. SetGUID lets its GUID argument be omitted.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer
    
    ''' <summary>
    ''' Only an angle and a Boolean come back here. The vector and plane settings are read through
    ''' GetLocalAxesAdvanced.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetLocalAxes(ByVal Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer
    
    ''' <summary>
    ''' The Ax and Pl groups follow the same pattern: an option, a coordinate system, then
    ''' direction, point and vector arrays. SetLocalAxesAdvanced takes them in the same order, with
    ''' the arrays ByRef.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetLocalAxesAdvanced(ByVal Name As String, ByRef Active As Boolean, ByRef AxVectOpt As Integer, ByRef AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByRef Plane2 As Integer, ByRef PlVectOpt As Integer, ByRef PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer
    
    ''' <summary>
    ''' The count comes back beside the array, in the same pair shape used by GetGroupAssign and
    ''' GetNameListOnStory.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(10)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
    ''' <summary>
    ''' Point1 and Point2 come back in the same order AddByPoint takes them.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(11)> _
    Function GetPoints(ByVal Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer
    
    ''' <summary>
    ''' GetProperty and SetProperty both name the property by a PropName string.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(12)> _
    Function GetProperty(ByVal Name As String, ByRef PropName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(13)> _
    Function GetSelected(ByVal Name As String, ByRef Selected As Boolean) As Integer
    
    ''' <summary>
    ''' IsGlobal defaults to True, so callers that omit it get the global form of the matrix.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(14)> _
    Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double, Optional ByVal IsGlobal As Boolean = True) As Integer
    
    ''' <summary>
    ''' Remove defaults to False, so omitting it assigns the object to the group rather than
    ''' removing it.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(15)> _
    Function SetGroupAssign(ByVal Name As String, ByVal GroupName As String, Optional ByVal Remove As Boolean = False, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    <System.Runtime.InteropServices.DispId(16)> _
    Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer
    
    ''' <summary>
    ''' Unlike GetLocalAxes, this takes no Advanced flag, only the angle and the optional ItemType.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(17)> _
    Function SetLocalAxes(ByVal Name As String, ByVal Ang As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' Scalars pass ByVal and the six arrays pass ByRef. ItemType comes after all thirteen
    ''' positional values, so it can only be omitted, never slipped in earlier.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(18)> _
    Function SetLocalAxesAdvanced(ByVal Name As String, ByVal Active As Boolean, ByVal AxVectOpt As Integer, ByVal AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByVal Plane2 As Integer, ByVal PlVectOpt As Integer, ByVal PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' PropName is required here, unlike the optional "Default" taken by AddByCoord and AddByPoint.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(19)> _
    Function SetProperty(ByVal Name As String, ByVal PropName As String, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer
    
    ''' <summary>
    ''' Selected is required, so every call states whether to select or clear.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(20)> _
    Function SetSelected(ByVal Name As String, ByVal Selected As Boolean, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ''' <summary>
    ''' GetGroupAssign has DispId 33 while its neighbours are near 20. Late-bound calls use the
    ''' number, not the declared position.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(33)> _
    Function GetGroupAssign(ByVal Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer

    ''' <summary>
    ''' DispId 21 continues the run from 1 to 20, although this is declared after GetGroupAssign at
    ''' 33. A new member must avoid both 21 and 33.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(21)> _
    Function GetNameListOnStory(ByVal StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
End Interface
