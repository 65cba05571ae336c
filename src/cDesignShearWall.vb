' Declares the COM-visible contract for reading shear wall design output: summary results for
' piers and for spandrels, area rebar data per pier leg and region, and pier and spandrel rebar
' preferences fetched one item at a time. Every method returns an Integer and passes its data back
' through ByRef parameters. Because the arrays are ByRef, the implementation can hand back arrays
' it sizes itself, so callers can pass unsized arrays. No result method takes a name, count or
' item-type input, so the caller cannot pick which piers or spandrels come back through arguments.
' The preference methods take an Integer Item and return its setting as a String in Value.
Imports System.Runtime.InteropServices

''' <summary>
''' The Guid fixes this interface's COM identity, and each DispId fixes the dispatch number that
''' late-bound clients use to find a member by name. Changing the Guid, renumbering a DispId, or
''' changing a member's parameter list or order breaks compiled COM clients built against this
''' layout. It does not matter that the members are listed in DispId order. A new member therefore
''' needs a DispId not yet used here; 1 through 5 are taken. Several outputs hold numbers as
''' Strings: Station on both summary methods, and StationLocation and LegID on GetRebar. Callers
''' must treat them as text, not as Double.
''' </summary>
<Guid("F1C53BF1-0357-4DAB-BB1B-EA1749ED14D2")>
Public Interface cDesignShearWall

    ' GetPierSummaryResults() - Retrieves the summary design responses for the
    ' specified pier.
    <DispId(1)>
    Function GetPierSummaryResults(ByRef Story() As String, _
                                   ByRef PierLabel() As String, _
                                   ByRef Station() As String, _
                                   ByRef DesignType() As String, _
                                   ByRef PierSecType() As String, _
                                   ByRef EdgeBar() As String, _
                                   ByRef EndBar() As String, _
                                   ByRef BarSpacing() As Double, _
                                   ByRef ReinfPercent() As Double, _
                                   ByRef CurrPercent() As Double, _
                                   ByRef DCRatio() As Double, _
                                   ByRef PierLeg() As String, _
                                   ByRef LegX1() As Double, _
                                   ByRef LegY1() As Double, _
                                   ByRef LegX2() As Double, _
                                   ByRef LegY2() As Double, _
                                   ByRef EdgeLeft() As Double, _
                                   ByRef EdgeRight() As Double, _
                                   ByRef AsLeft() As Double, _
                                   ByRef AsRight() As Double, _
                                   ByRef ShearAv() As Double, _
                                   ByRef StressCompLeft() As Double, _
                                   ByRef StressCompRight() As Double, _
                                   ByRef StressLimitLeft() As Double, _
                                   ByRef StressLimitRight() As Double, _
                                   ByRef CDepthLeft() As Double, _
                                   ByRef CLimitLeft() As Double, _
                                   ByRef CDepthRight() As Double, _
                                   ByRef CLimitRight() As Double, _
                                   ByRef InelasticRotDemand() As Double, _
                                   ByRef InelasticRotCapacity() As Double, _
                                   ByRef NormCompStress() As Double, _
                                   ByRef NormCompStressLimit() As Double, _
                                   ByRef CDepth() As Double, _
                                   ByRef BZoneL() As Double, _
                                   ByRef BZoneR() As Double, _
                                   ByRef BZoneLength() As Double, _
                                   ByRef WarnMsg() As String, _
                                   ByRef ErrMsg() As String) As Integer

    ' GetRebar() - Retrieves the area rebar information for a requested pier
    ' and rebar region.
    <DispId(2)>
    Function GetRebar(ByRef AreaObjName() As String, _
                      ByRef StoryName() As String, _
                      ByRef PierLabel() As String, _
                      ByRef StationLocation() As String, _
                      ByRef LegID() As String, _
                      ByRef LeftX1() As Double, _
                      ByRef LeftY1() As Double, _
                      ByRef RightX2() As Double, _
                      ByRef RightY2() As Double, _
                      ByRef Length() As Double, _
                      ByRef Thickness() As Double, _
                      ByRef fc() As Double, _
                      ByRef fy() As Double, _
                      ByRef fys() As Double, _
                      ByRef Flexural() As String, _
                      ByRef ShearAndConfinement() As String) As Integer

    ' GetSpandrelSummaryResults() - Retrieves the summary design responses for the
    ' specified spandrel.
    <DispId(3)>
    Function GetSpandrelSummaryResults(ByRef Story() As String, _
                                       ByRef Spandrel() As String, _
                                       ByRef Station() As String, _
                                       ByRef TopRebar() As Double, _
                                       ByRef TopRebarRatio() As Double, _
                                       ByRef TopRebarCombo() As String, _
                                       ByRef MuTop() As Double, _
                                       ByRef BotRebar() As Double, _
                                       ByRef BotRebarRatio() As Double, _
                                       ByRef BotRebarCombo() As String, _
                                       ByRef MuBot() As Double, _
                                       ByRef AVert() As Double, _
                                       ByRef AHorz() As Double, _
                                       ByRef ShearCombo() As String, _
                                       ByRef Vu() As Double, _
                                       ByRef ADiag() As Double, _
                                       ByRef ShearDiagCombo() As String, _
                                       ByRef VuDiag() As Double, _
                                       ByRef WarnMsg() As String, _
                                       ByRef ErrMsg() As String) As Integer

    ' GetRebarPrefsPier() - returns the pier rebar preferences
    <DispId(4)>
    Function GetRebarPrefsPier(ByVal Item As Integer, ByRef Value As String) As Integer

    ' GetRebarPrefsSpandrel() - returns the spandrel rebar preferences
    <DispId(5)>
    Function GetRebarPrefsSpandrel(ByVal Item As Integer, ByRef Value As String) As Integer

End Interface
