Imports System.Runtime.InteropServices

''' <summary>
''' Composite beam design. Combos and groups are read back as a whole list (NumberItems plus MyName)
''' but set one name at a time with a Selected flag. Changing a selection of several names therefore
''' takes one Set call per name. SetTargetDispl and SetTargetPeriod take NumberItems by value,
''' separately from the ByRef arrays. Active defaults to True when setting and comes back ByRef when
''' getting. Period targets carry a single ModalCase String for all the Mode and Period entries,
''' while displacement targets carry a LoadCase per entry. DispIds run from 6 to 28 and do not
''' follow declaration order; GetResultsAvailable is 28 but is declared seventh. Numbers must stay
''' as they are for late-bound callers. GetResultsAvailable returns Boolean, unlike the
''' Integer-returning functions around it.
''' </summary>
<Guid("B80FC69C-D3B1-4B01-9E15-CF7D14DF8A38")>
Public Interface cDesignCompositeBeam

	' DeleteResults() - Deletes all composite beam design and check results.
	<DispId(6)>
	Function DeleteResults() As Integer

	' GetCode() - Gets the current composite beam design code.
	<DispId(8)>
	Function GetCode(ByRef CodeName As String) As Integer

	' GetComboDeflection() - Gets the combos selected for deflection check for
	' composite beam design.
	<DispId(9)>
	Function GetComboDeflection(ByRef NumberItems As Integer, _
								ByRef MyName() As String) As Integer

	' GetComboStrength() - Gets the combos selected for strength design for
	' composite beam design.
	<DispId(10)>
	Function GetComboStrength(ByRef NumberItems As Integer, _
							  ByRef MyName() As String) As Integer

	' GetDesignSection() - Gets the name of the composite beam section property
	' assigned to the specified frame object.
	<DispId(11)>
	Function GetDesignSection(ByVal Name As String, _
							  ByRef PropName As String) As Integer

	' GetGroup() - Gets the selected groups for composite beam design.
	<DispId(12)>
	Function GetGroup(ByRef NumberItems As Integer, _
					  ByRef MyName() As String) As Integer

	' GetResultsAvailable() - Checks for the availability of composite beam
	' design analysis results.
	<DispId(28)>
	Function GetResultsAvailable() As Boolean

	' GetSummaryResults() - Retrieves the summary design responses for the
	' specified composite beam.
	<DispId(13)>
	Function GetSummaryResults(ByVal Name As String, _
							   ByRef NumberItems As Integer, _
							   ByRef DesignSect() As String, _
							   ByRef BeamFy() As Double, _
							   ByRef StudDia() As Double, _
							   ByRef StudLayout() As String, _
							   ByRef BeamShored() As Boolean, _
							   ByRef BeamCamber() As Double, _
							   ByRef PassFail() As String, _
							   ByRef ReacLeft() As Double, _
							   ByRef ReacRt() As Double, _
							   ByRef MMaxNeg() As Double, _
							   ByRef MMaxPos() As Double, _
							   ByRef PCC() As Double, _
							   ByRef OverallRatio() As Double, _
							   ByRef StudRatio() As Double, _
							   ByRef StrPMRat() As Double, _
							   ByRef ConstPMRat() As Double, _
							   ByRef StrShrRat() As Double, _
							   ByRef ConShrRat() As Double, _
							   ByRef PCDLDfRat() As Double, _
							   ByRef SDLDfRat() As Double, _
							   ByRef LLDfRat() As Double, _
							   ByRef TotCamDfRat() As Double, _
							   ByRef FreqRat() As Double, _
							   ByRef MDampRat() As Double, _
							   Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' GetTargetDispl() - Returns the global displacement targets for composite
	' beam design.
	<DispId(14)>
	Function GetTargetDispl(ByRef NumberItems As Integer, _
							ByRef LoadCase() As String, _
							ByRef Point() As String, _
							ByRef Displ() As Double, _
							ByRef Active As Boolean) As Integer

	' GetTargetPeriod() - Returns the modal period targets for composite beam design.
	<DispId(15)>
	Function GetTargetPeriod(ByRef NumberItems As Integer, _
							 ByRef ModalCase As String, _
							 ByRef Mode() As Integer, _
							 ByRef Period() As Double, _
							 ByRef Active As Boolean) As Integer

	' ResetOverwrites() - Resets composite beam design overwrites to their default values.
	<DispId(16)>
	Function ResetOverwrites() As Integer

	' SetAutoSelectNull() - Sets the auto select section to null for the specified
	' composite beam objects.
	<DispId(17)>
	Function SetAutoSelectNull(ByVal Name As String, _
							   Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' SetCode() - Sets the composite beam design code.
	<DispId(18)>
	Function SetCode(ByVal CodeName As String) As Integer

	' SetComboDeflection() - Sets the combos selected for deflection check for composite beam design.
	<DispId(19)>
	Function SetComboDeflection(ByVal Name As String, _
								ByVal Selected As Boolean) As Integer

	' SetComboStrength() - Sets the combos selected for strength design for composite beam design.
	<DispId(20)>
	Function SetComboStrength(ByVal Name As String, _
							  ByVal Selected As Boolean) As Integer

	' SetDesignSection() - Assigns the design section for the specified composite
	' beam objects.
	<DispId(21)>
	Function SetDesignSection(ByVal Name As String, _
							  ByVal PropName As String, _
							  ByVal LastAnalysis As Boolean, _
							  Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' SetGroup() - Sets the group to be designed or verified during the composite beam design.
	<DispId(22)>
	Function SetGroup(ByVal Name As String, _
					  ByVal Selected As Boolean) As Integer

	' SetTargetDispl() - Sets the input global displacement targets for composite beam design.
	<DispId(23)>
	Function SetTargetDispl(ByVal NumberItems As Integer, _
							ByRef LoadCase() As String, _
							ByRef Point() As String, _
							ByRef Displ() As Double, _
							Optional ByVal Active As Boolean = True) As Integer

	' SetTargetPeriod() - Sets the input modal period targets for composite beam design.
	<DispId(24)>
	Function SetTargetPeriod(ByVal NumberItems As Integer, _
							 ByVal ModalCase As String, _
							 ByRef Mode() As Integer, _
							 ByRef Period() As Double, _
							 Optional ByVal Active As Boolean = True) As Integer

	' StartDesign() - Starts the composite beam design.
	<DispId(25)>
	Function StartDesign() As Integer

	' VerifyPassed() - Checks if all the designed members passed.
	<DispId(26)>
	Function VerifyPassed(ByRef NumberItems As Integer, _
						  ByRef N1 As Integer, _
						  ByRef N2 As Integer, _
						  ByRef MyName() As String) As Integer

	' VerifySections() - Returns the section names which were not passed
	' during a composite beam design.
	<DispId(27)>
	Function VerifySections(ByRef NumberItems As Integer, _
							ByRef MyName() As String) As Integer

End Interface
