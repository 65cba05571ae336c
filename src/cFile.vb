' Declares COM members to create, open, save and locate model files; DispIds, not declaration
' order, identify each member.
Imports System.Runtime.InteropServices

<Guid("5684E943-33CC-4D03-8AFE-8BBEFC56D4C9")> Public Interface cFile

    <DispId(3)> Function NewBlank() As Integer


    <DispId(1)> Function OpenFile(FileName As String) As Integer


    <DispId(2)> Function Save(Optional FileName As String = "") As Integer


    <DispId(11)> Function GetFilePath(ByRef FilePath As String) As Integer


    ''' <summary>
    ''' NewSteelDeck and NewGridOnly take identical story and grid parameters.
    ''' </summary>
    <DispId(5)> Function NewSteelDeck(NumberStorys As Integer, TypicalStoryHeight As Double, BottomStoryHeight As Double, NumberLinesX As Integer, NumberLinesY As Integer, SpacingX As Double, SpacingY As Double) As Integer


    <DispId(6)> Function NewGridOnly(NumberStorys As Integer, TypicalStoryHeight As Double, BottomStoryHeight As Double, NumberLinesX As Integer, NumberLinesY As Integer, SpacingX As Double, SpacingY As Double) As Integer

End Interface
