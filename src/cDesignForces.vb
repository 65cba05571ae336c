Imports System.Runtime.InteropServices

''' <summary>
''' Design forces, reached through cDesignResults.DesignForces. The beam, brace and column getters
''' share one signature: a Name with an optional ItemType, and rows of FrameName, ComboName and a
''' numeric Station. The pier and spandrel getters instead take a label and a story name and have no
''' ItemType. They return Location as a String rather than a numeric Station, so code that reads
''' both families must treat that field differently.
''' </summary>
<Guid("F7469045-DA52-414A-B543-FD34EE6EC54F")>
Public Interface cDesignForces

	' This method returns the design forces for the specified frame elements
	' assigned to beam design groups in the load combinations.
	<DispId(1)>
	Function BeamDesignForces(ByVal Name As String, _
							  ByRef NumberResults As Integer, _
							  ByRef FrameName() As String, _
							  ByRef ComboName() As String, _
							  ByRef Station() As Double, _
							  ByRef P() As Double, _
							  ByRef V2() As Double, _
							  ByRef V3() As Double, _
							  ByRef T() As Double, _
							  ByRef M2() As Double, _
							  ByRef M3() As Double, _
							  Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' This method returns the design forces for the specified frame elements
	' assigned to design groups considered as braces in the load combinations.
	<DispId(2)>
	Function BraceDesignForces(ByVal Name As String, _
							   ByRef NumberResults As Integer, _
							   ByRef FrameName() As String, _
							   ByRef ComboName() As String, _
							   ByRef Station() As Double, _
							   ByRef P() As Double, _
							   ByRef V2() As Double, _
							   ByRef V3() As Double, _
							   ByRef T() As Double, _
							   ByRef M2() As Double, _
							   ByRef M3() As Double, _
							   Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' This method returns the design forces for the specified frame elements
	' assigned to column design groups in the load combinations.
	<DispId(3)>
	Function ColumnDesignForces(ByVal Name As String, _
								ByRef NumberResults As Integer, _
								ByRef FrameName() As String, _
								ByRef ComboName() As String, _
								ByRef Station() As Double, _
								ByRef P() As Double, _
								ByRef V2() As Double, _
								ByRef V3() As Double, _
								ByRef T() As Double, _
								ByRef M2() As Double, _
								ByRef M3() As Double, _
								Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

	' This function gets the design forces for an individual pier.
	<DispId(4)>
	Function PierDesignForces(ByVal InputPierLabel As String, _
							  ByVal InputStoryName As String, _
							  ByRef NumberResults As Integer, _
							  ByRef Story() As String, _
							  ByRef PierLabel() As String, _
							  ByRef ComboName() As String, _
							  ByRef Location() As String, _
							  ByRef P() As Double, _
							  ByRef V2() As Double, _
							  ByRef V3() As Double, _
							  ByRef T() As Double, _
							  ByRef M2() As Double, _
							  ByRef M3() As Double) As Integer

	' This function gets the design forces for an individual spandrel.
	<DispId(5)>
	Function SpandrelDesignForces(ByVal InputSpandrelLabel As String, _
								  ByVal InputStoryName As String, _
								  ByRef NumberResults As Integer, _
								  ByRef Story() As String, _
								  ByRef SpandrelLabel() As String, _
								  ByRef ComboName() As String, _
								  ByRef Location() As String, _
								  ByRef P() As Double, _
								  ByRef V2() As Double, _
								  ByRef V3() As Double, _
								  ByRef T() As Double, _
								  ByRef M2() As Double, _
								  ByRef M3() As Double) As Integer

End Interface
