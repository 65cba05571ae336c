' Declares the COM contract for grid systems: renaming, counting, deleting and listing them,
' reading or writing their origin and rotation, and reading their grid lines. GetGridSys and
' SetGridSys exchange only x, y and RZ. The _2, Cartesian and Cylindrical getters add line data as
' a count per direction plus arrays of IDs, ordinates, visibility flags and bubble locations.
' GetGridSysType and GetNameTypeList return the type as a string.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("8CE65D2B-F765-4206-8A1F-CA40AFE31049")> _
Public Interface cGridSys
    
    <System.Runtime.InteropServices.DispId(1)> _
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(2)> _
    Function Count() As Integer
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function Delete(ByVal Name As String) As Integer
    
    <System.Runtime.InteropServices.DispId(4)> _
    Function GetGridSys(ByVal Name As String, ByRef x As Double, ByRef y As Double, ByRef RZ As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(5)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
    ''' <summary>
    ''' Unlike the frame version, this takes no IsGlobal option, and the length of Value is set by
    ''' the callee.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(6)> _
    Function GetTransformationMatrix(ByVal Name As String, ByRef Value() As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(7)> _
    Function SetGridSys(ByVal Name As String, ByVal x As Double, ByVal y As Double, ByVal RZ As Double) As Integer
    
    ''' <summary>
    ''' Both line counts come first, then the X and Y arrays alternate (IDX, IDY, OrdinateX,
    ''' OrdinateY and so on). Each X array is sized by NumXLines and each Y array by NumYLines.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetGridSys_2(ByVal Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef GridSysType As String, ByRef NumXLines As Integer, ByRef NumYLines As Integer, ByRef GridLineIDX() As String, ByRef GridLineIDY() As String, ByRef OrdinateX() As Double, ByRef OrdinateY() As Double, ByRef VisibleX() As Boolean, ByRef VisibleY() As Boolean, ByRef BubbleLocX() As String, ByRef BubbleLocY() As String) As Integer
    
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetGridSysType(ByVal Name As String, ByRef GridSysType As String) As Integer
    
    ''' <summary>
    ''' NumberNames sizes GridSysName and GridSysType, which are read in step.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(10)> _
    Function GetNameTypeList(ByRef  NumberNames As Integer, ByRef GridSysName() As String, ByRef GridSysType() As String) As Integer
    
    ''' <summary>
    ''' Each direction comes back as a block: its count, then its ID, ordinate, visibility and
    ''' bubble-location arrays. General lines carry two endpoints each (GenOrdX1, GenOrdY1,
    ''' GenOrdX2, GenOrdY2) instead of one ordinate. The story range and display settings precede
    ''' the blocks.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(11)> _
    Function GetGridSysCartesian(ByVal Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef StoryRangeIsDefault As Boolean, ByRef TopStory As String, ByRef BottomStory As String, ByRef BubbleSize As Double, ByRef GridColor As Integer, ByRef NumXLines As Integer, ByRef GridLineIDX() As String, ByRef OrdinateX() As Double, ByRef VisibleX() As Boolean, ByRef BubbleLocX() As String, ByRef NumYLines As Integer, ByRef GridLineIDY() As String, ByRef OrdinateY() As Double, ByRef VisibleY() As Boolean, ByRef BubbleLocY() As String, ByRef NumGenLines As Integer, ByRef GridLineIDGen() As String, ByRef GenOrdX1() As Double, ByRef GenOrdY1() As Double, ByRef GenOrdX2() As Double, ByRef GenOrdY2() As Double, ByRef VisibleGen() As Boolean, ByRef BubbleLocGen() As String) As Integer
    
    ''' <summary>
    ''' This uses the same block layout as GetGridSysCartesian, with R and T directions in place of
    ''' X and Y and no general-line block.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(12)> _
    Function GetGridSysCylindrical(ByVal Name As String, ByRef Xo As Double, ByRef Yo As Double, ByRef RZ As Double, ByRef StoryRangeIsDefault As Boolean, ByRef TopStory As String, ByRef BottomStory As String, ByRef BubbleSize As Double, ByRef GridColor As Integer, ByRef NumRLines As Integer, ByRef GridLineIDR() As String, ByRef OrdinateR() As Double, ByRef VisibleR() As Boolean, ByRef BubbleLocR() As String, ByRef NumTLines As Integer, ByRef GridLineIDT() As String, ByRef OrdinateT() As Double, ByRef VisibleT() As Boolean, ByRef BubbleLocT() As String) As Integer
    
End Interface
