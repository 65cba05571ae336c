' Declares COM members to list, rename, delete, read and set named diaphragms with a semi-rigid
' flag.
Imports System.Runtime.InteropServices

<Guid("0597C1A0-A026-4DD7-92E0-833257F52803")> Public Interface cDiaphragm

    <DispId(1)> Function ChangeName(Name As String, NewName As String) As Integer


    <DispId(2)> Function Delete(Name As String) As Integer


    ''' <summary>
    ''' SemiRigid comes back ByRef; SetDiaphragm takes it by value.
    ''' </summary>
    <DispId(3)> Function GetDiaphragm(Name As String, ByRef SemiRigid As Boolean) As Integer


    <DispId(4)> Function GetNameList(ByRef NumberNames As Integer, ByRef MyName As String()) As Integer


    <DispId(5)> Function SetDiaphragm(Name As String, SemiRigid As Boolean) As Integer

End Interface
