Imports System.Runtime.InteropServices

<Guid("C651255E-7681-4A4D-B4E4-DEEFAE5A2DCB")>
Public Interface cSelect

    ''' <summary>
    ''' Omitting Deselect passes False.
    ''' </summary>
    <DispId(1)>
    Function All(Optional ByVal Deselect As Boolean = False) As Integer

    <DispId(2)>
    Function ClearSelection() As Integer

    ''' <summary>
    ''' ObjectType and ObjectName are read at the same index, NumberItems entries in all; ObjectType
    ''' is a plain Integer, not an enum.
    ''' </summary>
    <DispId(3)>
    Function GetSelected(ByRef NumberItems As Integer, ByRef ObjectType() As Integer, ByRef ObjectName() As String) As Integer

    <DispId(4)>
    Function Group(ByVal Name As String, Optional ByVal Deselect As Boolean = False) As Integer

    <DispId(5)>
    Function InvertSelection() As Integer

    <DispId(6)>
    Function PreviousSelection() As Integer

End Interface
