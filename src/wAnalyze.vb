''' <summary>
''' Exposes the analysis operations of cAnalyze by handing each call to ObjInner, the object held by
''' the cWrapper base, and returning its result unchanged, with no checks or state of its own.
''' Arguments pass straight through, so arrays and counts passed ByRef come back exactly as the
''' inner call leaves them. Solver settings come in suffixed Get/Set pairs whose parameter lists
''' grow from the plain form to _3, so a caller picks the pair that carries the fields it needs. The
''' class keeps no fields, so it imposes no order of calls.
''' </summary>
Friend Class wAnalyze
    Inherits cWrapper(Of cAnalyze)
    Implements cAnalyze
    Function CreateAnalysisModel() As Integer Implements cAnalyze.CreateAnalysisModel
        Return ObjInner.CreateAnalysisModel
    End Function
    ''' <summary>
    ''' When All is omitted, the wrapper's own default of False is passed explicitly, so the inner
    ''' call always receives a definite value rather than applying a default of its own.
    ''' </summary>
    Function DeleteResults(ByVal Name As String, Optional ByVal All As Boolean = False) As Integer Implements cAnalyze.DeleteResults
        Return ObjInner.DeleteResults(Name, All)
    End Function
    ''' <summary>
    ''' DOF is passed ByRef, so if the inner call fills or replaces the array, the caller's variable
    ''' sees the result.
    ''' </summary>
    Function GetActiveDOF(ByRef DOF() As Boolean) As Integer Implements cAnalyze.GetActiveDOF
        Return ObjInner.GetActiveDOF(DOF)
    End Function
    ''' <summary>
    ''' NumberItems, CaseName and Status are all outputs and return as the inner call sets them,
    ''' with no check here that the count matches the array lengths.
    ''' </summary>
    Function GetCaseStatus(ByRef NumberItems As Integer, ByRef CaseName() As String, ByRef Status() As Integer) As Integer Implements cAnalyze.GetCaseStatus
        Return ObjInner.GetCaseStatus(NumberItems, CaseName, Status)
    End Function
    Function GetRunCaseFlag(ByRef NumberItems As Integer, ByRef CaseName() As String, ByRef Run() As Boolean) As Integer Implements cAnalyze.GetRunCaseFlag
        Return ObjInner.GetRunCaseFlag(NumberItems, CaseName, Run)
    End Function
    Function GetSolverOption(ByRef SolverType As Integer, ByRef Force32BitSolver As Boolean, ByRef StiffCase As String) As Integer Implements cAnalyze.GetSolverOption
        Return ObjInner.GetSolverOption(SolverType, Force32BitSolver, StiffCase)
    End Function
    ''' <summary>
    ''' Arguments are passed by position, so this order, with SolverProcessType between SolverType
    ''' and Force32BitSolver, must match the inner signature.
    ''' </summary>
    Function GetSolverOption_1(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef Force32BitSolver As Boolean, ByRef StiffCase As String) As Integer Implements cAnalyze.GetSolverOption_1
        Return ObjInner.GetSolverOption_1(SolverType, SolverProcessType, Force32BitSolver, StiffCase)
    End Function
    ''' <summary>
    ''' Omitted Stage and Original are forwarded as this wrapper's declared defaults; nothing here
    ''' interprets them.
    ''' </summary>
    Function ModifyUndeformedGeometry(ByVal CaseName As String, ByVal SF As Double, Optional ByVal Stage As Integer = -1, Optional ByVal Original As Boolean = False) As Integer Implements cAnalyze.ModifyUndeformedGeometry
        Return ObjInner.ModifyUndeformedGeometry(CaseName, SF, Stage, Original)
    End Function
    Function ModifyUndeformedGeometryModeShape(ByVal CaseName As String, ByVal Mode As Integer, ByVal MaxDispl As Double, ByVal Direction As Integer, Optional ByVal Original As Boolean = False) As Integer Implements cAnalyze.ModifyUndeformedGeometryModeShape
        Return ObjInner.ModifyUndeformedGeometryModeShape(CaseName, Mode, MaxDispl, Direction, Original)
    End Function
    Function RunAnalysis() As Integer Implements cAnalyze.RunAnalysis
        Return ObjInner.RunAnalysis
    End Function
    ''' <summary>
    ''' DOF is ByRef even though this call sets values, so the inner call may still change the
    ''' caller's array.
    ''' </summary>
    Function SetActiveDOF(ByRef DOF() As Boolean) As Integer Implements cAnalyze.SetActiveDOF
        Return ObjInner.SetActiveDOF(DOF)
    End Function
    Function SetRunCaseFlag(ByVal Name As String, ByVal Run As Boolean, Optional ByVal All As Boolean = False) As Integer Implements cAnalyze.SetRunCaseFlag
        Return ObjInner.SetRunCaseFlag(Name, Run, All)
    End Function
    ''' <summary>
    ''' An omitted StiffCase is forwarded as this wrapper's declared default rather than being left
    ''' out of the inner call.
    ''' </summary>
    Function SetSolverOption(ByVal SolverType As Integer, ByVal Force32BitSolver As Boolean, Optional ByVal StiffCase As String = "") As Integer Implements cAnalyze.SetSolverOption
        Return ObjInner.SetSolverOption(SolverType, Force32BitSolver, StiffCase)
    End Function
    Function SetSolverOption_1(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal Force32BitSolver As Boolean, Optional ByVal StiffCase As String = "") As Integer Implements cAnalyze.SetSolverOption_1
        Return ObjInner.SetSolverOption_1(SolverType, SolverProcessType, Force32BitSolver, StiffCase)
    End Function
    Function GetSolverOption_2(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef NumberParallelRuns As Integer, ByRef StiffCase As String) As Integer Implements cAnalyze.GetSolverOption_2
        Return ObjInner.GetSolverOption_2(SolverType, SolverProcessType, NumberParallelRuns, StiffCase)
    End Function
    ''' <summary>
    ''' Compared with _1, the _2 pair takes NumberParallelRuns in place of Force32BitSolver, and _3
    ''' adds ResponseFileSizeMaxMB and NumberAnalysisThreads before StiffCase.
    ''' </summary>
    Function SetSolverOption_2(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal NumberParallelRuns As Integer, Optional ByVal StiffCase As String = "") As Integer Implements cAnalyze.SetSolverOption_2
        Return ObjInner.SetSolverOption_2(SolverType, SolverProcessType, NumberParallelRuns, StiffCase)
    End Function
    Function GetSolverOption_3(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef NumberParallelRuns As Integer, ByRef ResponseFileSizeMaxMB As Integer, ByRef NumberAnalysisThreads As Integer, ByRef StiffCase As String) As Integer Implements cAnalyze.GetSolverOption_3
        Return ObjInner.GetSolverOption_3(SolverType, SolverProcessType, NumberParallelRuns, ResponseFileSizeMaxMB, NumberAnalysisThreads, StiffCase)
    End Function
    Function SetSolverOption_3(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal NumberParallelRuns As Integer, ByVal ResponseFileSizeMaxMB As Integer, ByVal NumberAnalysisThreads As Integer, Optional ByVal StiffCase As String = "") As Integer Implements cAnalyze.SetSolverOption_3
        Return ObjInner.SetSolverOption_3(SolverType, SolverProcessType, NumberParallelRuns, ResponseFileSizeMaxMB, NumberAnalysisThreads, StiffCase)
    End Function
    ''' <summary>
    ''' SourceFileName has no modifier, so VB.NET passes it ByVal by default.
    ''' </summary>
    Function MergeAnalysisResults(SourceFileName As String) As Integer Implements cAnalyze.MergeAnalysisResults
        Return ObjInner.MergeAnalysisResults(SourceFileName)
    End Function
    ''' <summary>
    ''' UseMemoryMappedFilesForResponseRecovery is an Integer, not a Boolean, and is forwarded
    ''' without conversion in both directions.
    ''' </summary>
    Function GetDesignResponseOption(ByRef NumberDesignThreads As Integer, ByRef NumberResponseRecoveryThreads As Integer, ByRef UseMemoryMappedFilesForResponseRecovery As Integer, ByRef ModelDifferencesOKWhenMergingResults As Boolean) As Integer Implements cAnalyze.GetDesignResponseOption
        Return ObjInner.GetDesignResponseOption(NumberDesignThreads, NumberResponseRecoveryThreads, UseMemoryMappedFilesForResponseRecovery, ModelDifferencesOKWhenMergingResults)
    End Function
    Function SetDesignResponseOption(ByVal NumberDesignThreads As Integer, ByVal NumberResponseRecoveryThreads As Integer, ByVal UseMemoryMappedFilesForResponseRecovery As Integer, ByVal ModelDifferencesOKWhenMergingResults As Boolean) As Integer Implements cAnalyze.SetDesignResponseOption
        Return ObjInner.SetDesignResponseOption(NumberDesignThreads, NumberResponseRecoveryThreads, UseMemoryMappedFilesForResponseRecovery, ModelDifferencesOKWhenMergingResults)
    End Function
    ''' <summary>
    ''' Wraps an object the caller already holds, which is handed to the base class untouched.
    ''' </summary>
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' Builds the wrapper from a channel name instead of an object, and the base class decides what
    ''' to do with that name.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub
End Class
