' Declares the COM contract for named functions: renaming, converting, counting, deleting and
' listing them, reading their value arrays, and reaching the cFunctionRS and cFunctionTH
' interfaces through two read-only properties. FuncType defaults to 0 in both Count and
' GetNameList.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("36B7C3DB-1A91-41ED-B443-1A102383B731")> _
Public Interface cFunction
    
    <System.Runtime.InteropServices.DispId(1)> _
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(2)> _
    Function ConvertToUser(ByVal Name As String) As Integer
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function Count(Optional ByVal FuncType As Integer = 0) As Integer
    
    <System.Runtime.InteropServices.DispId(4)> _
    Function Delete(ByVal Name As String) As Integer
    
    ''' <summary>
    ''' The short DispId form compiles because the file imports System.Runtime.InteropServices.
    ''' These two properties return other interfaces rather than data.
    ''' </summary>
    <DispId(5)> _
    ReadOnly Property FuncRS() As cFunctionRS
    
    <DispId(6)> _
    ReadOnly Property FuncTH() As cFunctionTH
    
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional ByVal FuncType As Integer = 0) As Integer
    
    <System.Runtime.InteropServices.DispId(12)> _
    Function GetTypeOAPI(ByVal Name As String, ByRef FuncType As Integer, ByRef AddType As Integer) As Integer
    
    ''' <summary>
    ''' NumberItems sizes MyTime and Value, which are read in step by index.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(9)> _
    Function GetValues(ByVal Name As String, ByRef NumberItems As Integer, ByRef MyTime() As Double, ByRef Value() As Double) As Integer
    
End Interface
