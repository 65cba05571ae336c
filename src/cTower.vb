Imports System.Runtime.InteropServices

<Guid("8E82865D-F7AF-4AD4-8F3F-2FA32AF2B45C")>
Public Interface cTower

    <DispId(1)>
    Function AddCopyOfTower(ByVal TowerName As String, ByVal NewTowerName As String) As Integer

    ''' <summary>
    ''' Takes a story count and two heights, one typical and one for the bottom story.
    ''' </summary>
    <DispId(2)>
    Function AddNewTower(ByVal TowerName As String, ByVal NumberStories As Integer, ByVal TypicalStoryHeight As Double, ByVal BotttomStoryHeight As Double) As Integer

    ''' <summary>
    ''' Combine defaults to True when omitted, and RetainedTower to the empty string.
    ''' </summary>
    <DispId(3)>
    Function AllowMultipleTowers(ByVal AllowMultTowers As Boolean, Optional ByVal RetainedTower As String = "", Optional ByVal Combine As Boolean = True) As Integer

    ''' <summary>
    ''' Associate must be passed, while AssocWithTower is optional.
    ''' </summary>
    <DispId(4)>
    Function DeleteTower(ByVal TowerName As String, ByVal Associate As Boolean, Optional ByVal AssocWithTower As String = "") As Integer

    ''' <summary>
    ''' GetActiveTower and SetActiveTower read and write the same tower name.
    ''' </summary>
    <DispId(5)>
    Function GetActiveTower(ByRef TowerName As String) As Integer

    <DispId(6)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <DispId(7)>
    Function RenameTower(ByVal TowerName As String, ByVal NewTowerName As String) As Integer

    <DispId(8)>
    Function SetActiveTower(ByVal TowerName As String) As Integer

End Interface
