Imports System.Runtime.InteropServices

''' <summary>
''' Pier labels are addressed by Name; SetPier and GetPier take only that name.
''' </summary>
<Guid("C5FAB929-3EBE-4E6D-B67A-0C593C2F49F5")>
Public Interface cPierLabel

    <DispId(1)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    <DispId(2)>
    Function Delete(ByVal Name As String) As Integer

    <DispId(3)>
    Function GetPier(ByVal Name As String) As Integer

    ''' <summary>
    ''' NumberNames and MyName are filled together by the callee.
    ''' </summary>
    <DispId(4)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    ''' <summary>
    ''' Besides NumberStories, fifteen ByRef arrays come back, from StoryName through CGTopZ; pass
    ''' array variables for all of them.
    ''' </summary>
    <DispId(5)>
    Function GetSectionProperties(ByVal Name As String, ByRef NumberStories As Integer, ByRef StoryName() As String, ByRef AxisAngle() As Double, ByRef NumAreaObjs() As Integer, ByRef NumLineObjs() As Integer, ByRef WidthBot() As Double, ByRef ThicknessBot() As Double, ByRef WidthTop() As Double, ByRef ThicknessTop() As Double, ByRef MatProp() As String, ByRef CGBotX() As Double, ByRef CGBotY() As Double, ByRef CGBotZ() As Double, ByRef CGTopX() As Double, ByRef CGTopY() As Double, ByRef CGTopZ() As Double) As Integer

    ''' <summary>
    ''' The Integer result is the only output.
    ''' </summary>
    <DispId(6)>
    Function SetPier(ByVal Name As String) As Integer

End Interface
