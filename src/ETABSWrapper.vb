''' <summary>
''' Each class adapts one interface by inheriting cWrapper(Of that interface) and implementing the
''' same interface. Every implemented method passes its arguments, in declared order, to the
''' matching member of ObjInner and returns that call's Integer result unchanged. The implementing
''' methods are Private, so callers reach them only through an interface-typed reference. A caller
''' that omits an Optional argument therefore gets the interface's declared default, and the wrapper
''' forwards whatever value arrives. None of the classes declares fields, so the only state is
''' whatever cWrapper builds from the constructor argument.
''' </summary>
Friend Class wEditFrame
    Inherits cWrapper(Of cEditFrame)
    Implements cEditFrame

    ''' <summary>
    ''' Hands an existing inner object to the base class. The parameter is typed Object, so the
    ''' compiler does not check here that it matches cEditFrame.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' Passes only a channel name to the base class. Whatever ties that name to ObjInner happens
    ''' inside cWrapper, not in this class.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' The frame name and both point names reach the inner call in this order. Point1 and Point2
    ''' are both Strings, so swapping them would still compile and must be avoided. The inner return
    ''' code comes back with no check made here.
    ''' </summary>
    Private Function ChangeConnectivity(Name As String, Point1 As String, Point2 As String) As Integer Implements cEditFrame.ChangeConnectivity
        Return ObjInner.ChangeConnectivity(Name, Point1, Point2)
    End Function
End Class
''' <summary>
''' Uses the same two-constructor, pure-forwarding pattern as wEditFrame, for cEditGeneral.
''' </summary>
Friend Class wEditGeneral
    Inherits cWrapper(Of cEditGeneral)
    Implements cEditGeneral

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' The three offsets are forwarded as given, with no unit conversion, rounding or zero check.
    ''' For example, Move(1.5, 0, -2) reaches the inner object as Move(1.5, 0, -2).
    ''' </summary>
    Private Function Move(DX As Double, DY As Double, DZ As Double) As Integer Implements cEditGeneral.Move
        Return ObjInner.Move(DX, DY, DZ)
    End Function
End Class
''' <summary>
''' The class body holds only the two constructors, so every cEditPoint member it exposes depends on
''' what the base class and interface supply.
''' </summary>
Friend Class wEditPoint
    Inherits cWrapper(Of cEditPoint)
    Implements cEditPoint

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

End Class
''' <summary>
''' Adapts cFile, covering starting a blank model, opening, saving, reading the current path and
''' creating grid-based models. Every method returns the inner code untouched.
''' </summary>
Friend Class wFile
    Inherits cWrapper(Of cFile)
    Implements cFile

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
    ''' <summary>
    ''' The inner member is called without parentheses, which VB accepts for a parameterless
    ''' function. Its Integer result is returned as is.
    ''' </summary>
    Private Function NewBlank() As Integer Implements cFile.NewBlank
        Return ObjInner.NewBlank
    End Function
    ''' <summary>
    ''' The file name is forwarded exactly as received. Any checks for an empty or missing path are
    ''' left to the inner call.
    ''' </summary>
    Private Function OpenFile(FileName As String) As Integer Implements cFile.OpenFile
        Return ObjInner.OpenFile(FileName)
    End Function
    ''' <summary>
    ''' The empty-string default is declared here, but callers come through cFile and so get cFile's
    ''' default. Whatever string arrives, empty or not, is forwarded, and the inner Save decides
    ''' what an empty name means.
    ''' </summary>
    Private Function Save(Optional FileName As String = "") As Integer Implements cFile.Save
        Return ObjInner.Save(FileName)
    End Function
    ''' <summary>
    ''' FilePath is ByRef and passed straight on, so the path the inner call writes is what the
    ''' caller reads afterwards. The caller's earlier value is only what the inner call sees on
    ''' entry.
    ''' </summary>
    Private Function GetFilePath(ByRef FilePath As String) As Integer Implements cFile.GetFilePath
        Return ObjInner.GetFilePath(FilePath)
    End Function
    ''' <summary>
    ''' Seven arguments pass in declared order. For example, NewSteelDeck(4, 12, 15, 5, 4, 30, 25)
    ''' reaches the inner object with those values in the same positions. Nothing here checks that
    ''' counts are positive or spacings nonzero.
    ''' </summary>
    Private Function NewSteelDeck(NumberStorys As Integer, TypicalStoryHeight As Double, BottomStoryHeight As Double, NumberLinesX As Integer, NumberLinesY As Integer, SpacingX As Double, SpacingY As Double) As Integer Implements cFile.NewSteelDeck
        Return ObjInner.NewSteelDeck(NumberStorys, TypicalStoryHeight, BottomStoryHeight, NumberLinesX, NumberLinesY, SpacingX, SpacingY)
    End Function
    ''' <summary>
    ''' Takes the same parameter list, in the same order, as NewSteelDeck. The two differ only in
    ''' which inner method receives the values.
    ''' </summary>
    Private Function NewGridOnly(NumberStorys As Integer, TypicalStoryHeight As Double, BottomStoryHeight As Double, NumberLinesX As Integer, NumberLinesY As Integer, SpacingX As Double, SpacingY As Double) As Integer Implements cFile.NewGridOnly
        Return ObjInner.NewGridOnly(NumberStorys, TypicalStoryHeight, BottomStoryHeight, NumberLinesX, NumberLinesY, SpacingX, SpacingY)
    End Function
