''' <summary>
''' Passes section-cut calls to the inner object: defining cuts by group or by quadrilateral, adding
''' quads, reading cut information and quad coordinates, setting and reading local axes (the simple
''' form, the advanced vector form and the design angle), result location and result side, and
''' listing and deleting cuts. Each method hands its arguments straight on and returns the inner
''' integer result. Delete alone is guarded by CheckVersionMethod and can return -99 without
''' reaching the inner object.
''' </summary>
Friend Class wSectionCut
    Inherits cWrapper(Of ETABSv1.cSectionCut)
    Implements ETABSv1.cSectionCut

    ''' <summary>
    ''' X, Y and Z are ByRef arrays passed through untouched, and their lengths are not checked
    ''' here.
    ''' </summary>
    Private Function AddQuad(Name As String, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer Implements ETABSv1.cSectionCut.AddQuad
        Return ObjInner.AddQuad(Name, X, Y, Z)
    End Function

    Private Function Delete(Name As String) As Integer Implements ETABSv1.cSectionCut.Delete
        ' When CheckVersionMethod reports true, the method stops with -99 and the inner Delete is
        ' not called; otherwise the inner result is returned.
        If CheckVersionMethod(1.019, 1.019, 1.019, 0.0, 0.0) Then Return -99
        Return ObjInner.Delete(Name)
    End Function

    Private Function GetCutInfo(Name As String, ByRef GroupName As String, ByRef MyType As Integer, ByRef Num As Integer) As Integer Implements ETABSv1.cSectionCut.GetCutInfo
        Return ObjInner.GetCutInfo(Name, GroupName, MyType, Num)
    End Function

    ''' <summary>
    ''' Name plus twelve ByRef outputs are passed in declared order, so the axis and plane settings
    ''' filled by the inner call reach the caller's variables.
    ''' </summary>
    Private Function GetLocalAxesAdvancedAnalysis(Name As String, ByRef Active As Boolean, ByRef AxVectOpt As Integer, ByRef AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, ByRef Plane2 As Integer, ByRef PlVectOpt As Integer, ByRef PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer Implements ETABSv1.cSectionCut.GetLocalAxesAdvancedAnalysis
        Return ObjInner.GetLocalAxesAdvancedAnalysis(Name, Active, AxVectOpt, AxCSys, AxDir, AxPt, AxVect, Plane2, PlVectOpt, PlCSys, PlDir, PlPt, PlVect)
    End Function

    ''' <summary>
    ''' The parameters run Z, Y, X rather than X, Y, Z and are forwarded positionally in that same
    ''' order, as SetLocalAxesAnalysis also does.
    ''' </summary>
    Private Function GetLocalAxesAnalysis(Name As String, ByRef Z As Double, ByRef Y As Double, ByRef X As Double, ByRef IsAdvanced As Boolean) As Integer Implements ETABSv1.cSectionCut.GetLocalAxesAnalysis
        Return ObjInner.GetLocalAxesAnalysis(Name, Z, Y, X, IsAdvanced)
    End Function

    Private Function GetLocalAxesAngleDesign(Name As String, ByRef Angle As Double) As Integer Implements ETABSv1.cSectionCut.GetLocalAxesAngleDesign
        Return ObjInner.GetLocalAxesAngleDesign(Name, Angle)
    End Function

    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cSectionCut.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    ''' <summary>
    ''' Num is an input here, whereas GetCutInfo returns it ByRef; X, Y and Z come back ByRef.
    ''' </summary>
    Private Function GetQuad(Name As String, Num As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer Implements ETABSv1.cSectionCut.GetQuad
        Return ObjInner.GetQuad(Name, Num, X, Y, Z)
    End Function

    Private Function GetResultLocation(Name As String, ByRef IsDefault As Boolean, ByRef X As Double, ByRef Y As Double, ByRef Z As Double) As Integer Implements ETABSv1.cSectionCut.GetResultLocation
        Return ObjInner.GetResultLocation(Name, IsDefault, X, Y, Z)
    End Function

    Private Function GetResultsSide(Name As String, ByRef Side As Integer) As Integer Implements ETABSv1.cSectionCut.GetResultsSide
        Return ObjInner.GetResultsSide(Name, Side)
    End Function

    ''' <summary>
    ''' SetByGroup and SetByQuad both pass MyType on as a plain integer; only SetByQuad also carries
    ''' the X, Y and Z arrays.
    ''' </summary>
    Private Function SetByGroup(Name As String, GroupName As String, MyType As Integer) As Integer Implements ETABSv1.cSectionCut.SetByGroup
        Return ObjInner.SetByGroup(Name, GroupName, MyType)
    End Function

    Private Function SetByQuad(Name As String, GroupName As String, MyType As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double) As Integer Implements ETABSv1.cSectionCut.SetByQuad
        Return ObjInner.SetByQuad(Name, GroupName, MyType, X, Y, Z)
    End Function

    ''' <summary>
    ''' The array arguments stay ByRef even on this setter, while the scalar settings are passed by
    ''' value.
    ''' </summary>
    Private Function SetLocalAxesAdvancedAnalysis(Name As String, Active As Boolean, AxVectOpt As Integer, AxCSys As String, ByRef AxDir() As Integer, ByRef AxPt() As String, ByRef AxVect() As Double, Plane2 As Integer, PlVectOpt As Integer, PlCSys As String, ByRef PlDir() As Integer, ByRef PlPt() As String, ByRef PlVect() As Double) As Integer Implements ETABSv1.cSectionCut.SetLocalAxesAdvancedAnalysis
        Return ObjInner.SetLocalAxesAdvancedAnalysis(Name, Active, AxVectOpt, AxCSys, AxDir, AxPt, AxVect, Plane2, PlVectOpt, PlCSys, PlDir, PlPt, PlVect)
    End Function

    Private Function SetLocalAxesAnalysis(Name As String, z As Double, y As Double, x As Double) As Integer Implements ETABSv1.cSectionCut.SetLocalAxesAnalysis
        Return ObjInner.SetLocalAxesAnalysis(Name, z, y, x)
    End Function

    Private Function SetLocalAxesAngleDesign(Name As String, Angle As Double) As Integer Implements ETABSv1.cSectionCut.SetLocalAxesAngleDesign
        Return ObjInner.SetLocalAxesAngleDesign(Name, Angle)
    End Function

    ''' <summary>
    ''' When only Name and IsDefault are given, 0.0 is forwarded for each of X, Y and Z.
    ''' </summary>
    Private Function SetResultLocation(Name As String, IsDefault As Boolean, Optional X As Double = 0.0, Optional Y As Double = 0.0, Optional Z As Double = 0.0) As Integer Implements ETABSv1.cSectionCut.SetResultLocation
        Return ObjInner.SetResultLocation(Name, IsDefault, X, Y, Z)
    End Function

    Private Function SetResultsSide(Name As String, Side As Integer) As Integer Implements ETABSv1.cSectionCut.SetResultsSide
        Return ObjInner.SetResultsSide(Name, Side)
    End Function

    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
