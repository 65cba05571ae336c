Imports System.Runtime.InteropServices

''' <summary>
''' Strip definitions, reached through cDesignConcreteSlab.DesignStrip. DispIds are not in
''' declaration order: GetGUID is 6 and GetNameList is 4. Late-bound callers dispatch by DispId, so
''' each number must stay fixed and unique even if members move. The interface is dual by default,
''' so early-bound callers bind by vtable slot, and slots follow declaration order. Moving or
''' removing a member therefore shifts every later slot. GetDesignStrip_1 takes an extra ByRef
''' DesignType ahead of the geometry arrays. GetDesignStrip keeps DispId 3 and its own signature, so
''' callers bound to it are unaffected.
''' </summary>
<Guid("B8CBFE5B-F426-4D0A-AEBF-F3A8E222849C")>
Public Interface cDesignStrip

    ' ChangeName() - Change the name of a strip.
    <DispId(1)>
    Function ChangeName(ByVal Name As String, _
                        ByVal NewName As String) As Integer

    ' Delete() - Delete a strip.
    <DispId(2)>
    Function Delete(ByVal Name As String) As Integer

    ' GetDesignStrip() - Returns the definitions for the specified design strip.
    <DispId(3)>
    Function GetDesignStrip(ByVal Name As String, _
                            ByRef Point() As String, _
                            ByRef GlobalX() As Double, _
                            ByRef GlobalY() As Double, _
                            ByRef GlobalZ() As Double, _
                            ByRef WBLeft() As Double, _
                            ByRef WBRight() As Double, _
                            ByRef WALeft() As Double, _
                            ByRef WARight() As Double, _
                            ByRef AutoWiden() As Boolean) As Integer

    ' GetGUID() - Get the GUID of the item.
    <DispId(6)>
    Function GetGUID(ByVal Name As String, _
                     ByRef GUID As String) As Integer

    ' GetNameList() - Gets a list of all design strips defined.
    <DispId(4)>
    Function GetNameList(ByRef NumberNames As Integer, _
                         ByRef MyName() As String) As Integer

    ' GetDesignStrip_1() - Returns the definitions for the specified design strip.
    <DispId(5)>
    Function GetDesignStrip_1(ByVal Name As String, _
                            ByRef DesignType As Integer, _
                            ByRef Point() As String, _
                            ByRef GlobalX() As Double, _
                            ByRef GlobalY() As Double, _
                            ByRef GlobalZ() As Double, _
                            ByRef WBLeft() As Double, _
                            ByRef WBRight() As Double, _
                            ByRef WALeft() As Double, _
                            ByRef WARight() As Double, _
                            ByRef AutoWiden() As Boolean) As Integer

    ' SetGUID() - Set the GUID of the item.
    <DispId(7)>
    Function SetGUID(ByVal Name As String, _
                     Optional ByVal GUID As String = "") As Integer

End Interface

''' <summary>
''' Slab design entry point. The Guid is the interface's COM identity, and clients bound to it no
''' longer resolve if it changes. None of the result getters take a name, story or count argument;
''' every array is a ByRef output. GetSummaryResultsFlexureAndShear and
''' GetSummaryResultsSpanDefinition both return StoryName, DesignStripName and SpanID arrays. These
''' are the only fields the two have in common, so span geometry and span results can only be
''' matched through them. GetFlexureAndShear returns rows by Station with GlobalX and GlobalY
''' instead of SpanID.
''' </summary>
<Guid("AD093A50-7FFD-42F8-B1DD-22FAA817917D")>
Public Interface cDesignConcreteSlab

    ' ACI318_14() - Returns the object for parameters specific to the selected design code.
    <DispId(1)>
    ReadOnly Property ACI318_14 As cDConcSlabACI318_14

    ' DesignStrip() - Returns the object for methods relating to Design Strips
    <DispId(2)>
    ReadOnly Property DesignStrip As cDesignStrip

    ' GetFlexureAndShear() - Retrieves the results for summary output for the load combinations that control.
    <DispId(3)>
    Function GetFlexureAndShear(ByRef StoryName() As String, _
                                ByRef DesignStripName() As String, _
                                ByRef Station() As Double, _
                                ByRef ConcWidth() As Double, _
                                ByRef FTopCombo() As String, _
                                ByRef FTopMoment() As Double, _
                                ByRef FTopArea() As Double, _
                                ByRef FTopAMin() As Double, _
                                ByRef FBotCombo() As String, _
                                ByRef FBotMoment() As Double, _
                                ByRef FBotArea() As Double, _
                                ByRef FBotAMin() As Double, _
                                ByRef AxialForce() As Double, _
                                ByRef VCombo() As String, _
                                ByRef VForce() As Double, _
                                ByRef VArea() As Double, _
                                ByRef Status() As String, _
                                ByRef GlobalX() As Double, _
                                ByRef GlobalY() As Double, _
                                ByRef Layer() As String) As Integer

    ' GetSummaryResultsFlexureAndShear() - Returns the slab flexural and shear design
    ' summary results for the selected design strips.
    <DispId(4)>
    Function GetSummaryResultsFlexureAndShear(ByRef StoryName() As String, _
                                              ByRef DesignStripName() As String, _
                                              ByRef SpanID() As String, _
                                              ByRef Location() As String, _
                                              ByRef FTopCombo() As String, _
                                              ByRef FTopMoment() As Double, _
                                              ByRef FTopArea() As Double, _
                                              ByRef FBotCombo() As String, _
                                              ByRef FBotMoment() As Double, _
                                              ByRef FBotArea() As Double, _
                                              ByRef VCombo() As String, _
                                              ByRef VForce() As Double, _
                                              ByRef VArea() As Double, _
                                              ByRef Status() As String, _
                                              ByRef Layer() As String) As Integer

    ' GetSummaryResultsSpanDefinition() - Returns the span definitions for
    ' summary design results for the selected design strips.
    <DispId(5)>
    Function GetSummaryResultsSpanDefinition(ByRef StoryName() As String, _
                                             ByRef DesignStripName() As String, _
                                             ByRef SpanID() As String, _
                                             ByRef SpanLength() As Double, _
                                             ByRef StartDist() As Double, _
                                             ByRef EndDist() As Double, _
                                             ByRef GlobalX1() As Double, _
                                             ByRef GlobalY1() As Double, _
                                             ByRef GlobalX2() As Double, _
                                             ByRef GlobalY2() As Double) As Integer

    ' StartSlabDesign() - Starts the design process for concrete slab elements.
    <DispId(6)>
    Function StartSlabDesign() As Integer

End Interface
