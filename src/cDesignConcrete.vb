Imports System.Runtime.InteropServices

<Guid("3E3E4806-BB37-4D78-99A0-20436F21A0A8")>
Public Interface cDesignConcrete

    ' ACI318_08_IBC2009() - Returns the object for ACI318 08 IBC2009 code specific
    ' methods.
    <DispId(5)>
    ReadOnly Property ACI318_08_IBC2009 As cDCoACI318_08_IBC2009

    ' Eurocode_2_2004() - Returns the object for Eurocode 2-2004 code specific
    ' methods.
    <DispId(16)>
    ReadOnly Property Eurocode_2_2004 As cDCoEurocode_2_2004

    ' GetCode() - Gets the current concrete frame design code.
    <DispId(17)>
    Function GetCode(ByRef CodeName As String) As Integer

    ' GetDesignSection() - Gets the name of the concrete section property assigned
    ' to the specified frame object.
    <DispId(19)>
    Function GetDesignSection(ByVal Name As String, _
                              ByRef PropName As String) As Integer

    ' GetResultsAvailable() - Checks for the availability of concrete frame design
    ' analysis results.
    <DispId(48)>
    Function GetResultsAvailable() As Boolean

    ' GetSummaryResultsBeam() - Retrieves the results for summary Design Output
    ' for Beam Object Type.
    <DispId(20)>
    Function GetSummaryResultsBeam(ByVal Name As String, _
                                   ByRef NumberItems As Integer, _
                                   ByRef FrameName() As String, _
                                   ByRef Location() As Double, _
                                   ByRef TopCombo() As String, _
                                   ByRef TopArea() As Double, _
                                   ByRef BotCombo() As String, _
                                   ByRef BotArea() As Double, _
                                   ByRef VMajorCombo() As String, _
                                   ByRef VMajorArea() As Double, _
                                   ByRef TLCombo() As String, _
                                   ByRef TLArea() As Double, _
                                   ByRef TTCombo() As String, _
                                   ByRef TTArea() As Double, _
                                   ByRef ErrorSummary() As String, _
                                   ByRef WarningSummary() As String, _
                                   Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' GetSummaryResultsColumn() - Retrieves the results for summary Design Output
    ' for Column Object Type.
    <DispId(21)>
    Function GetSummaryResultsColumn(ByVal Name As String, _
                                     ByRef NumberItems As Integer, _
                                     ByRef FrameName() As String, _
                                     ByRef MyOption() As Integer, _
                                     ByRef Location() As Double, _
                                     ByRef PMMCombo() As String, _
                                     ByRef PMMArea() As Double, _
                                     ByRef PMMRatio() As Double, _
                                     ByRef VMajorCombo() As String, _
                                     ByRef AVMajor() As Double, _
                                     ByRef VMinorCombo() As String, _
                                     ByRef AVMinor() As Double, _
                                     ByRef ErrorSummary() As String, _
                                     ByRef WarningSummary() As String, _
                                     Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' GetSummaryResultsJoint() - Retrieves the results for summary Design Output
    ' for Joint Object Type.
    <DispId(22)>
    Function GetSummaryResultsJoint(ByVal Name As String, _
                                ByRef NumberItems As Integer, _
                                ByRef FrameName() As String, _
                                ByRef LCJSRatioMajor() As String, _
                                ByRef JSRatioMajor() As Double, _
                                ByRef LCJSRatioMinor() As String, _
                                ByRef JSRatioMinor() As Double, _
                                ByRef LCBCCRatioMajor() As String, _
                                ByRef BCCRatioMajor() As Double, _
                                ByRef LCBCCRatioMinor() As String, _
                                ByRef BCCRatioMinor() As Double, _
                                ByRef ErrorSummary() As String, _
                                ByRef WarningSummary() As String, _
                                Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' SetCode() - Sets the concrete frame design code.
    <DispId(30)>
    Function SetCode(ByVal CodeName As String) As Integer

    ' SetDesignSection() - Assigns the design section for the specified frame objects.
    <DispId(32)>
    Function SetDesignSection(ByVal Name As String, _
                              ByVal PropName As String, _
                              ByVal LastAnalysis As Boolean, _
                              Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' StartDesign() - Starts the concrete frame design.
    <DispId(34)>
    Function StartDesign() As Integer

    ' SP63_13330_2012 - Returns the object for SP63_13330_2012 code specific methods.
    <DispId(51)>
    ReadOnly Property SP63_13330_2012 As cDCoSP63133302011

    ' ACI318_14 - Returns the object for ACI318_14 code specific methods.
    <DispId(52)>
    ReadOnly Property ACI318_14 As cDCoACI318_14

    ' ACI318_19 - Returns the object for ACI318_19 code specific methods.
    <DispId(54)>
    ReadOnly Property ACI318_19 As cDCoACI318_19

    ' AS_3600_09 - Returns the object for AS_3600_09 code specific methods.
    <DispId(7)>
    ReadOnly Property AS_3600_09 As cDCoAS_3600_09

    ' BS8110_97 - Returns the object for BS8110_97 code specific methods.
    <DispId(9)>
    ReadOnly Property BS8110_97 As cDCoBS8110_97

    ' Chinese_2010 - Returns the object for Chinese_2010 code specific methods.
    <DispId(11)>
    ReadOnly Property Chinese_2010 As cDCoChinese_2010

    ' Indian_IS_456_2000 - Returns the object for Indian_IS_456_2000 code specific methods.
    <DispId(24)>
    ReadOnly Property Indian_IS_456_2000 As cDCoIndian_IS_456_2000

    ' GetRebarPrefsBeam() - returns the beam rebar preferences.
    <DispId(49)>
    Function GetRebarPrefsBeam(ByVal Item As Integer, ByRef Value As String) As Integer

    ' GetRebarPrefsColumn() - returns the column rebar preferences.
    <DispId(50)>
    Function GetRebarPrefsColumn(ByVal Item As Integer, ByRef Value As String) As Integer

    ' GetSummaryResultsBeam_2() - Retrieves the results for summary Design Output
    ' for Beam Object Type.
    <DispId(53)>
    Function GetSummaryResultsBeam_2(ByVal Name As String, _
                                   ByRef NumberItems As Integer, _
                                   ByRef FrameName() As String, _
                                   ByRef Location() As Double, _
                                   ByRef TopCombo() As String, _
                                   ByRef TopArea() As Double, _
                                   ByRef TopAreaReq() As Double, _
                                   ByRef TopAreaMin() As Double, _
                                   ByRef TopAreaProvided() As Double, _
                                   ByRef BotCombo() As String, _
                                   ByRef BotArea() As Double, _
                                   ByRef BotAreaReq() As Double, _
                                   ByRef BotAreaMin() As Double, _
                                   ByRef BotAreaProvided() As Double, _
                                   ByRef VmajorCombo() As String, _
                                   ByRef VmajorArea() As Double, _
                                   ByRef VmajorAreaReq() As Double, _
                                   ByRef VmajorAreaMin() As Double, _
                                   ByRef VmajorAreaProvided() As Double, _
                                   ByRef TLCombo() As String, _
                                   ByRef TLArea() As Double, _
                                   ByRef TTCombo() As String, _
                                   ByRef TTArea() As Double, _
                                   ByRef ErrorSummary() As String, _
                                   ByRef WarningSummary() As String, _
                                   Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

    ' AS_3600_2018 - Returns the object for AS_3600_2018 code specific methods.
    <DispId(55)>
    ReadOnly Property AS_3600_2018 As cDCoAS_3600_2018

    ' Mexican_RCDF_2017 - Returns the object for Mexican_RCDF_2017 code specific methods.
    <DispId(56)>
    ReadOnly Property Mexican_RCDF_2017 As cDCoMexican_RCDF_2017

    ' TS_500_2000_R2018 - Returns the object for TS_500_2000_R2018 code specific methods.
    <DispId(57)>
    ReadOnly Property TS_500_2000_R2018 As cDCoTS_500_2000_R2018

    ' GetSeismicFramingType() - Returns the design-specified seismic framing type
    ' for the specified concrete frame object(s).
    <DispId(58)>
    Function GetSeismicFramingType(ByVal Name As String, _
                               ByRef NumberItems As Integer, _
                               ByRef FrameName() As String, _
                               ByRef FramingType() As Integer, _
                               Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer

End Interface
