' Declares the COM contract for named cGenDispl items: adding one with an Integer type, renaming,
' counting, deleting and listing them, and attaching, reading and removing the points with their
' factors. CountPoint returns its count through a ByRef argument, not through its Integer result.
Imports System.Runtime.InteropServices
<System.Runtime.InteropServices.Guid("8A69B84B-5E5B-4F2C-BFA9-B7A558A9D310")> _
Public Interface cGenDispl
    
    <System.Runtime.InteropServices.DispId(1)> _
    Function Add(ByVal Name As String, ByVal MyType As Integer) As Integer
    
    <System.Runtime.InteropServices.DispId(2)> _
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(3)> _
    Function Count() As Integer
    
    <System.Runtime.InteropServices.DispId(4)> _
    Function CountPoint(ByVal Name As String, ByRef Count As Integer) As Integer
    
    <System.Runtime.InteropServices.DispId(5)> _
    Function Delete(ByVal Name As String) As Integer
    
    <System.Runtime.InteropServices.DispId(6)> _
    Function DeletePoint(ByVal Name As String, ByVal PointName As String) As Integer
    
    <System.Runtime.InteropServices.DispId(7)> _
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer
    
    ''' <summary>
    ''' NumberItems counts the entries in PointName and the six arrays U1, U2, U3, R1, R2 and R3,
    ''' read in step. SetPoint instead takes one point at a time, with its factors in the single SF
    ''' array.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(8)> _
    Function GetPoint(ByVal Name As String, ByRef NumberItems As Integer, ByRef PointName() As String, ByRef U1() As Double, ByRef U2() As Double, ByRef U3() As Double, ByRef R1() As Double, ByRef R2() As Double, ByRef R3() As Double) As Integer
    
    ''' <summary>
    ''' Two getters (GetTypeOAPI, GetTypeGenDispl) and two setters (SetType, SetTypeOAPI) share one
    ''' shape, Name plus an Integer MyType, and differ only in DispId.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(12)> _
    Function GetTypeOAPI(ByVal name As String, ByRef MyType As Integer) As Integer

    <System.Runtime.InteropServices.DispId(10)> _
    Function SetPoint(ByVal Name As String, ByVal PointName As String, ByRef SF() As Double) As Integer
    
    <System.Runtime.InteropServices.DispId(11)> _
    Function SetType(ByVal Name As String, ByVal MyType As Integer) As Integer
    
    <System.Runtime.InteropServices.DispId(13)> _
    Function SetTypeOAPI(ByVal Name As String, ByVal MyType As Integer) As Integer

    <System.Runtime.InteropServices.DispId(9)> _
    Function GetTypeGenDispl(ByVal Name As String, ByRef MyType As Integer) As Integer

End Interface