End Class
''' <summary>
''' Adapts cDatabaseTables. This interface reads tables as arrays, CSV or XML, stages edited tables,
''' applies them, and gets or sets the display selections that shape table output.
''' </summary>
Friend Class wDatabaseTables
    Inherits cWrapper(Of cDatabaseTables)
    Implements cDatabaseTables

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' fillImportLog goes by value. The four message counts and ImportLog are ByRef, so the totals
    ''' and log text the inner call produces land in the caller's variables. The wrapper neither
    ''' reads nor sums them.
    ''' </summary>
    Private Function ApplyEditedTables(fillImportLog As Boolean, ByRef numFatalErrors As Integer, ByRef numErrorMsgs As Integer, ByRef numWarnMsgs As Integer, ByRef numInfoMsgs As Integer, ByRef ImportLog As String) As Integer Implements cDatabaseTables.ApplyEditedTables
        Return ObjInner.ApplyEditedTables(fillImportLog, numFatalErrors, numErrorMsgs, numWarnMsgs, numInfoMsgs, ImportLog)
    End Function

    ''' <summary>
    ''' Takes no arguments and forwards the inner return code. Any staged edits that are discarded
    ''' are held by the inner object, not by this wrapper.
    ''' </summary>
    Private Function CancelTableEditing() As Integer Implements cDatabaseTables.CancelTableEditing
        Return ObjInner.CancelTableEditing()
    End Function

    ''' <summary>
    ''' TableKey goes in by value. The version, field count and five parallel arrays are ByRef, so
    ''' the inner call can replace them. The wrapper neither sizes the arrays nor checks that their
    ''' lengths agree with NumberFields.
    ''' </summary>
    Private Function GetAllFieldsInTable(TableKey As String, ByRef TableVersion As Integer, ByRef NumberFields As Integer, ByRef FieldKey() As String, ByRef FieldName() As String, ByRef Description() As String, ByRef UnitsString() As String, ByRef IsImportable() As Boolean) As Integer Implements cDatabaseTables.GetAllFieldsInTable
        Return ObjInner.GetAllFieldsInTable(TableKey, TableVersion, NumberFields, FieldKey, FieldName, Description, UnitsString, IsImportable)
    End Function

    ''' <summary>
    ''' The four arrays and NumberTables come back through ByRef. IsEmpty is filled in the same call
    ''' as the keys and names, so all five outputs describe one moment of the model.
    ''' </summary>
    Private Function GetAllTables(ByRef NumberTables As Integer, ByRef TableKey() As String, ByRef TableName() As String, ByRef ImportType() As Integer, ByRef IsEmpty() As Boolean) As Integer Implements cDatabaseTables.GetAllTables
        Return ObjInner.GetAllTables(NumberTables, TableKey, TableName, ImportType, IsEmpty)
    End Function

    ''' <summary>
    ''' Has the same shape as GetAllTables without the IsEmpty array. Both fill the caller's
    ''' variables only through the inner call.
    ''' </summary>
    Private Function GetAvailableTables(ByRef NumberTables As Integer, ByRef TableKey() As String, ByRef TableName() As String, ByRef ImportType() As Integer) As Integer Implements cDatabaseTables.GetAvailableTables
        Return ObjInner.GetAvailableTables(NumberTables, TableKey, TableName, ImportType)
    End Function

    ''' <summary>
    ''' This getter and its two neighbours return a count plus a string array. Both are ByRef, so
    ''' the caller must read NumberSelectedLoadCases rather than assume anything about the array
    ''' length.
    ''' </summary>
    Private Function GetLoadCasesSelectedForDisplay(ByRef NumberSelectedLoadCases As Integer, ByRef LoadCaseList() As String) As Integer Implements cDatabaseTables.GetLoadCasesSelectedForDisplay
        Return ObjInner.GetLoadCasesSelectedForDisplay(NumberSelectedLoadCases, LoadCaseList)
    End Function

    Private Function GetLoadCombinationsSelectedForDisplay(ByRef NumberSelectedLoadCombinations As Integer, ByRef LoadCombinationList() As String) As Integer Implements cDatabaseTables.GetLoadCombinationsSelectedForDisplay
        Return ObjInner.GetLoadCombinationsSelectedForDisplay(NumberSelectedLoadCombinations, LoadCombinationList)
    End Function

    Private Function GetLoadPatternsSelectedForDisplay(ByRef NumberSelectedLoadPatterns As Integer, ByRef LoadPatternList() As String) As Integer Implements cDatabaseTables.GetLoadPatternsSelectedForDisplay
        Return ObjInner.GetLoadPatternsSelectedForDisplay(NumberSelectedLoadPatterns, LoadPatternList)
    End Function

    ''' <summary>
    ''' FieldKeyList is ByRef even though it reads as an input, so the inner call is able to hand
    ''' back a different array. FieldsKeysIncluded, NumberRecords and TableData return through the
    ''' same ByRef path.
    ''' </summary>
    Private Function GetTableForDisplayArray(TableKey As String, ByRef FieldKeyList() As String, GroupName As String, ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String, ByRef NumberRecords As Integer, ByRef TableData() As String) As Integer Implements cDatabaseTables.GetTableForDisplayArray
        Return ObjInner.GetTableForDisplayArray(TableKey, FieldKeyList, GroupName, TableVersion, FieldsKeysIncluded, NumberRecords, TableData)
    End Function

    ''' <summary>
    ''' The comma default on sepChar applies only to direct calls. Callers through cDatabaseTables
    ''' get that interface's default, and the character is forwarded as received along with the file
    ''' path.
    ''' </summary>
    Private Function GetTableForDisplayCSVFile(TableKey As String, ByRef FieldKeyList() As String, GroupName As String, ByRef TableVersion As Integer, csvFilePath As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.GetTableForDisplayCSVFile
        Return ObjInner.GetTableForDisplayCSVFile(TableKey, FieldKeyList, GroupName, TableVersion, csvFilePath, sepChar)
    End Function

    ''' <summary>
    ''' Matches the CSV-file variant except that csvString is ByRef, so the table text comes back in
    ''' the caller's variable instead of being written to a path.
    ''' </summary>
    Private Function GetTableForDisplayCSVString(TableKey As String, ByRef FieldKeyList() As String, GroupName As String, ByRef TableVersion As Integer, ByRef csvString As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.GetTableForDisplayCSVString
        Return ObjInner.GetTableForDisplayCSVString(TableKey, FieldKeyList, GroupName, TableVersion, csvString, sepChar)
    End Function

    ''' <summary>
    ''' IncludeSchema sits between GroupName and TableVersion in the argument order. Both Boolean
    ''' and ByRef Integer positions must line up with the interface exactly for the forward to be
    ''' correct.
    ''' </summary>
    Private Function GetTableForDisplayXMLString(TableKey As String, ByRef FieldKeyList() As String, GroupName As String, IncludeSchema As Boolean, ByRef TableVersion As Integer, ByRef XMLTableData As String) As Integer Implements cDatabaseTables.GetTableForDisplayXMLString
        Return ObjInner.GetTableForDisplayXMLString(TableKey, FieldKeyList, GroupName, IncludeSchema, TableVersion, XMLTableData)
    End Function

    ''' <summary>
    ''' Unlike the display variant, there is no FieldKeyList. The inner call chooses the included
    ''' fields and reports them through FieldsKeysIncluded.
    ''' </summary>
    Private Function GetTableForEditingArray(TableKey As String, GroupName As String, ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String, ByRef NumberRecords As Integer, ByRef TableData() As String) As Integer Implements cDatabaseTables.GetTableForEditingArray
        Return ObjInner.GetTableForEditingArray(TableKey, GroupName, TableVersion, FieldsKeysIncluded, NumberRecords, TableData)
    End Function

    ''' <summary>
    ''' TableVersion is still ByRef even though the data goes to a file, so the version number
    ''' reaches the caller through the variable.
    ''' </summary>
    Private Function GetTableForEditingCSVFile(TableKey As String, GroupName As String, ByRef TableVersion As Integer, csvFilePath As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.GetTableForEditingCSVFile
        Return ObjInner.GetTableForEditingCSVFile(TableKey, GroupName, TableVersion, csvFilePath, sepChar)
    End Function

    ''' <summary>
    ''' The string counterpart of the CSV-file variant. csvString is ByRef and receives the table
    ''' text produced by the inner call.
    ''' </summary>
    Private Function GetTableForEditingCSVString(TableKey As String, GroupName As String, ByRef TableVersion As Integer, ByRef csvString As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.GetTableForEditingCSVString
        Return ObjInner.GetTableForEditingCSVString(TableKey, GroupName, TableVersion, csvString, sepChar)
    End Function

    ''' <summary>
    ''' The list is ByRef because the interface declares it so. This wrapper passes the same array
    ''' variable on, so any change the inner call makes to it is seen by the caller.
    ''' </summary>
    Private Function SetLoadCasesSelectedForDisplay(ByRef LoadCaseList() As String) As Integer Implements cDatabaseTables.SetLoadCasesSelectedForDisplay
        Return ObjInner.SetLoadCasesSelectedForDisplay(LoadCaseList)
    End Function

    Private Function SetLoadCombinationsSelectedForDisplay(ByRef LoadCombinationList() As String) As Integer Implements cDatabaseTables.SetLoadCombinationsSelectedForDisplay
        Return ObjInner.SetLoadCombinationsSelectedForDisplay(LoadCombinationList)
    End Function

    ''' <summary>
    ''' Follows the same pattern as the load-case and combination setters. Only the inner member
    ''' called differs.
    ''' </summary>
    Private Function SetLoadPatternsSelectedForDisplay(ByRef LoadPatternList() As String) As Integer Implements cDatabaseTables.SetLoadPatternsSelectedForDisplay
        Return ObjInner.SetLoadPatternsSelectedForDisplay(LoadPatternList)
    End Function

    ''' <summary>
    ''' NumberRecords is by value here, while TableVersion, FieldsKeysIncluded and TableData stay
    ''' ByRef. Their shape matches the outputs of GetTableForEditingArray, so the same variables can
    ''' be passed back.
    ''' </summary>
    Private Function SetTableForEditingArray(TableKey As String, ByRef TableVersion As Integer, ByRef FieldsKeysIncluded() As String, NumberRecords As Integer, ByRef TableData() As String) As Integer Implements cDatabaseTables.SetTableForEditingArray
        Return ObjInner.SetTableForEditingArray(TableKey, TableVersion, FieldsKeysIncluded, NumberRecords, TableData)
    End Function

    ''' <summary>
    ''' Takes the version ByRef alongside the file path and separator. The file itself is read by
    ''' the inner call, not by the wrapper.
    ''' </summary>
    Private Function SetTableForEditingCSVFile(TableKey As String, ByRef TableVersion As Integer, csvFilePath As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.SetTableForEditingCSVFile
        Return ObjInner.SetTableForEditingCSVFile(TableKey, TableVersion, csvFilePath, sepChar)
    End Function

    ''' <summary>
    ''' csvString is ByRef here even though it is the input text. The inner call receives the
    ''' caller's variable itself.
    ''' </summary>
    Private Function SetTableForEditingCSVString(TableKey As String, ByRef TableVersion As Integer, ByRef csvString As String, Optional sepChar As String = ",") As Integer Implements cDatabaseTables.SetTableForEditingCSVString
        Return ObjInner.SetTableForEditingCSVString(TableKey, TableVersion, csvString, sepChar)
    End Function

    ''' <summary>
    ''' WindowHandle is an Integer and is forwarded without any conversion. The key list is passed
    ''' as the caller's array.
    ''' </summary>
    Private Function ShowTablesInExcel(ByRef TableKeyList() As String, WindowHandle As Integer) As Integer Implements cDatabaseTables.ShowTablesInExcel
        Return ObjInner.ShowTablesInExcel(TableKeyList, WindowHandle)
    End Function

    ''' <summary>
    ''' Returns a count and two arrays, keys and notes, through ByRef. The wrapper does not pair or
    ''' validate them.
    ''' </summary>
    Private Function GetObsoleteTableKeyList(ByRef NumberTableKeys As Integer, ByRef TableKeyList() As String, ByRef NotesList() As String) As Integer Implements cDatabaseTables.GetObsoleteTableKeyList
        Return ObjInner.GetObsoleteTableKeyList(NumberTableKeys, TableKeyList, NotesList)
    End Function

    ''' <summary>
    ''' Forwards fifteen ByRef outputs in a fixed order. StartMode and EndMode, and the five
    ''' Integers from MultistepStatic to Combo, are adjacent values of the same type. A position
    ''' slip would still compile, so the order must match the interface exactly.
    ''' </summary>
    Private Function GetOutputOptionsForDisplay(ByRef IsUserBaseReactionLocation As Boolean, ByRef UserBaseReactionX As Double, ByRef UserBaseReactionY As Double, ByRef UserBaseReactionZ As Double, ByRef IsAllModes As Boolean, ByRef StartMode As Integer, ByRef EndMode As Integer, ByRef IsAllBucklingModes As Boolean, ByRef StartBucklingMode As Integer, ByRef EndBucklingMode As Integer, ByRef MultistepStatic As Integer, ByRef NonlinearStatic As Integer, ByRef ModalHistory As Integer, ByRef DirectHistory As Integer, ByRef Combo As Integer) As Integer Implements cDatabaseTables.GetOutputOptionsForDisplay
        Return ObjInner.GetOutputOptionsForDisplay(IsUserBaseReactionLocation, UserBaseReactionX, UserBaseReactionY, UserBaseReactionZ, IsAllModes, StartMode, EndMode, IsAllBucklingModes, StartBucklingMode, EndBucklingMode, MultistepStatic, NonlinearStatic, ModalHistory, DirectHistory, Combo)
    End Function

    ''' <summary>
    ''' The by-value counterpart of GetOutputOptionsForDisplay, with the same fifteen parameters in
    ''' the same order. Values read with the getter can be passed straight back.
    ''' </summary>
    Private Function SetOutputOptionsForDisplay(IsUserBaseReactionLocation As Boolean, UserBaseReactionX As Double, UserBaseReactionY As Double, UserBaseReactionZ As Double, IsAllModes As Boolean, StartMode As Integer, EndMode As Integer, IsAllBucklingModes As Boolean, StartBucklingMode As Integer, EndBucklingMode As Integer, MultistepStatic As Integer, NonlinearStatic As Integer, ModalHistory As Integer, DirectHistory As Integer, Combo As Integer) As Integer Implements cDatabaseTables.SetOutputOptionsForDisplay
        Return ObjInner.SetOutputOptionsForDisplay(IsUserBaseReactionLocation, UserBaseReactionX, UserBaseReactionY, UserBaseReactionZ, IsAllModes, StartMode, EndMode, IsAllBucklingModes, StartBucklingMode, EndBucklingMode, MultistepStatic, NonlinearStatic, ModalHistory, DirectHistory, Combo)
    End Function
End Class
''' <summary>
''' Adapts cAreaObj. This interface creates, names, queries and assigns properties, loads, groups
''' and design labels for area objects by name. Most setters also take an eItemType that is
''' forwarded unchanged.
''' </summary>
Friend Class wAreaObj
    Inherits cWrapper(Of cAreaObj)
    Implements cAreaObj

    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' X, Y and Z are parallel coordinate arrays, and NumberPoints is forwarded separately, not
    ''' compared with their lengths here. Name is ByRef, so whatever name the inner call settles on
    ''' replaces the caller's variable.
    ''' </summary>
    Private Function AddByCoord(NumberPoints As Integer, ByRef X() As Double, ByRef Y() As Double, ByRef Z() As Double, ByRef Name As String, Optional PropName As String = "Default", Optional UserName As String = "", Optional CSys As String = "Global") As Integer Implements cAreaObj.AddByCoord
        Return ObjInner.AddByCoord(NumberPoints, X, Y, Z, Name, PropName, UserName, CSys)
    End Function

    ''' <summary>
    ''' Uses point names instead of coordinates. Name is again ByRef, so the caller's variable
    ''' receives the name the inner call reports.
    ''' </summary>
    Private Function AddByPoint(NumberPoints As Integer, ByRef Point() As String, ByRef Name As String, Optional PropName As String = "Default", Optional UserName As String = "") As Integer Implements cAreaObj.AddByPoint
        Return ObjInner.AddByPoint(NumberPoints, Point, Name, PropName, UserName)
    End Function

    ''' <summary>
    ''' Both names are Strings forwarded in the order old then new. Swapping them compiles but
    ''' reverses the rename.
    ''' </summary>
    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cAreaObj.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' Invoked without parentheses on the inner object. The count it returns is the function result
    ''' itself, not a status code.
    ''' </summary>
    Private Function Count() As Integer Implements cAreaObj.Count
        Return ObjInner.Count
    End Function

    ''' <summary>
    ''' The eItemType.Objects default applies to direct calls only. Callers through cAreaObj get the
    ''' interface's default, and the wrapper forwards the value it receives.
    ''' </summary>
    Private Function Delete(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.Delete
        Return ObjInner.Delete(Name, ItemType)
    End Function

    ''' <summary>
    ''' This method and the three load deletions after it take a name, a load pattern and an item
    ''' type. They differ only in which inner member is called.
    ''' </summary>
    Private Function DeleteLoadTemperature(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteLoadTemperature
        Return ObjInner.DeleteLoadTemperature(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteLoadUniform(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteLoadUniform
        Return ObjInner.DeleteLoadUniform(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteLoadUniformToFrame(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteLoadUniformToFrame
        Return ObjInner.DeleteLoadUniformToFrame(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteLoadWindPressure(Name As String, LoadPat As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteLoadWindPressure
        Return ObjInner.DeleteLoadWindPressure(Name, LoadPat, ItemType)
    End Function

    Private Function DeleteMass(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteMass
        Return ObjInner.DeleteMass(Name, ItemType)
    End Function

    Private Function DeleteModifiers(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteModifiers
        Return ObjInner.DeleteModifiers(Name, ItemType)
    End Function

    Private Function DeleteSpring(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.DeleteSpring
        Return ObjInner.DeleteSpring(Name, ItemType)
    End Function

    ''' <summary>
    ''' ConstraintExists is ByRef, so the flag set by the inner call reaches the caller.
    ''' </summary>
    Private Function GetEdgeConstraint(Name As String, ByRef ConstraintExists As Boolean) As Integer Implements cAreaObj.GetEdgeConstraint
        Return ObjInner.GetEdgeConstraint(Name, ConstraintExists)
    End Function

    ''' <summary>
    ''' NElm and Elm come back through ByRef. Callers should rely on NElm for the element count.
    ''' </summary>
    Private Function GetElm(Name As String, ByRef NElm As Integer, ByRef Elm() As String) As Integer Implements cAreaObj.GetElm
        Return ObjInner.GetElm(Name, NElm, Elm)
    End Function

    Private Function GetGUID(Name As String, ByRef GUID As String) As Integer Implements cAreaObj.GetGUID
        Return ObjInner.GetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' The item count and five parallel arrays are filled through ByRef. Each index across
    ''' AreaName, LoadPat, MyType, Value and PatternName belongs to the same load entry.
    ''' </summary>
    Private Function GetLoadTemperature(Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Value() As Double, ByRef PatternName() As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.GetLoadTemperature
        Return ObjInner.GetLoadTemperature(Name, NumberItems, AreaName, LoadPat, MyType, Value, PatternName, ItemType)
    End Function

    ''' <summary>
    ''' The uniform-load getter returns CSys and Dir per entry in parallel with Value.
    ''' GetLoadUniformToFrame below adds a DistType array in the same positions.
    ''' </summary>
    Private Function GetLoadUniform(Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef CSys() As String, ByRef Dir() As Integer, ByRef Value() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.GetLoadUniform
        Return ObjInner.GetLoadUniform(Name, NumberItems, AreaName, LoadPat, CSys, Dir, Value, ItemType)
    End Function

    Private Function GetLoadUniformToFrame(Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef CSys() As String, ByRef Dir() As Integer, ByRef Value() As Double, ByRef DistType() As Integer, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.GetLoadUniformToFrame
        Return ObjInner.GetLoadUniformToFrame(Name, NumberItems, AreaName, LoadPat, CSys, Dir, Value, DistType, ItemType)
    End Function

    Private Function GetLoadWindPressure(Name As String, ByRef NumberItems As Integer, ByRef AreaName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Cp() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.GetLoadWindPressure
        Return ObjInner.GetLoadWindPressure(Name, NumberItems, AreaName, LoadPat, MyType, Cp, ItemType)
    End Function

    ''' <summary>
    ''' Ang and Advanced are both ByRef outputs, forwarded in that order.
    ''' </summary>
    Private Function GetLocalAxes(Name As String, ByRef Ang As Double, ByRef Advanced As Boolean) As Integer Implements cAreaObj.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, Ang, Advanced)
    End Function

    Private Function GetMass(Name As String, ByRef MassOverL2 As Double) As Integer Implements cAreaObj.GetMass
        Return ObjInner.GetMass(Name, MassOverL2)
    End Function

    Private Function GetMaterialOverwrite(Name As String, ByRef PropName As String) As Integer Implements cAreaObj.GetMaterialOverwrite
        Return ObjInner.GetMaterialOverwrite(Name, PropName)
    End Function

    ''' <summary>
    ''' Value is a ByRef array, so the modifier values the inner call writes reach the caller. The
    ''' wrapper sets no length.
    ''' </summary>
    Private Function GetModifiers(Name As String, ByRef Value() As Double) As Integer Implements cAreaObj.GetModifiers
        Return ObjInner.GetModifiers(Name, Value)
    End Function

    ''' <summary>
    ''' This and the story-filtered variant further down both return a count and a name array
    ''' through ByRef.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cAreaObj.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    Private Function GetOpening(Name As String, ByRef IsOpening As Boolean) As Integer Implements cAreaObj.GetOpening
        Return ObjInner.GetOpening(Name, IsOpening)
    End Function

    Private Function GetPoints(Name As String, ByRef NumberPoints As Integer, ByRef Point() As String) As Integer Implements cAreaObj.GetPoints
        Return ObjInner.GetPoints(Name, NumberPoints, Point)
    End Function

    Private Function GetProperty(Name As String, ByRef PropName As String) As Integer Implements cAreaObj.GetProperty
        Return ObjInner.GetProperty(Name, PropName)
    End Function

    Private Function GetSelected(Name As String, ByRef Selected As Boolean) As Integer Implements cAreaObj.GetSelected
        Return ObjInner.GetSelected(Name, Selected)
    End Function

    Private Function GetSelectedEdge(Name As String, ByRef NumberEdges As Integer, ByRef Selected() As Boolean) As Integer Implements cAreaObj.GetSelectedEdge
        Return ObjInner.GetSelectedEdge(Name, NumberEdges, Selected)
    End Function

    ''' <summary>
    ''' IsGlobal defaults to True here. Callers through cAreaObj get the interface's default
    ''' instead, and Value is the ByRef array that receives the matrix.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double, Optional IsGlobal As Boolean = True) As Integer Implements cAreaObj.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value, IsGlobal)
    End Function

    Private Function SetEdgeConstraint(Name As String, ConstraintExists As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetEdgeConstraint
        Return ObjInner.SetEdgeConstraint(Name, ConstraintExists, ItemType)
    End Function

    ''' <summary>
    ''' Remove defaults to False, so a call that omits it is an assignment rather than a removal.
    ''' The actual default again comes from the interface the caller uses.
    ''' </summary>
    Private Function SetGroupAssign(Name As String, GroupName As String, Optional Remove As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetGroupAssign
        Return ObjInner.SetGroupAssign(Name, GroupName, Remove, ItemType)
    End Function

    ''' <summary>
    ''' The empty GUID default is forwarded as is. What an empty value triggers is decided by the
    ''' inner call.
    ''' </summary>
    Private Function SetGUID(Name As String, Optional GUID As String = "") As Integer Implements cAreaObj.SetGUID
        Return ObjInner.SetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' Replace defaults to True here, while SetMass below declares False. Callers should not assume
    ''' the two behave alike when the argument is omitted.
    ''' </summary>
    Private Function SetLoadTemperature(Name As String, LoadPat As String, MyType As Integer, Value As Double, Optional PatternName As String = "", Optional Replace As Boolean = True, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetLoadTemperature
        Return ObjInner.SetLoadTemperature(Name, LoadPat, MyType, Value, PatternName, Replace, ItemType)
    End Function

    Private Function SetLoadUniform(Name As String, LoadPat As String, Value As Double, Dir As Integer, Optional Replace As Boolean = True, Optional CSys As String = "Global", Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetLoadUniform
        Return ObjInner.SetLoadUniform(Name, LoadPat, Value, Dir, Replace, CSys, ItemType)
    End Function

    Private Function SetLoadUniformToFrame(Name As String, LoadPat As String, Value As Double, Dir As Integer, DistType As Integer, Optional Replace As Boolean = True, Optional CSys As String = "Global", Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetLoadUniformToFrame
        Return ObjInner.SetLoadUniformToFrame(Name, LoadPat, Value, Dir, DistType, Replace, CSys, ItemType)
    End Function

    Private Function SetLoadWindPressure(Name As String, LoadPat As String, MyType As Integer, Cp As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetLoadWindPressure
        Return ObjInner.SetLoadWindPressure(Name, LoadPat, MyType, Cp, ItemType)
    End Function

    Private Function SetLocalAxes(Name As String, Ang As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetLocalAxes
        Return ObjInner.SetLocalAxes(Name, Ang, ItemType)
    End Function

    Private Function SetMass(Name As String, MassOverL2 As Double, Optional Replace As Boolean = False, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetMass
        Return ObjInner.SetMass(Name, MassOverL2, Replace, ItemType)
    End Function

    Private Function SetMaterialOverwrite(Name As String, PropName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetMaterialOverwrite
        Return ObjInner.SetMaterialOverwrite(Name, PropName, ItemType)
    End Function

    ''' <summary>
    ''' Value is ByRef even though it is input. The caller's array is handed over directly, not a
    ''' copy made by the wrapper.
    ''' </summary>
    Private Function SetModifiers(Name As String, ByRef Value() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetModifiers
        Return ObjInner.SetModifiers(Name, Value, ItemType)
    End Function

    Private Function SetOpening(Name As String, IsOpening As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetOpening
        Return ObjInner.SetOpening(Name, IsOpening, ItemType)
    End Function

    Private Function SetProperty(Name As String, PropName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetProperty
        Return ObjInner.SetProperty(Name, PropName, ItemType)
    End Function

    Private Function SetSelected(Name As String, Selected As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetSelected
        Return ObjInner.SetSelected(Name, Selected, ItemType)
    End Function

    ''' <summary>
    ''' Takes no eItemType, unlike most setters in this class. EdgeNum goes straight through, with
    ''' no range check against the edge count.
    ''' </summary>
    Private Function SetSelectedEdge(Name As String, EdgeNum As Integer, Selected As Boolean) As Integer Implements cAreaObj.SetSelectedEdge
        Return ObjInner.SetSelectedEdge(Name, EdgeNum, Selected)
    End Function

    Private Function GetGroupAssign(Name As String, ByRef NumberGroups As Integer, ByRef Groups() As String) As Integer Implements cAreaObj.GetGroupAssign
        Return ObjInner.GetGroupAssign(Name, NumberGroups, Groups)
    End Function

    Private Function GetDesignOrientation(Name As String, ByRef DesignOrientation As eAreaDesignOrientation) As Integer Implements cAreaObj.GetDesignOrientation
        Return ObjInner.GetDesignOrientation(Name, DesignOrientation)
    End Function

    Private Function GetNameListOnStory(StoryName As String, ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cAreaObj.GetNameListOnStory
        Return ObjInner.GetNameListOnStory(StoryName, NumberNames, MyName)
    End Function

    Private Function GetDiaphragm(Name As String, ByRef DiaphragmName As String) As Integer Implements cAreaObj.GetDiaphragm
        Return ObjInner.GetDiaphragm(Name, DiaphragmName)
    End Function

    Private Function SetDiaphragm(Name As String, DiaphragmName As String) As Integer Implements cAreaObj.SetDiaphragm
        Return ObjInner.SetDiaphragm(Name, DiaphragmName)
    End Function

    ''' <summary>
    ''' Returns three parallel arrays of names, labels and stories alongside one count, all through
    ''' ByRef.
    ''' </summary>
    Private Function GetLabelNameList(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyLabel() As String, ByRef MyStory() As String) As Integer Implements cAreaObj.GetLabelNameList
        Return ObjInner.GetLabelNameList(NumberNames, MyName, MyLabel, MyStory)
    End Function

    Private Function GetLabelFromName(Name As String, ByRef Label As String, ByRef Story As String) As Integer Implements cAreaObj.GetLabelFromName
        Return ObjInner.GetLabelFromName(Name, Label, Story)
    End Function

    ''' <summary>
    ''' Label and Story are by value and Name is ByRef, the reverse of GetLabelFromName above.
    ''' </summary>
    Private Function GetNameFromLabel(Label As String, Story As String, ByRef Name As String) As Integer Implements cAreaObj.GetNameFromLabel
        Return ObjInner.GetNameFromLabel(Label, Story, Name)
    End Function

    ''' <summary>
    ''' Twelve ByRef outputs after the count describe each rebar layer in parallel arrays.
    ''' BarSizeName here is a String array, whereas the spandrel getter returns BarSizeIndex as
    ''' Integers.
    ''' </summary>
    Private Function GetRebarDataPier(Name As String, ByRef NumberRebarLayers As Integer, ByRef LayerID() As String, ByRef LayerType() As eWallPierRebarLayerType, ByRef ClearCover() As Double, ByRef BarSizeName() As String, ByRef BarArea() As Double, ByRef BarSpacing() As Double, ByRef NumberBars() As Integer, ByRef Confined() As Boolean, ByRef EndZoneLength() As Double, ByRef EndZoneThickness() As Double, ByRef EndZoneOffset() As Double) As Integer Implements cAreaObj.GetRebarDataPier
        Return ObjInner.GetRebarDataPier(Name, NumberRebarLayers, LayerID, LayerType, ClearCover, BarSizeName, BarArea, BarSpacing, NumberBars, Confined, EndZoneLength, EndZoneThickness, EndZoneOffset)
    End Function

    ''' <summary>
    ''' LayerType uses eWallSpandrelRebarLayerType, not the pier enum. The spandrel getter also
    ''' returns no end-zone arrays.
    ''' </summary>
    Private Function GetRebarDataSpandrel(Name As String, ByRef NumberRebarLayers As Integer, ByRef LayerID() As String, ByRef LayerType() As eWallSpandrelRebarLayerType, ByRef ClearCover() As Double, ByRef BarSizeIndex() As Integer, ByRef BarArea() As Double, ByRef BarSpacing() As Double, ByRef NumberBars() As Integer, ByRef Confined() As Boolean) As Integer Implements cAreaObj.GetRebarDataSpandrel
        Return ObjInner.GetRebarDataSpandrel(Name, NumberRebarLayers, LayerID, LayerType, ClearCover, BarSizeIndex, BarArea, BarSpacing, NumberBars, Confined)
    End Function

    ''' <summary>
    ''' Returns two counts, NumberNames for areas and NumberBoundaryPts for points. PointDelimiter
    ''' links the two sets of arrays, and the wrapper forwards all nine outputs without interpreting
    ''' them.
    ''' </summary>
    Private Function GetAllAreas(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef DesignOrientation() As eAreaDesignOrientation, ByRef NumberBoundaryPts As Integer, ByRef PointDelimiter() As Integer, ByRef PointNames() As String, ByRef PointX() As Double, ByRef PointY() As Double, ByRef PointZ() As Double) As Integer Implements cAreaObj.GetAllAreas
        Return ObjInner.GetAllAreas(NumberNames, MyName, DesignOrientation, NumberBoundaryPts, PointDelimiter, PointNames, PointX, PointY, PointZ)
    End Function

    Private Function GetPier(Name As String, ByRef PierName As String) As Integer Implements cAreaObj.GetPier
        Return ObjInner.GetPier(Name, PierName)
    End Function

    ''' <summary>
    ''' The pier and spandrel setters both forward an ItemType, while their getters take only the
    ''' name.
    ''' </summary>
    Private Function SetPier(Name As String, PierName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetPier
        Return ObjInner.SetPier(Name, PierName, ItemType)
    End Function

    Private Function GetSpandrel(Name As String, ByRef SpandrelName As String) As Integer Implements cAreaObj.GetSpandrel
        Return ObjInner.GetSpandrel(Name, SpandrelName)
    End Function

    Private Function SetSpandrel(Name As String, SpandrelName As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetSpandrel
        Return ObjInner.SetSpandrel(Name, SpandrelName, ItemType)
    End Function

    Private Function GetSpringAssignment(Name As String, ByRef SpringProp As String) As Integer Implements cAreaObj.GetSpringAssignment
        Return ObjInner.GetSpringAssignment(Name, SpringProp)
    End Function

    ''' <summary>
    ''' The spring property name and item type are forwarded unchanged. GetSpringAssignment above
    ''' reads the assignment back through a ByRef string.
    ''' </summary>
    Private Function SetSpringAssignment(Name As String, SpringProp As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cAreaObj.SetSpringAssignment
        Return ObjInner.SetSpringAssignment(Name, SpringProp, ItemType)
    End Function

    ''' <summary>
    ''' NumberPoints and Offsets are ByRef outputs. The count tells the caller how many offsets to
    ''' read.
    ''' </summary>
    Private Function GetOffsets3(Name As String, ByRef NumberPoints As Integer, ByRef Offsets() As Double) As Integer Implements cAreaObj.GetOffsets3
        Return ObjInner.GetOffsets3(Name, NumberPoints, Offsets)
    End Function

    ''' <summary>
    ''' NumEdges sizes the per-edge arrays CurveType, Tension and NumPoints. The gx, gy and gz
    ''' arrays hold coordinates whose grouping per edge follows NumPoints, and all are forwarded as
    ''' the inner call fills them.
    ''' </summary>
    Private Function GetCurvedEdges(Name As String, ByRef NumEdges As Integer, ByRef CurveType() As Integer, ByRef Tension() As Double, ByRef NumPoints() As Integer, ByRef gx() As Double, ByRef gy() As Double, ByRef gz() As Double) As Integer Implements cAreaObj.GetCurvedEdges
        Return ObjInner.GetCurvedEdges(Name, NumEdges, CurveType, Tension, NumPoints, gx, gy, gz)
    End Function
End Class
