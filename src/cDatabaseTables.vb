' Declares a COM interface for reading and editing tables addressed by TableKey. Display getters
' hand back a table as an array, a CSV file, a CSV string or an XML string, narrowed by
' FieldKeyList and GroupName, while editing getters return the same kinds of output in the shapes
' the matching SetTableForEditing methods accept. ApplyEditedTables and CancelTableEditing take no
' table key or data at all. The remaining members read and write the load cases, combinations,
' patterns and output options selected for display, each getter mirroring its setter's parameters.
Option Explicit On
Option Strict On
Imports System.Runtime.InteropServices
<Guid("336B5859-2CF7-4C67-8A7B-41217E4E2C4A")>
Public Interface cDatabaseTables

'''<summary>
'''The functions in this class define the <see cref="cDatabaseTables"/> properties.
'''</summary>   


    <DispId(1)>
    Function ApplyEditedTables(ByVal FillImportLog As Boolean, ByRef NumFatalErrors As Integer,
        ByRef NumErrorMsgs As Integer, ByRef NumWarnMsgs As Integer, ByRef NumInfoMsgs As Integer,
        ByRef ImportLog As String) As Integer

    <DispId(2)>
    Function CancelTableEditing() As Integer

    ''' <summary>
    ''' TableVersion is returned alongside the field arrays, and NumberFields comes back with them
    ''' rather than being supplied.
    ''' </summary>
    <DispId(3)>
    Function GetAllFieldsInTable(ByVal TableKey As String, ByRef TableVersion As Integer,
        ByRef NumberFields As Integer, ByRef FieldKey() As String, ByRef FieldName() As String,
        ByRef Description() As String, ByRef UnitsString() As String,
        ByRef IsImportable() As Boolean) As Integer

    ''' <summary>
    ''' Same outputs as GetAvailableTables with one extra IsEmpty array.
    ''' </summary>
    <DispId(4)>
    Function GetAllTables(ByRef NumberTables As Integer, ByRef TableKey() As String,
        ByRef TableName() As String, ByRef ImportType() As Integer, ByRef IsEmpty() As Boolean) As Integer

    <DispId(5)>
    Function GetAvailableTables(ByRef NumberTables As Integer, ByRef TableKey() As String,
        ByRef TableName() As String, ByRef ImportType() As Integer) As Integer

    <DispId(6)>
    Function GetLoadCasesSelectedForDisplay(ByRef NumberSelectedLoadCases As Integer,
        ByRef LoadCaseList() As String) As Integer

    <DispId(7)>
    Function GetLoadCombinationsSelectedForDisplay(ByRef NumberSelectedLoadCombinations As Integer,
        ByRef LoadCombinationList() As String) As Integer

    <DispId(8)>
    Function GetLoadPatternsSelectedForDisplay(ByRef NumberSelectedLoadPatterns As Integer,
        ByRef LoadPatternList() As String) As Integer

    ''' <summary>
    ''' FieldKeyList is passed ByRef, so the caller's array may be written by the call;
    ''' FieldsKeysIncluded is a separate output from it.
    ''' </summary>
    <DispId(10)>
    Function GetTableForDisplayArray(ByVal TableKey As String, ByRef FieldKeyList() As String,
        ByVal GroupName As String, ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String,
        ByRef NumberRecords As Integer, ByRef TableData() As String) As Integer

    ''' <summary>
    ''' Takes a csvFilePath where the CSVString form takes ByRef text; sepChar defaults to a comma
    ''' in every CSV form here.
    ''' </summary>
    <DispId(11)>
    Function GetTableForDisplayCSVFile(ByVal TableKey As String, ByRef FieldKeyList() As String,
        ByVal GroupName As String, ByRef TableVersion As Integer, ByVal csvFilePath As String,
        Optional ByVal sepChar As String = ",") As Integer

    <DispId(12)>
    Function GetTableForDisplayCSVString(ByVal TableKey As String, ByRef FieldKeyList() As String,
        ByVal GroupName As String, ByRef TableVersion As Integer, ByRef csvString As String,
        Optional ByVal sepChar As String = ",") As Integer

    ''' <summary>
    ''' IncludeSchema is the only option this form adds over the CSV forms.
    ''' </summary>
    <DispId(13)>
    Function GetTableForDisplayXMLString(ByVal TableKey As String, ByRef FieldKeyList() As String,
        ByVal GroupName As String, ByVal IncludeSchema As Boolean, ByRef TableVersion As Integer,
        ByRef XMLTableData As String) As Integer

    ''' <summary>
    ''' Takes no FieldKeyList, unlike the display forms, and its TableVersion, FieldsKeysIncluded,
    ''' NumberRecords and TableData match SetTableForEditingArray's parameters in type and order.
    ''' </summary>
    <DispId(14)>
    Function GetTableForEditingArray(ByVal TableKey As String, ByVal GroupName As String,
        ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String, ByRef NumberRecords As Integer,
        ByRef TableData() As String) As Integer

    <DispId(15)>
    Function GetTableForEditingCSVFile(ByVal TableKey As String, ByVal GroupName As String,
        ByRef TableVersion As Integer, ByVal csvFilePath As String, Optional ByVal sepChar As String = ",") As Integer

    <DispId(16)>
    Function GetTableForEditingCSVString(ByVal TableKey As String, ByVal GroupName As String,
        ByRef TableVersion As Integer, ByRef csvString As String,
        Optional ByVal sepChar As String = ",") As Integer

    ''' <summary>
    ''' Takes the list with no count, unlike the matching getter, so the array length is the only
    ''' size passed; the same holds for the combination and pattern setters.
    ''' </summary>
    <DispId(17)>
    Function SetLoadCasesSelectedForDisplay(ByRef LoadCaseList() As String) As Integer

    <DispId(18)>
    Function SetLoadCombinationsSelectedForDisplay(ByRef LoadCombinationList() As String) As Integer

    <DispId(19)>
    Function SetLoadPatternsSelectedForDisplay(ByRef LoadPatternList() As String) As Integer

    ''' <summary>
    ''' TableVersion is ByRef here too, so the value read by GetTableForEditingArray can be handed
    ''' straight back; NumberRecords, by contrast, is ByVal.
    ''' </summary>
    <DispId(21)>
    Function SetTableForEditingArray(ByVal TableKey As String, ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String,
        ByVal NumberRecords As Integer, ByRef TableData() As String) As Integer

    <DispId(22)>
    Function SetTableForEditingCSVFile(ByVal TableKey As String, ByRef TableVersion As Integer,
        ByVal csvFilePath As String, Optional ByVal sepChar As String = ",") As Integer

    ''' <summary>
    ''' csvString is passed ByRef, so the caller's variable may be changed by the call.
    ''' </summary>
    <DispId(23)>
    Function SetTableForEditingCSVString(ByVal TableKey As String, ByRef TableVersion As Integer,
        ByRef csvString As String, Optional ByVal sepChar As String = ",") As Integer

    <DispId(24)>
    Function ShowTablesInExcel(ByRef TableKeyList() As String, ByVal WindowHandle As Integer) As Integer

    ''' <summary>
    ''' DispIds need not follow declaration order; COM clients bind by these numbers, so 39, 9 and
    ''' 20 must stay as they are.
    ''' </summary>
    <DispId(39)>
    Function GetObsoleteTableKeyList(ByRef NumberTableKeys As Integer,
        ByRef TableKeyList() As String, ByRef NotesList() As String) As Integer

    ''' <summary>
    ''' Matches SetOutputOptionsForDisplay in name, type and order, ByRef here and ByVal there, so
    ''' values read can be passed back with only the ones to change edited.
    ''' </summary>
    <DispId(9)>
    Function GetOutputOptionsForDisplay(ByRef IsUserBaseReactionLocation As Boolean,
        ByRef UserBaseReactionX As Double, ByRef UserBaseReactionY As Double, ByRef UserBaseReactionZ As Double,
        ByRef IsAllModes As Boolean, ByRef StartMode As Integer, ByRef EndMode As Integer,
        ByRef IsAllBucklingModes As Boolean, ByRef StartBucklingMode As Integer, ByRef EndBucklingMode As Integer,
        ByRef MultistepStatic As Integer, ByRef NonlinearStatic As Integer, ByRef ModalHistory As Integer,
        ByRef DirectHistory As Integer, ByRef Combo As Integer) As Integer

    <DispId(20)>
    Function SetOutputOptionsForDisplay(ByVal IsUserBaseReactionLocation As Boolean,
        ByVal UserBaseReactionX As Double, ByVal UserBaseReactionY As Double, ByVal UserBaseReactionZ As Double,
        ByVal IsAllModes As Boolean, ByVal StartMode As Integer, ByVal EndMode As Integer,
        ByVal IsAllBucklingModes As Boolean, ByVal StartBucklingMode As Integer, ByVal EndBucklingMode As Integer,
        ByVal MultistepStatic As Integer, ByVal NonlinearStatic As Integer, ByVal ModalHistory As Integer,
        ByVal DirectHistory As Integer, ByVal Combo As Integer) As Integer

End Interface
