Imports System.Runtime.InteropServices

<Guid("C48971A1-9831-4303-B7CD-CEE0B4B38865")>
Public Interface cStory

    ''' <summary>
    ''' Each single-story getter takes the story's Name and returns one value ByRef.
    ''' </summary>
    <DispId(1)>
    Function GetElevation(ByVal Name As String, ByRef Elevation As Double) As Integer

    <DispId(2)>
    Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer

    <DispId(3)>
    Function GetHeight(ByVal Name As String, ByRef Height As Double) As Integer

    <DispId(4)>
    Function GetMasterStory(ByVal Name As String, ByRef IsMasterStory As Boolean) As Integer

    <DispId(5)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    ''' <summary>
    ''' IsMasterStory comes back here as well as from GetMasterStory, beside the SimilarToStory
    ''' name.
    ''' </summary>
    <DispId(6)>
    Function GetSimilarTo(ByVal Name As String, ByRef IsMasterStory As Boolean, ByRef SimilarToStory As String) As Integer

    <DispId(7)>
    Function GetSplice(ByVal Name As String, ByRef SpliceAbove As Boolean, ByRef SpliceHeight As Double) As Integer

    ''' <summary>
    ''' GetStories fills one array per story attribute, each with NumberStories entries, matching
    ''' the single-story getters above.
    ''' </summary>
    <DispId(8)>
    Function GetStories(ByRef NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryElevations() As Double, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double) As Integer

    <DispId(9)>
    Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer

    <DispId(10)>
    Function SetElevation(ByVal Name As String, ByVal Elevation As Double) As Integer

    <DispId(11)>
    Function SetHeight(ByVal Name As String, ByVal Height As Double) As Integer

    <DispId(12)>
    Function SetMasterStory(ByVal Name As String, ByVal IsMasterStory As Boolean) As Integer

    <DispId(13)>
    Function SetSimilarTo(ByVal Name As String, ByVal SimilarToStory As String) As Integer

    ''' <summary>
    ''' SetSplice sets both values at once, mirroring the two outputs of GetSplice.
    ''' </summary>
    <DispId(14)>
    Function SetSplice(ByVal Name As String, ByVal SpliceAbove As Boolean, ByVal SpliceHeight As Double) As Integer

    ''' <summary>
    ''' SetStories takes both elevations and heights for every story and has no count argument, so
    ''' the arrays alone carry the number of stories.
    ''' </summary>
    <DispId(15)>
    Function SetStories(ByVal StoryNames() As String, ByVal StoryElevations() As Double, ByVal StoryHeights() As Double, ByVal IsMasterStory() As Boolean, ByVal SimilarToStory() As String, ByVal SpliceAbove() As Boolean, ByVal SpliceHeight() As Double) As Integer

    ''' <summary>
    ''' GetStories_2 adds BaseElevation before the count and a color array after SpliceHeight; the
    ''' other outputs keep the order used by GetStories.
    ''' </summary>
    <DispId(16)>
    Function GetStories_2(ByRef BaseElevation As Double, ByRef NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryElevations() As Double, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double, ByRef color() As Integer) As Integer

    ''' <summary>
    ''' SetStories_2 takes BaseElevation and an explicit NumberStories and passes heights but no
    ''' StoryElevations array, unlike SetStories; its arrays are declared ByRef.
    ''' </summary>
    <DispId(17)>
    Function SetStories_2(ByVal BaseElevation As Double, ByVal NumberStories As Integer, ByRef StoryNames() As String, ByRef StoryHeights() As Double, ByRef IsMasterStory() As Boolean, ByRef SimilarToStory() As String, ByRef SpliceAbove() As Boolean, ByRef SpliceHeight() As Double, ByRef color() As Integer) As Integer

End Interface
