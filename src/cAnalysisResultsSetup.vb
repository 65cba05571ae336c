' Declares the COM options interface returned by cAnalysisResults.Setup, covering case and
' combination selection for output and several output options. DeselectAllCasesAndCombosForOutput
' takes DispId 1. The Get functions take DispIds 2 to 11 and return through ByRef parameters. The
' Set functions take DispIds 12 to 21 and accept ByVal values. Each of the ten Set functions has a
' Get with the same suffix.
Option Strict Off
Option Explicit On


Imports System.Runtime.InteropServices
''' <summary>
''' Clients locate the interface by this GUID, so changing it breaks every existing binding.
''' </summary>
<Guid("751DB83E-CF85-4179-B172-D8EFDCE7B056")>
Public Interface cAnalysisResultsSetup
	
	<DispId(1)>
	Function DeselectAllCasesAndCombosForOutput() As Integer
	
	<DispId(2)>
	Function GetCaseSelectedForOutput(ByVal Name As String, ByRef Selected As Boolean) As Integer
	
	<DispId(3)>
	Function GetComboSelectedForOutput(ByVal Name As String, ByRef Selected As Boolean) As Integer
	
	<DispId(4)>
	Function GetOptionBaseReactLoc(ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double) As Integer
	
	<DispId(5)>
	Function GetOptionBucklingMode(ByRef BuckModeStart As Integer, ByRef BuckModeEnd As Integer, ByRef BuckModeAll As Boolean) As Integer
	
	<DispId(6)>
	Function GetOptionDirectHist(ByRef Value As Integer) As Integer
	
	<DispId(7)>
	Function GetOptionModalHist(ByRef Value As Integer) As Integer
	
	<DispId(8)>
	Function GetOptionModeShape(ByRef ModeShapeStart As Integer, ByRef ModeShapeEnd As Integer, ByRef ModeShapesAll As Boolean) As Integer
	
	<DispId(9)>
	Function GetOptionMultiStepStatic(ByRef Value As Integer) As Integer
	
	<DispId(10)>
	Function GetOptionMultiValuedCombo(ByRef Value As Integer) As Integer
	
	<DispId(11)>
	Function GetOptionNLStatic(ByRef Value As Integer) As Integer
	
	''' <summary>
	''' Omitting Selected passes True. A caller must pass False explicitly to request the opposite.
	''' SetComboSelectedForOutput behaves the same way.
	''' </summary>
	<DispId(12)>
	Function SetCaseSelectedForOutput(ByVal Name As String, Optional ByVal Selected As Boolean = True) As Integer
	
	<DispId(13)>
	Function SetComboSelectedForOutput(ByVal Name As String, Optional ByVal Selected As Boolean = True) As Integer
	
	<DispId(14)>
	Function SetOptionBaseReactLoc(ByVal GX As Double, ByVal GY As Double, ByVal GZ As Double) As Integer
	
	''' <summary>
	''' BuckModeAll defaults to False when omitted. SetOptionModeShape treats ModeShapesAll the same
	''' way.
	''' </summary>
	<DispId(15)>
	Function SetOptionBucklingMode(ByVal BuckModeStart As Integer, ByVal BuckModeEnd As Integer, Optional ByVal BuckModeAll As Boolean = False) As Integer
	
	<DispId(16)>
	Function SetOptionDirectHist(ByVal Value As Integer) As Integer
	
	<DispId(17)>
	Function SetOptionModalHist(ByVal Value As Integer) As Integer
	
	<DispId(18)>
	Function SetOptionModeShape(ByVal ModeShapeStart As Integer, ByVal ModeShapeEnd As Integer, Optional ByVal ModeShapesAll As Boolean = False) As Integer
	
	<DispId(19)>
	Function SetOptionMultiStepStatic(ByVal Value As Integer) As Integer
	
	<DispId(20)>
	Function SetOptionMultiValuedCombo(ByVal Value As Integer) As Integer
	
	<DispId(21)>
	Function SetOptionNLStatic(ByVal Value As Integer) As Integer
	
End Interface
