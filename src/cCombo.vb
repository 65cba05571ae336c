''' <summary>
''' Declares the COM interface for load combinations. It adds and deletes combinations, generates
''' default design combinations for four material kinds, and reads or edits each combination's list
''' of named cases with their scale factors.
''' </summary>
<System.Runtime.InteropServices.Guid("A7358245-1148-4351-BBEA-B8C46781D7DD")> _
Public Interface cCombo

	<System.Runtime.InteropServices.DispId(1)> _
	Function Add(ByVal Name As String, ByVal ComboType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
	Function AddDesignDefaultCombos(ByVal DesignSteel As Boolean, ByVal DesignConcrete As Boolean, ByVal DesignAluminum As Boolean, ByVal DesignColdFormed As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function Delete(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
	Function DeleteCase(ByVal Name As String, ByVal CNameType As eCNameType, ByVal CName As String) As Integer

	<System.Runtime.InteropServices.DispId(8)> _
	Function GetCaseList(ByVal Name As String, ByRef NumberItems As Integer, ByRef CNameType() As eCNameType, ByRef CName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

	''' <summary>
	''' Each call supplies a single entry, with scalar CName and SF. CNameType is ByRef, so the
	''' callee may write back into the caller's variable.
	''' </summary>
	<System.Runtime.InteropServices.DispId(13)> _
	Function SetCaseList(ByVal Name As String, ByRef CNameType As eCNameType, ByVal CName As String, ByVal SF As Double) As Integer

	<System.Runtime.InteropServices.DispId(16)> _
	Function GetTypeOAPI(ByVal name As String, ByRef ComboType As Integer) As Integer

	''' <summary>
	''' Adds a ModeNumber array between CName and SF. SetCaseList_1 takes the matching scalar in the
	''' same position.
	''' </summary>
	<System.Runtime.InteropServices.DispId(18)> _
	Function GetCaseList_1(ByVal Name As String, ByRef NumberItems As Integer, ByRef CNameType() As eCNameType, ByRef CName() As String, ByRef ModeNumber() As Integer, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(19)> _
	Function SetCaseList_1(ByVal Name As String, ByRef CNameType As eCNameType, ByVal CName As String, ByVal ModeNumber As Integer, ByVal SF As Double) As Integer

	''' <summary>
	''' GetTypeCombo at DispId 12 and GetTypeOAPI at DispId 16 have the same signature, and each
	''' returns ComboType as an Integer.
	''' </summary>
	<System.Runtime.InteropServices.DispId(12)> _
	Function GetTypeCombo(ByVal Name As String, ByRef ComboType As Integer) As Integer
End Interface
