Imports System.Runtime.InteropServices

<Guid("2E13D699-3655-4553-9EAC-B48216F9D46B")>
Public Interface cSpandrelLabel

    <DispId(1)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    <DispId(2)>
    Function Delete(ByVal Name As String) As Integer

    <DispId(3)>
    Function GetSpandrel(ByVal Name As String, ByRef IsMultiStory As Boolean) As Integer

    ''' <summary>
    ''' MyName and IsMultiStory are read at matching indexes, one pair per label.
    ''' </summary>
    <DispId(4)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef IsMultiStory() As Boolean) As Integer

    ''' <summary>
    ''' All the arrays come back together, indexed alike over NumberStories entries. StoryName(i)
    ''' names the story for Length(i), NumAreaObj(i), NumLineObj(i), the left and right depth and
    ''' thickness, MatProp(i) and both sets of CG coordinates.
    ''' </summary>
    <DispId(5)>
    Function GetSectionProperties(ByVal Name As String, ByRef NumberStories As Integer, ByRef StoryName() As String, ByRef NumAreaObj() As Integer, ByRef NumLineObj() As Integer, ByRef Length() As Double, ByRef DepthLeft() As Double, ByRef ThickLeft() As Double, ByRef DepthRight() As Double, ByRef ThickRight() As Double, ByRef MatProp() As String, ByRef CGLeftX() As Double, ByRef CGLeftY() As Double, ByRef CGLeftZ() As Double, ByRef CGRightX() As Double, ByRef CGRightY() As Double, ByRef CGRightZ() As Double) As Integer

    <DispId(6)>
    Function SetSpandrel(ByVal Name As String, ByVal IsMultiStory As Boolean) As Integer

End Interface
