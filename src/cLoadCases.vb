Imports System.Runtime.InteropServices

''' <summary>
''' Each case type gets its own read-only sub-object property, while names, counts, renames and
''' deletes are declared here. The DispIds fix each member's dispatch id for late-bound callers,
''' independent of declaration order.
''' </summary>
<Guid("19600796-F23E-4D02-B3A8-2C88ED84ABF7")>
Public Interface cLoadCases

    <DispId(1)>
    ReadOnly Property Buckling As cCaseBuckling

    <DispId(2)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    ''' <summary>
    ''' CaseType defaults to 0 here and in GetNameList, so both can be called without a case type.
    ''' </summary>
    <DispId(3)>
    Function Count(Optional ByVal CaseType As eLoadCaseType = 0) As Integer

    <DispId(4)>
    Function Delete(ByVal Name As String) As Integer

    <DispId(5)>
    ReadOnly Property DirHistLinear As cCaseDirectHistoryLinear

    <DispId(6)>
    ReadOnly Property DirHistNonlinear As cCaseDirectHistoryNonlinear

    ''' <summary>
    ''' NumberNames and MyName are both ByRef outputs; pass an array variable, since the callee may
    ''' replace the array.
    ''' </summary>
    <DispId(7)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional ByVal CaseType As eLoadCaseType = 0) As Integer

    ''' <summary>
    ''' Returns what GetTypeOAPI returns, CaseType and SubType, plus DesignType, DesignTypeOption
    ''' and Auto.
    ''' </summary>
    <DispId(8)>
    Function GetTypeOAPI_1(ByVal Name As String, ByRef CaseType As eLoadCaseType, ByRef SubType As Integer, ByRef DesignType As eLoadPatternType, ByRef DesignTypeOption As Integer, ByRef Auto As Integer) As Integer

    <DispId(9)>
    ReadOnly Property HyperStatic As cCaseHyperStatic

    <DispId(10)>
    ReadOnly Property ModalEigen As cCaseModalEigen

    <DispId(11)>
    ReadOnly Property ModalRitz As cCaseModalRitz

    <DispId(12)>
    ReadOnly Property ModHistLinear As cCaseModalHistoryLinear

    <DispId(13)>
    ReadOnly Property ModHistNonlinear As cCaseModalHistoryNonlinear

    <DispId(14)>
    ReadOnly Property ResponseSpectrum As cCaseResponseSpectrum

    ''' <summary>
    ''' DesignType is optional here and defaults to eLoadPatternType.Dead, unlike the ByRef
    ''' DesignType of GetTypeOAPI_1.
    ''' </summary>
    <DispId(15)>
    Function SetDesignType(ByVal Name As String, ByVal DesignTypeOption As Integer, Optional ByVal DesignType As eLoadPatternType = eLoadPatternType.Dead) As Integer

    <DispId(16)>
    ReadOnly Property StaticLinear As cCaseStaticLinear

    <DispId(17)>
    ReadOnly Property StaticNonlinear As cCaseStaticNonlinear

    <DispId(18)>
    ReadOnly Property StaticNonlinearStaged As cCaseStaticNonlinearStaged

    ''' <summary>
    ''' DispId 19 follows GetTypeOAPI_1's 8 only in declaration order; late-bound calls resolve by
    ''' the id.
    ''' </summary>
    <DispId(19)>
    Function GetTypeOAPI(ByVal Name As String, ByRef CaseType As eLoadCaseType, ByRef SubType As Integer) As Integer

End Interface
