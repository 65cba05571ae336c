''' <summary>
''' Adapter for cAnalysisResultsSetup, the choice of cases and output for results. Each member
''' passes its arguments to ObjInner and returns the inner result code untouched.
''' </summary>
Friend Class wAnalysisResultsSetup
    Inherits cWrapper(Of cAnalysisResultsSetup)
    Implements cAnalysisResultsSetup

    ''' <summary>
    ''' Wraps an object already in hand. wAnalysisResults passes in the inner Setup, read through
    ''' SafeProp.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' Built from a channel name. wAnalysisResults passes the same name it was itself built with.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' Takes no arguments, so the result code is its only output. Like every member here, it is
    ''' Private and reachable only through a cAnalysisResultsSetup reference.
    ''' </summary>
    Private Function DeselectAllCasesAndCombosForOutput() As Integer Implements cAnalysisResultsSetup.DeselectAllCasesAndCombosForOutput
        Return ObjInner.DeselectAllCasesAndCombosForOutput()
    End Function

    ''' <summary>
    ''' Name goes in by value, and Selected comes back through ByRef.
    ''' </summary>
    Private Function GetCaseSelectedForOutput(Name As String, ByRef Selected As Boolean) As Integer Implements cAnalysisResultsSetup.GetCaseSelectedForOutput
        Return ObjInner.GetCaseSelectedForOutput(Name, Selected)
    End Function

    ''' <summary>
    ''' Same arguments as GetCaseSelectedForOutput, sent to the inner combo version.
    ''' </summary>
    Private Function GetComboSelectedForOutput(Name As String, ByRef Selected As Boolean) As Integer Implements cAnalysisResultsSetup.GetComboSelectedForOutput
        Return ObjInner.GetComboSelectedForOutput(Name, Selected)
    End Function

    ''' <summary>
    ''' GX, GY and GZ are ByRef here and by value in SetOptionBaseReactLoc, in the same order.
    ''' </summary>
    Private Function GetOptionBaseReactLoc(ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double) As Integer Implements cAnalysisResultsSetup.GetOptionBaseReactLoc
        Return ObjInner.GetOptionBaseReactLoc(GX, GY, GZ)
    End Function

    ''' <summary>
    ''' Returns the start, the end and the all flag, in the order SetOptionBucklingMode takes them.
    ''' </summary>
    Private Function GetOptionBucklingMode(ByRef BuckModeStart As Integer, ByRef BuckModeEnd As Integer, ByRef BuckModeAll As Boolean) As Integer Implements cAnalysisResultsSetup.GetOptionBucklingMode
        Return ObjInner.GetOptionBucklingMode(BuckModeStart, BuckModeEnd, BuckModeAll)
    End Function

    ''' <summary>
    ''' GetOptionModalHist, GetOptionMultiStepStatic, GetOptionMultiValuedCombo and
    ''' GetOptionNLStatic share this single ByRef Integer shape.
    ''' </summary>
    Private Function GetOptionDirectHist(ByRef Value As Integer) As Integer Implements cAnalysisResultsSetup.GetOptionDirectHist
        Return ObjInner.GetOptionDirectHist(Value)
    End Function

    Private Function GetOptionModalHist(ByRef Value As Integer) As Integer Implements cAnalysisResultsSetup.GetOptionModalHist
        Return ObjInner.GetOptionModalHist(Value)
    End Function

    Private Function GetOptionModeShape(ByRef ModeShapeStart As Integer, ByRef ModeShapeEnd As Integer, ByRef ModeShapesAll As Boolean) As Integer Implements cAnalysisResultsSetup.GetOptionModeShape
        Return ObjInner.GetOptionModeShape(ModeShapeStart, ModeShapeEnd, ModeShapesAll)
    End Function

    Private Function GetOptionMultiStepStatic(ByRef Value As Integer) As Integer Implements cAnalysisResultsSetup.GetOptionMultiStepStatic
        Return ObjInner.GetOptionMultiStepStatic(Value)
    End Function

    Private Function GetOptionMultiValuedCombo(ByRef Value As Integer) As Integer Implements cAnalysisResultsSetup.GetOptionMultiValuedCombo
        Return ObjInner.GetOptionMultiValuedCombo(Value)
    End Function

    Private Function GetOptionNLStatic(ByRef Value As Integer) As Integer Implements cAnalysisResultsSetup.GetOptionNLStatic
        Return ObjInner.GetOptionNLStatic(Value)
    End Function

    ''' <summary>
    ''' An omitted optional argument is filled in at the call site from the signature the caller
    ''' binds to. Since callers reach this only through the interface, the default they get comes
    ''' from there.
    ''' </summary>
    Private Function SetCaseSelectedForOutput(Name As String, Optional Selected As Boolean = True) As Integer Implements cAnalysisResultsSetup.SetCaseSelectedForOutput
        Return ObjInner.SetCaseSelectedForOutput(Name, Selected)
    End Function

    Private Function SetComboSelectedForOutput(Name As String, Optional Selected As Boolean = True) As Integer Implements cAnalysisResultsSetup.SetComboSelectedForOutput
        Return ObjInner.SetComboSelectedForOutput(Name, Selected)
    End Function

    Private Function SetOptionBaseReactLoc(GX As Double, GY As Double, GZ As Double) As Integer Implements cAnalysisResultsSetup.SetOptionBaseReactLoc
        Return ObjInner.SetOptionBaseReactLoc(GX, GY, GZ)
    End Function

    ''' <summary>
    ''' Start and end must always be given. Only BuckModeAll is optional, defaulting to False here.
    ''' </summary>
    Private Function SetOptionBucklingMode(BuckModeStart As Integer, BuckModeEnd As Integer, Optional BuckModeAll As Boolean = False) As Integer Implements cAnalysisResultsSetup.SetOptionBucklingMode
        Return ObjInner.SetOptionBucklingMode(BuckModeStart, BuckModeEnd, BuckModeAll)
    End Function

    Private Function SetOptionDirectHist(Value As Integer) As Integer Implements cAnalysisResultsSetup.SetOptionDirectHist
        Return ObjInner.SetOptionDirectHist(Value)
    End Function

    Private Function SetOptionModalHist(Value As Integer) As Integer Implements cAnalysisResultsSetup.SetOptionModalHist
        Return ObjInner.SetOptionModalHist(Value)
    End Function

    ''' <summary>
    ''' Same pattern as SetOptionBucklingMode: start and end are required, and ModeShapesAll is
    ''' optional.
    ''' </summary>
    Private Function SetOptionModeShape(ModeShapeStart As Integer, ModeShapeEnd As Integer, Optional ModeShapesAll As Boolean = False) As Integer Implements cAnalysisResultsSetup.SetOptionModeShape
        Return ObjInner.SetOptionModeShape(ModeShapeStart, ModeShapeEnd, ModeShapesAll)
    End Function

    ''' <summary>
    ''' Each of the four single-value setters takes one Integer by value, matching its getter's
    ''' ByRef one.
    ''' </summary>
    Private Function SetOptionMultiStepStatic(Value As Integer) As Integer Implements cAnalysisResultsSetup.SetOptionMultiStepStatic
        Return ObjInner.SetOptionMultiStepStatic(Value)
    End Function

    Private Function SetOptionMultiValuedCombo(Value As Integer) As Integer Implements cAnalysisResultsSetup.SetOptionMultiValuedCombo
        Return ObjInner.SetOptionMultiValuedCombo(Value)
    End Function

    Private Function SetOptionNLStatic(Value As Integer) As Integer Implements cAnalysisResultsSetup.SetOptionNLStatic
        Return ObjInner.SetOptionNLStatic(Value)
    End Function
End Class
