Imports System.Runtime.InteropServices

''' <summary>
''' Steel frame design. The code-specific objects are read-only properties, one per design code,
''' with DispIds scattered between 3 and 73. High numbers (68 to 73) are interleaved with low ones,
''' so a DispId cannot be inferred from position, and each must stay fixed and unique for late-bound
''' callers. Declaration order is the vtable order for early-bound callers of this dual interface. A
''' new member can only go after the last one without shifting the others. Combos and groups follow
''' the same pattern as composite beam design: the whole list is read back, but names are set one
''' per call with a Selected flag. SetTargetDispl and SetTargetPeriod take the count by value and
''' the arrays ByRef, with Active defaulting to True. Period targets share one ModalCase for all
''' Mode entries. GetResultsAvailable returns Boolean, while the other functions return Integer.
''' </summary>
<Guid("A7A9681C-52C4-46EA-9E6E-8C33047E5F40")>
Public Interface cDesignSteel

    ' AISC360_05_IBC2006() - Returns the object for AISC360_05 IBC2006 code specific
    ' methods.
    <DispId(5)>
    ReadOnly Property AISC360_05_IBC2006 As cDStAISC360_05_IBC2006

    ' Canadian_S16_09() - Returns the object for Canadian S16-09 code specific
    ' methods.
    <DispId(13)>
    ReadOnly Property Canadian_S16_09 As cDStCanadian_S16_09

    ' DeleteResults() - Deletes all steel frame design and check results.
    <DispId(17)>
    Function DeleteResults() As Integer

    ' Eurocode_3_2005() - Returns the object for Eurocode 3-2005 code specific
    ' methods.
    <DispId(19)>
    ReadOnly Property Eurocode_3_2005 As cDStEurocode_3_2005

    ' GetCode() - Gets the current steel frame design code.
    <DispId(20)>
    Function GetCode(ByRef CodeName As String) As Integer

    ' GetComboDeflection() - Gets the combos selected for deflection check for
    ' steel frame design.
    <DispId(21)>
    Function GetComboDeflection(ByRef NumberItems As Integer, _
                                ByRef MyName() As String) As Integer

    ' GetComboStrength() - Gets the combos selected for strength design for
    ' steel frame design.
    <DispId(22)>
    Function GetComboStrength(ByRef NumberItems As Integer, _
                              ByRef MyName() As String) As Integer

    ' GetDesignSection() - Gets the name of the steel section property assigned
    ' to the specified frame object.
    <DispId(23)>
    Function GetDesignSection(ByVal Name As String, _
                              ByRef PropName As String) As Integer

    ' GetGroup() - Gets the selected groups for steel frame design.
    <DispId(24)>
    Function GetGroup(ByRef NumberItems As Integer, _
                      ByRef MyName() As String) As Integer

    ' GetResultsAvailable() - Checks for the availability of steel frame design
    ' analysis results.
    <DispId(65)>
    Function GetResultsAvailable() As Boolean

    ''' <summary>
    ''' Three summary getters coexist, each with its own DispId: GetSummaryResults (25),
    ''' GetSummaryResults_2 (47) and GetSummaryResults_3 (71). Changing one signature does not
    ''' affect callers of the others. This one returns a Ratio with an Integer RatioType for each
    ''' row, plus error and warning text. GetSummaryResults_2 has no FrameName and returns FrameType
    ''' as a String. GetSummaryResults_3 returns FrameName, and returns FrameType as an
    ''' eFrameDesignOrientation array. That parameter is written with the parentheses on the type,
    ''' which VB treats the same as parentheses on the parameter name. All three default ItemType to
    ''' eItemType.Objects.
    ''' </summary>
    <DispId(25)>
    Function GetSummaryResults(ByVal Name As String, _
                               ByRef NumberItems As Integer, _
                               ByRef FrameName() As String, _
                               ByRef Ratio() As Double, _
                               ByRef RatioType() As Integer, _
                               ByRef Location() As Double, _
                               ByRef ComboName() As String, _
                               ByRef ErrorSummary() As String, _
                               ByRef WarningSummary() As String, _
                               Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' GetTargetDispl() - Returns the global displacement targets for steel frame
    ' design.
    <DispId(26)>
    Function GetTargetDispl(ByRef NumberItems As Integer, _
                            ByRef LoadCase() As String, _
                            ByRef Point() As String, _
                            ByRef Displ() As Double, _
                            ByRef Active As Boolean) As Integer

    ' GetTargetPeriod() - Returns the modal period targets for steel frame design.
    <DispId(27)>
    Function GetTargetPeriod(ByRef NumberItems As Integer, _
                             ByRef ModalCase As String, _
                             ByRef Mode() As Integer, _
                             ByRef Period() As Double, _
                             ByRef Active As Boolean) As Integer

    ' ResetOverwrites() - Resets steel frame design overwrites to their default values.
    <DispId(33)>
    Function ResetOverwrites() As Integer

    ' SetAutoSelectNull() - Sets the auto select section to null for the specified
    ' steel frame objects.
    <DispId(34)>
    Function SetAutoSelectNull(ByVal Name As String, _
                               Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' SetCode() - Sets the steel frame design code.
    <DispId(35)>
    Function SetCode(ByVal CodeName As String) As Integer

    ' SetComboDeflection() - Sets the combos selected for deflection check for
    ' steel frame design.
    <DispId(36)>
    Function SetComboDeflection(ByVal Name As String, _
                                ByVal Selected As Boolean) As Integer

    ' SetComboStrength() - Sets the combos selected for strength design for steel
    ' frame design.
    <DispId(37)>
    Function SetComboStrength(ByVal Name As String, _
                              ByVal Selected As Boolean) As Integer

    ' SetDesignSection() - Assigns the design section for the specified frame objects.
    <DispId(38)>
    Function SetDesignSection(ByVal Name As String, _
                              ByVal PropName As String, _
                              ByVal LastAnalysis As Boolean, _
                              Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' SetGroup() - Sets the group to be designed or verified during the steel frame
    ' design.
    <DispId(39)>
    Function SetGroup(ByVal Name As String, _
                      ByVal Selected As Boolean) As Integer

    ' SetTargetDispl() - Sets the input global displacement targets for steel frame design.
    <DispId(40)>
    Function SetTargetDispl(ByVal NumberItems As Integer, _
                            ByRef LoadCase() As String, _
                            ByRef Point() As String, _
                            ByRef Displ() As Double, _
                            Optional ByVal Active As Boolean = True) As Integer

    ' SetTargetPeriod() - Sets the input modal period targets for steel frame design.
    <DispId(41)>
    Function SetTargetPeriod(ByVal NumberItems As Integer, _
                             ByVal ModalCase As String, _
                             ByRef Mode() As Integer, _
                             ByRef Period() As Double, _
                             Optional ByVal Active As Boolean = True) As Integer

    ' StartDesign() - Starts the steel frame design.
    <DispId(42)>
    Function StartDesign() As Integer

    ' VerifyPassed() - Checks if all the designed members passed.
    <DispId(45)>
    Function VerifyPassed(ByRef NumberItems As Integer, _
                          ByRef N1 As Integer, _
                          ByRef N2 As Integer, _
                          ByRef MyName() As String) As Integer

    ' VerifySections() - Returns the section names which were not passed during
    ' a steel frame design.
    <DispId(46)>
    Function VerifySections(ByRef NumberItems As Integer, _
                            ByRef MyName() As String) As Integer

    ' SP16_13330_2011() - Returns the object for SP16_13330_2011 code specific
    ' methods.
    <DispId(68)>
    ReadOnly Property SP16_13330_2011 As cDStSP16_13330_2011

    ' Canadian_S16_14() - Returns the object for Canadian S16-14 code specific
    ' methods.
    <DispId(72)>
    ReadOnly Property Canadian_S16_14 As cDStCanadian_S16_14

    ' Canadian_S16_19() - Returns the object for Canadian S16-19 code specific
    ' methods.
    <DispId(73)>
    ReadOnly Property Canadian_S16_19 As cDStCanadian_S16_19

    ' AISC_LRFD93() - Returns the object for AISC-LRFD 93 code specific methods.
    <DispId(3)>
    ReadOnly Property AISC_LRFD93 As cDStAISC_LRFD93

    ' Australian_AS4100_98() - Returns the object for AS4100-98 code specific methods.
    <DispId(9)>
    ReadOnly Property Australian_AS4100_98 As cDStAustralian_AS4100_98

    ' BS5950_2000() - Returns the object for BS5950-2000 code specific methods.
    <DispId(10)>
    ReadOnly Property BS5950_2000 As cDStBS5950_2000

    ' Chinese_2010() - Returns the object for Chinese 2010 code specific methods.
    <DispId(15)>
    ReadOnly Property Chinese_2010 As cDStChinese_2010

    ' Chinese_2018() - Returns the object for Chinese 2018 code specific methods.
    <DispId(70)>
    ReadOnly Property Chinese_2018 As cDStChinese_2018

    ' Indian_IS_800_2007() - Returns the object for IS-800 2007 code specific methods.
    <DispId(29)>
    ReadOnly Property Indian_IS_800_2007 As cDStIndian_IS_800_2007

    ' NewZealand_NZS3404_97() - Returns the object for NZS3404-97 code specific methods.
    <DispId(31)>
    ReadOnly Property NewZealand_NZS3404_97 As cDStNewZealand_NZS3404_97

    ' Italian_NTC_2008() - Returns the object for Italian NTC 2008 code specific methods.
    <DispId(60)>
    ReadOnly Property Italian_NTC_2008 As cDStItalianNTC2008S

    ' Italian_NTC_2018() - Returns the object for Italian NTC 2018 code specific methods.
    <DispId(69)>
    ReadOnly Property Italian_NTC_2018 As cDStItalianNTC2018S

    ' GetSummaryResults_2() Retrieves the results for summary Design Output
    ' details. This function requires additional output relative to GetSummaryResults().
    <DispId(47)>
    Function GetSummaryResults_2(ByVal Name As String, _
                                  ByRef NumberItems As Integer, _
                                  ByRef FrameType() As String, _
                                  ByRef DesignSect() As String, _
                                  ByRef Status() As String, _
                                  ByRef PMMCombo() As String, _
                                  ByRef PMMRatio() As Double, _
                                  ByRef PRatio() As Double, _
                                  ByRef MMajRatio() As Double, _
                                  ByRef MMinRatio() As Double, _
                                  ByRef VMajCombo() As String, _
                                  ByRef VMajRatio() As Double, _
                                  ByRef VMinCombo() As String, _
                                  ByRef VMinRatio() As Double, _
                                  Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' GetSummaryResults_3() Retrieves the results for summary Design Output
    ' details. This function requires additional output relative to GetSummaryResult_2().
    ' It adds Frame Name and Frame Type corresponding to Major And Minor Axis Orientation.
    <DispId(71)>
    Function GetSummaryResults_3(ByVal Name As String, _
                                  ByRef NumberItems As Integer, _
                                  ByRef FrameName() As String, _
                                  ByRef FrameType As eFrameDesignOrientation(), _
                                  ByRef DesignSect() As String, _
                                  ByRef Status() As String, _
                                  ByRef PMMCombo() As String, _
                                  ByRef PMMRatio() As Double, _
                                  ByRef PRatio() As Double, _
                                  ByRef MMajRatio() As Double, _
                                  ByRef MMinRatio() As Double, _
                                  ByRef VMajCombo() As String, _
                                  ByRef VMajRatio() As Double, _
                                  ByRef VMinCombo() As String, _
                                  ByRef VMinRatio() As Double, _
                                  Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

End Interface
