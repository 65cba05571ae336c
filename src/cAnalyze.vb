' Declares the COM interface for driving an analysis: building the analysis model, running it,
' deleting or merging results, flagging which cases run, getting and setting active degrees of
' freedom, reshaping undeformed geometry from results, and reading and writing solver and
' design-response options. Every function returns an Integer, and getters return their data
' through ByRef parameters.
Option Strict Off
Option Explicit On


Imports System.Runtime.InteropServices
''' <summary>
''' This GUID is the interface's identity for every COM client, so changing it breaks all existing
''' bindings.
''' </summary>
<Guid("90E7C3E4-5D56-40A2-BA97-3979CFF08ADC")>
Public Interface cAnalyze
	
	<DispId(1)>
	Function CreateAnalysisModel() As Integer
	
	''' <summary>
	''' All is optional and passes False when omitted. SetRunCaseFlag takes the same optional All as
	''' its last argument.
	''' </summary>
	<DispId(2)>
	Function DeleteResults(ByVal Name As String, Optional ByVal All As Boolean = False) As Integer
	
	<DispId(3)>
	Function GetActiveDOF(ByRef DOF As Boolean()) As Integer
	
	''' <summary>
	''' Returns a NumberItems count with CaseName and Integer Status arrays. GetRunCaseFlag has the
	''' same shape with a Boolean Run array.
	''' </summary>
	<DispId(4)>
	Function GetCaseStatus(ByRef NumberItems As Integer, ByRef CaseName As String(), ByRef Status As Integer()) As Integer
	
	<DispId(5)>
	Function GetRunCaseFlag(ByRef NumberItems As Integer, ByRef CaseName As String(), ByRef Run As Boolean()) As Integer
	
	''' <summary>
	''' The solver options come in four Get/Set pairs, each under its own DispIds: this base pair
	''' and the _1, _2 and _3 variants. The _1 variant adds SolverProcessType. The _2 variant drops
	''' Force32BitSolver and adds NumberParallelRuns. The _3 variant further adds
	''' ResponseFileSizeMaxMB and NumberAnalysisThreads.
	''' </summary>
	<DispId(6)>
	Function GetSolverOption(ByRef SolverType As Integer, ByRef Force32BitSolver As Boolean, ByRef StiffCase As String) As Integer
	
	<DispId(7)>
	Function GetSolverOption_1(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef Force32BitSolver As Boolean, ByRef StiffCase As String) As Integer
	
	''' <summary>
	''' When omitted, Stage passes -1 and Original passes False.
	''' </summary>
	<DispId(8)>
	Function ModifyUndeformedGeometry(ByVal CaseName As String, ByVal SF As Double, Optional ByVal Stage As Integer = -1, Optional ByVal Original As Boolean = False) As Integer
	
	<DispId(9)>
	Function RunAnalysis() As Integer
	
	<DispId(10)>
	Function SetActiveDOF(ByRef DOF As Boolean()) As Integer
	
	<DispId(11)>
	Function SetRunCaseFlag(ByVal Name As String, ByVal Run As Boolean, Optional ByVal All As Boolean = False) As Integer
	
	''' <summary>
	''' StiffCase is optional on every Set variant. On the Get variants it is a ByRef output.
	''' </summary>
	<DispId(12)>
	Function SetSolverOption(ByVal SolverType As Integer, ByVal Force32BitSolver As Boolean, Optional ByVal StiffCase As String = "") As Integer
	
	<DispId(13)>
	Function SetSolverOption_1(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal Force32BitSolver As Boolean, Optional ByVal StiffCase As String = "") As Integer
	
	''' <summary>
	''' The mode-shape variant takes a Mode number, a MaxDispl and an Integer Direction instead of a
	''' scale factor and stage. Original again defaults to False.
	''' </summary>
	<DispId(14)>
	Function ModifyUndeformedGeometryModeShape(ByVal CaseName As String, ByVal Mode As Integer, ByVal MaxDispl As Double, ByVal Direction As Integer, Optional ByVal Original As Boolean = False) As Integer
	
	<DispId(15)>
	Function GetSolverOption_2(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef NumberParallelRuns As Integer, ByRef StiffCase As String) As Integer
	
	<DispId(16)>
	Function SetSolverOption_2(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal NumberParallelRuns As Integer, Optional ByVal StiffCase As String = "") As Integer
	
	<DispId(17)>
	Function MergeAnalysisResults(ByVal SourceFileName As String) As Integer
	
	<DispId(18)>
	Function GetSolverOption_3(ByRef SolverType As Integer, ByRef SolverProcessType As Integer, ByRef NumberParallelRuns As Integer, ByRef ResponseFileSizeMaxMB As Integer, ByRef NumberAnalysisThreads As Integer, ByRef StiffCase As String) As Integer
	
	<DispId(19)>
	Function SetSolverOption_3(ByVal SolverType As Integer, ByVal SolverProcessType As Integer, ByVal NumberParallelRuns As Integer, ByVal ResponseFileSizeMaxMB As Integer, ByVal NumberAnalysisThreads As Integer, Optional ByVal StiffCase As String = "") As Integer
	
	''' <summary>
	''' Four ByRef outputs are returned: two thread counts, an Integer memory-mapped-file setting,
	''' and a Boolean for merging. SetDesignResponseOption takes the same four values ByVal, none of
	''' them optional.
	''' </summary>
	<DispId(20)>
	Function GetDesignResponseOption(ByRef NumberDesignThreads As Integer, ByRef NumberResponseRecoveryThreads As Integer, ByRef UseMemoryMappedFilesForResponseRecovery As Integer, ByRef ModelDifferencesOKWhenMergingResults As Boolean) As Integer
	
	<DispId(21)>
	Function SetDesignResponseOption(ByVal NumberDesignThreads As Integer, ByVal NumberResponseRecoveryThreads As Integer, ByVal UseMemoryMappedFilesForResponseRecovery As Integer, ByVal ModelDifferencesOKWhenMergingResults As Boolean) As Integer
	
End Interface
