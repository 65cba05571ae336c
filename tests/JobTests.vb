Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job, each through New Helper, the cOAPI it hands back and SapModel, reaching a new
''' stand-in host program in this process.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' HostStandIn.exe is looked for beside the test assembly; HelperTests starts its hosts from
    ''' this path too.
    ''' </summary>
    Friend Shared ReadOnly HostPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HostStandIn.exe")

    ''' <summary>
    ''' xUnit builds a new JobTests for every fact, so CreateObject runs for each test, and the
    ''' assembly attribute above runs the tests one at a time.
    ''' </summary>
    Private ReadOnly api As cOAPI = New Helper().CreateObject(HostPath)
    ''' <summary>
    ''' HostObject.SapModel builds a new proxy on each read, but all of them work on the same Model,
    ''' so reading it once per test is enough.
    ''' </summary>
    Private ReadOnly model As cSapModel = api.SapModel

    <Fact>
    Public Sub ApplicationControl()
        ' Visible follows one flag: ApplicationStart sets it, Hide clears it, Unhide sets it, and
        ' ApplicationExit(False) clears it without saving.
        Assert.Equal(0, api.ApplicationStart())
        Assert.True(api.Visible())
        Assert.Equal(0, api.Hide())
        Assert.False(api.Visible())
        Assert.Equal(0, api.Unhide())
        Assert.True(api.Visible())
        Assert.Equal(0, api.ApplicationExit(False))
        Assert.False(api.Visible())
    End Sub

    <Fact>
    Public Sub Files()
        ' A fresh GUID name keeps runs from sharing a file; Save writes HostStandIn's
        ' binary-serialized store into it.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".edb")
        Dim folder As String = "", count As Integer, names As String() = Nothing
        ' Each New call empties the store and forgets the file path, so a Save with an empty path
        ' right after would return 1.
        Assert.Equal(0, model.File.NewSteelDeck(2, 3.0, 4.0, 3, 3, 6.0, 6.0))
        model.LoadPatterns.Add("LIVE", eLoadPatternType.Live)
        Assert.Equal(0, model.File.Save(path))
        ' Save recorded the full path, so GetFilePath hands back its folder; before any Save or
        ' OpenFile it would return 1.
        Assert.Equal(0, model.File.GetFilePath(folder))
        Assert.Equal(IO.Path.GetDirectoryName(path), folder)
        Assert.Equal(0, model.File.NewBlank())
        Assert.Equal(0, model.LoadPatterns.Count())
        Assert.Equal(0, model.File.OpenFile(path))
        model.LoadPatterns.Add("SNOW", eLoadPatternType.Snow)
        ' ApplicationExit(True) saves with an empty path, which falls back to the file OpenFile
        ' last named, so the file now holds LIVE and SNOW.
        Assert.Equal(0, api.ApplicationExit(True))
        ' A second host program: NewGridOnly leaves it empty until OpenFile reads the store both
        ' names were saved in.
        Dim reopened As cSapModel = New Helper().CreateObject(HostPath).SapModel
        Assert.Equal(0, reopened.File.NewGridOnly(1, 3.0, 3.0, 2, 2, 5.0, 5.0))
        Assert.Equal(0, reopened.LoadPatterns.Count())
        Assert.Equal(0, reopened.File.OpenFile(path))
        reopened.LoadPatterns.GetNameList(count, names)
        ' Names come back in the order they were added.
        Assert.Equal({"LIVE", "SNOW"}, names)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub GridSystems()
        Dim x, y, rz As Double
        ' A Set call whose first parameter is a ByVal String is keyed by that value: G2 joins the
        ' name list and its arguments are stored under its name and under the * record.
        Assert.Equal(0, model.GridSys.SetGridSys("G2", 10.0, 20.0, 30.0))
        ' Get merges the record made by Add and the one made by the matching Set for that name,
        ' and writes each value into the ByRef parameter of the same name.
        Assert.Equal(0, model.GridSys.GetGridSys("G2", x, y, rz))
        Assert.Equal({10.0, 20.0, 30.0}, {x, y, rz})
        ' Count is the length of the name list, which here holds only G2.
        Assert.Equal(1, model.GridSys.Count())
    End Sub

    <Fact>
    Public Sub Stories()
        Dim baseElevation As Double, count As Integer, names As String() = Nothing, heights As Double() = Nothing, master As Boolean() = Nothing
        ' The first parameter is a Double, so these records are unkeyed and go under * only; no
        ' story name enters the list.
        Assert.Equal(0, model.Story.SetStories_2(1.5, 2, {"L1", "L2"}, {4.0, 3.0}, {True, False}, {"", "L1"}, {False, False}, {0.0, 0.0}, {0, 0}))
        ' Nothing is passed for outputs the test ignores; whatever is handed back into them is
        ' dropped.
        Assert.Equal(0, model.Story.GetStories_2(baseElevation, count, names, Nothing, heights, master, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal(1.5, baseElevation)
        ' The count is the stored one, or, had none been stored under its Num name, the length of
        ' the first array handed back, 2 here.
        Assert.Equal(2, count)
        Assert.Equal({"L1", "L2"}, names)
        Assert.Equal({4.0, 3.0}, heights)
        Assert.Equal({True, False}, master)
    End Sub

    <Fact>
    Public Sub Towers()
        Dim active As String = "", count As Integer, names As String() = Nothing
        ' The name parameter is found by the name Name, else the first String parameter; T2 joins
        ' the list with its arguments under the empty-stem record.
        Assert.Equal(0, model.Tower.AddNewTower("T2", 3, 3.0, 4.0))
        Assert.Equal(0, model.Tower.SetActiveTower("T2"))
        ' Its one parameter is a ByRef String, whose type is String& rather than String, so the
        ' call is unkeyed and reads the * record SetActiveTower wrote.
        Assert.Equal(0, model.Tower.GetActiveTower(active))
        Assert.Equal("T2", active)
        ' GetNameList hands back the list as MyName, and the count parameter, having no value of
        ' its own, gets that array's length, 1.
        model.Tower.GetNameList(count, names)
        Assert.Equal({"T2"}, names)
    End Sub

    <Fact>
    Public Sub Points()
        Dim name As String = "", x, y, z As Double, restraint As Boolean() = Nothing
        ' An empty ByRef name gets names.Count + 1, raised past any number already taken, so the
        ' first point of a fresh model is 1.
        Assert.Equal(0, model.PointObj.AddCartesian(1.0, 2.0, 3.0, name))
        Assert.Equal("1", name)
        Assert.Equal(0, model.PointObj.GetCoordCartesian(name, x, y, z))
        Assert.Equal({1.0, 2.0, 3.0}, {x, y, z})
        Dim corner As String = ""
        ' A non-empty UserName is copied into the name argument, so corner comes back as CORNER
        ' instead of a number.
        Assert.Equal(0, model.PointObj.AddCartesian(0.0, 4.0, 0.0, corner, "CORNER"))
        Assert.Equal(0, model.PointObj.GetCoordCartesian("CORNER", x, y, z))
        ' CStr puts the doubles beside the name in one string array; CStr(4.0) gives 4.
        Assert.Equal({"CORNER", "0", "4", "0"}, {corner, CStr(x), CStr(y), CStr(z)})
        ' Arrays are stored as clones and handed back as clones, so later changes to either array
        ' do not reach the record.
        Assert.Equal(0, model.PointObj.SetRestraint(name, {True, True, True, False, False, False}))
        Assert.Equal(0, model.PointObj.GetRestraint(name, restraint))
        Assert.Equal({True, True, True, False, False, False}, restraint)
        ' There is no record and no list entry for 99, so the Get returns 1.
        Assert.Equal(1, model.PointObj.GetRestraint("99", restraint))
    End Sub

    <Fact>
    Public Sub FramesAndEditFrame()
        Dim name As String = "", pointI As String = "", pointJ As String = "", section As String = "", auto As String = ""
        ' The frame list is empty, so the ByRef name comes back as 1, with both point names and
        ' the section kept in that frame's record.
        Assert.Equal(0, model.FrameObj.AddByPoint("1", "2", name, "W14X90"))
        ' ChangeConnectivity matches none of Count, GetNameList, Delete, ChangeName, Add, Set or
        ' Get, so it returns 0 and changes nothing.
        Assert.Equal(0, model.EditFrame.ChangeConnectivity(name, "1", "2"))
        ' ChangeName renames the list entry and every record whose key ends in |1, so ||1 becomes
        ' ||B1; it returns 1 if B1 were already taken.
        Assert.Equal(0, model.FrameObj.ChangeName(name, "B1"))
        Assert.Equal(0, model.FrameObj.GetPoints("B1", pointI, pointJ))
        Assert.Equal(0, model.FrameObj.GetSection("B1", section, auto))
        Assert.Equal({"1", "2", "W14X90"}, {pointI, pointJ, section})
        ' name still holds 1, which no longer has a record or list entry.
        Assert.Equal(1, model.FrameObj.GetPoints(name, pointI, pointJ))
    End Sub

    <Fact>
    Public Sub AreasAndAreaElements()
        Dim name As String = "", pier As String = "", count As Integer, points As String() = Nothing, prop As String = ""
        ' The first parameter is an Integer, so the name parameter is found by its name Name and
        ' comes back as 1.
        Assert.Equal(0, model.AreaObj.AddByPoint(4, {"1", "2", "3", "4"}, name, "Slab1"))
        Assert.Equal(0, model.AreaObj.SetPier(name, "P1"))
        Assert.Equal(0, model.AreaObj.GetPier(name, pier))
        Assert.Equal("P1", pier)
        ' Area element calls read the area object store, so GetPoints and GetProperty on 1 find
        ' the points, count and section AddByPoint stored.
        Assert.Equal(0, model.AreaElm.GetPoints(name, count, points))
        Assert.Equal(0, model.AreaElm.GetProperty(name, prop))
        Assert.Equal(4, count)
        Assert.Equal({"1", "2", "3", "4"}, points)
        Assert.Equal("Slab1", prop)
    End Sub

    <Fact>
    Public Sub LineElements()
        Dim name As String = "", pointI As String = "", pointJ As String = ""
        model.FrameObj.AddByPoint("3", "4", name)
        ' Line elements share the frame object store, so Count is the number of frames, here 1.
        Assert.Equal(1, model.LineElm.Count())
        Assert.Equal(0, model.LineElm.GetPoints(name, pointI, pointJ))
        Assert.Equal({"3", "4"}, {pointI, pointJ})
    End Sub

    <Fact>
    Public Sub Links()
        Dim name As String = "", pointI As String = "", pointJ As String = "", prop As String = ""
        ' The record made by Add holds the point names and the link property, which both Get calls
        ' read back.
        Assert.Equal(0, model.LinkObj.AddByPoint("5", "6", name, False, "Damper"))
        Assert.Equal(0, model.LinkObj.GetPoints(name, pointI, pointJ))
        Assert.Equal(0, model.LinkObj.GetProperty(name, prop))
        Assert.Equal({"5", "6", "Damper"}, {pointI, pointJ, prop})
    End Sub

    <Fact>
    Public Sub Tendons()
        Dim selected As Boolean, count As Integer, names As String() = Nothing
        ' A keyed Set adds an unknown name to the list, so T1 exists without any Add.
        Assert.Equal(0, model.TendonObj.SetSelected("T1", True))
        Assert.Equal(0, model.TendonObj.GetSelected("T1", selected))
        Assert.True(selected)
        model.TendonObj.GetNameList(count, names)
        Assert.Equal({"T1"}, names)
    End Sub

    <Fact>
    Public Sub EditGeneral()
        Dim name As String = "", x, y, z As Double
        model.PointObj.AddCartesian(1.0, 1.0, 0.0, name)
        ' Move matches no handled call and returns 0; the stored coordinates stay as added, and
        ' the test checks only the codes.
        Assert.Equal(0, model.EditGeneral.Move(1.0, 0.0, 0.0))
        Assert.Equal(0, model.PointObj.GetCoordCartesian(name, x, y, z))
    End Sub

    <Fact>
    Public Sub FrameSectionsWithSDShape()
        Dim file As String = "", material As String = "", t3, t2 As Double, color As Integer, notes As String = "", guid As String = ""
        ' Stored under the Rectangle stem for R1; GetRectangle reads the same stem, so outputs
        ' such as the file name, which Set did not pass, stay empty.
        Assert.Equal(0, model.PropFrame.SetRectangle("R1", "C30", 0.5, 0.3))
        Assert.Equal(0, model.PropFrame.GetRectangle("R1", file, material, t3, t2, color, notes, guid))
        Assert.Equal("C30", material)
        Assert.Equal({0.5, 0.3}, {t3, t2})
        ' SetSDSection adds SD1 to the frame section list, which SD shape calls share.
        Assert.Equal(0, model.PropFrame.SetSDSection("SD1", "C40"))
        Dim ssOverwrite As String = "", matRebar As String = "", xCenter, yCenter, h, w, rotation As Double, reinf As Boolean
        ' No shape was ever set, but SD1 is a known name, so the call returns 0 with nothing
        ' handed back; SD2 is neither and returns 1.
        Assert.Equal(0, model.PropFrame.SDShape.GetSolidRect("SD1", "Shape1", material, ssOverwrite, color, xCenter, yCenter, h, w, rotation, reinf, matRebar))
        Assert.Equal(1, model.PropFrame.SDShape.GetSolidRect("SD2", "Shape1", material, ssOverwrite, color, xCenter, yCenter, h, w, rotation, reinf, matRebar))
    End Sub

    <Fact>
    Public Sub Groups()
        Dim color As Integer
        Assert.Equal(0, model.GroupDef.SetGroup("G1", 255))
        ' The False literals go to ByRef parameters as temporaries, so whatever is handed back to
        ' them is discarded.
        Assert.Equal(0, model.GroupDef.GetGroup("G1", color, False, False, False, False, False, False, False, False, False, False, False))
        Assert.Equal(255, color)
        Assert.Equal(1, model.GroupDef.Count())
        ' Delete removes G1 from the list and every group record ending in |G1; it would return 1
        ' had G1 not been listed.
        Assert.Equal(0, model.GroupDef.Delete("G1"))
        Assert.Equal(0, model.GroupDef.Count())
    End Sub

    <Fact>
    Public Sub Constraints()
        Dim axis As eConstraintAxis, csys As String = ""
        ' The enum is stored as it is and fits the ByRef enum parameter directly; a stored number
        ' of another primitive type would go through Enum.ToObject.
        Assert.Equal(0, model.ConstraintDef.SetDiaphragm("C1", eConstraintAxis.Z, "Local"))
        Assert.Equal(0, model.ConstraintDef.GetDiaphragm("C1", axis, csys))
        Assert.Equal(eConstraintAxis.Z, axis)
        Assert.Equal("Local", csys)
    End Sub

    <Fact>
    Public Sub Diaphragms()
        Dim semiRigid As Boolean
        Assert.Equal(0, model.Diaphragm.SetDiaphragm("D1", True))
        ' The Diaphragm record for D1 moves to D2, so D1 has neither a record nor a list entry
        ' afterwards; the * record written by the Set stays under *.
        Assert.Equal(0, model.Diaphragm.ChangeName("D1", "D2"))
        Assert.Equal(0, model.Diaphragm.GetDiaphragm("D2", semiRigid))
        Assert.True(semiRigid)
        Assert.Equal(1, model.Diaphragm.GetDiaphragm("D1", semiRigid))
    End Sub

    <Fact>
    Public Sub PierAndSpandrelLabels()
        Dim multiStory As Boolean, count As Integer, names As String() = Nothing, multi As Boolean() = Nothing
        Assert.Equal(0, model.PierLabel.SetPier("P1"))
        ' GetPier has no outputs; it returns 0 only because P1 has a record and list entry, so P2
        ' gives 1.
        Assert.Equal(0, model.PierLabel.GetPier("P1"))
        Assert.Equal(1, model.PierLabel.GetPier("P2"))
        Assert.Equal(0, model.SpandrelLabel.SetSpandrel("S1", True))
        Assert.Equal(0, model.SpandrelLabel.GetSpandrel("S1", multiStory))
        Assert.True(multiStory)
        ' Only MyName is stored for GetNameList, so multi is left as passed and a count parameter
        ' named Num takes the length of names.
        model.SpandrelLabel.GetNameList(count, names, multi)
        Assert.Equal({"S1"}, names)
    End Sub

    <Fact>
    Public Sub GeneralizedDisplacements()
        Dim myType As Integer
        ' Add keyed by GD1 keeps all its arguments in the ||GD1 record, which GetTypeOAPI reads by
        ' parameter name.
        Assert.Equal(0, model.GenDispl.Add("GD1", 2))
        Assert.Equal(0, model.GenDispl.GetTypeOAPI("GD1", myType))
        Assert.Equal(2, myType)
    End Sub

    <Fact>
    Public Sub SectionCuts()
        Dim x As Double() = Nothing, y As Double() = Nothing, z As Double() = Nothing
        ' The three arrays are cloned into the ||SC1 record; GetQuad reads them back from there.
        Assert.Equal(0, model.SectCut.AddQuad("SC1", {0.0, 1.0, 1.0, 0.0}, {0.0, 0.0, 1.0, 1.0}, {2.0, 2.0, 2.0, 2.0}))
        Assert.Equal(0, model.SectCut.GetQuad("SC1", 1, x, y, z))
        Assert.Equal({0.0, 1.0, 1.0, 0.0}, x)
        Assert.Equal({2.0, 2.0, 2.0, 2.0}, z)
        ' Delete drops the name and the record, so the later GetQuad returns 1.
        Assert.Equal(0, model.SectCut.Delete("SC1"))
        Assert.Equal(1, model.SectCut.GetQuad("SC1", 1, x, y, z))
    End Sub

    <Fact>
    Public Sub FunctionsWithResponseSpectrumAndTimeHistory()
        Dim paramsOption, island, limitState, usageClass, specType, soilType, topography As Integer
        Dim latitude, longitude, nomLife, peakAccel, f0, tcs, hRatio, damping, q As Double
        ' The 17 arguments are stored under the NTC2018 stem for RS1; Get hands each back to the
        ' ByRef parameter of the same name and type.
        Assert.Equal(0, model.Func.FuncRS.SetNTC2018("RS1", 1, 45.1, 7.6, 0, 2, 3, 50.0, 0.25, 2.4, 0.3, 1, 2, 1, 1.0, 0.05, 1.5))
        Assert.Equal(0, model.Func.FuncRS.GetNTC2018("RS1", paramsOption, latitude, longitude, island, limitState, usageClass, nomLife, peakAccel, f0, tcs, specType, soilType, topography, hRatio, damping, q))
        Assert.Equal({45.1, 7.6, 0.25, 1.5}, {latitude, longitude, peakAccel, q})
        Assert.Equal({1, 2, 3}, {paramsOption, limitState, usageClass})
        ' HostStandIn answers any property of an interface type with its proxy rather than
        ' Nothing, so FuncTH is there though nothing was set on it.
        Assert.NotNull(model.Func.FuncTH)
    End Sub

    <Fact>
    Public Sub LoadPatternsWithAutoSeismic()
        Dim myType As eLoadPatternType, dirFlag, periodFlag, ctType, ibcOption, siteClass As Integer
        Dim eccen, userT, topZ, bottomZ, r, omega, cd, importance, latitude, longitude, ss, s1, tl, fa, fv As Double, userZ As Boolean, zipCode As String = ""
        Assert.Equal(0, model.LoadPatterns.Add("EQX", eLoadPatternType.Quake))
        ' MyType, stored by Add as an eLoadPatternType, is read from the ||EQX record.
        Assert.Equal(0, model.LoadPatterns.GetLoadType("EQX", myType))
        Assert.Equal(eLoadPatternType.Quake, myType)
        ' AutoSeismic has a store of its own, keyed here by the pattern name EQX.
        Assert.Equal(0, model.LoadPatterns.AutoSeismic.SetIBC2006("EQX", 1, 0.05, 2, 1, 0.5, False, 30.0, 0.0, 8.0, 3.0, 5.5, 1.25, 1, 0, 0, "", 1.5, 0.6, 8.0, 4, 1.0, 1.5))
        Assert.Equal(0, model.LoadPatterns.AutoSeismic.GetIBC2006("EQX", dirFlag, eccen, periodFlag, ctType, userT, userZ, topZ, bottomZ, r, omega, cd, importance, ibcOption, latitude, longitude, zipCode, ss, s1, tl, siteClass, fa, fv))
        Assert.Equal({0.05, 8.0, 5.5, 1.25, 1.5}, {eccen, r, cd, importance, ss})
        Assert.Equal(4, siteClass)
    End Sub

    <Fact>
    Public Sub LoadCasesWithStaticLinear()
        Dim count As Integer, loadTypes As String() = Nothing, loadNames As String() = Nothing, factors As Double() = Nothing
        ' SetCase adds LC1 to the static linear case list; SetLoads then stores its arrays under
        ' the Loads stem.
        Assert.Equal(0, model.LoadCases.StaticLinear.SetCase("LC1"))
        Assert.Equal(0, model.LoadCases.StaticLinear.SetLoads("LC1", 2, {"Load", "Load"}, {"DEAD", "LIVE"}, {1.2, 1.6}))
        ' count is the stored number of loads, or failing that the first array's length; both are
        ' 2.
        Assert.Equal(0, model.LoadCases.StaticLinear.GetLoads("LC1", count, loadTypes, loadNames, factors))
        Assert.Equal(2, count)
        Assert.Equal({"DEAD", "LIVE"}, loadNames)
        Assert.Equal({1.2, 1.6}, factors)
    End Sub

    <Fact>
    Public Sub Combinations()
        Dim comboType As Integer, count As Integer, names As String() = Nothing
        Assert.Equal(0, model.RespCombo.Add("COMB1", 1))
        Assert.Equal(0, model.RespCombo.GetTypeOAPI("COMB1", comboType))
        Assert.Equal(1, comboType)
        ' A second Add of COMB1 returns 1 and leaves the list and the first record untouched.
        Assert.Equal(1, model.RespCombo.Add("COMB1", 0))
        model.RespCombo.GetNameList(count, names)
        Assert.Equal({"COMB1"}, names)
    End Sub

    <Fact>
    Public Sub Analysis()
        Dim solverType, processType As Integer, force32 As Boolean, stiffCase As String = ""
        ' An Integer first parameter makes this unkeyed, so the options are kept in one * record.
        Assert.Equal(0, model.Analyze.SetSolverOption_1(2, 1, False, "DEAD"))
        Assert.Equal(0, model.Analyze.GetSolverOption_1(solverType, processType, force32, stiffCase))
        Assert.Equal({2, 1}, {solverType, processType})
        Assert.Equal("DEAD", stiffCase)
        ' RunAnalysis matches no handled call: it returns 0 and computes nothing.
        Assert.Equal(0, model.Analyze.RunAnalysis())
    End Sub

    <Fact>
    Public Sub ResultsWithSetup()
        Dim selected As Boolean, count As Integer, obj As String() = Nothing, elm As String() = Nothing, loadCase As String() = Nothing, stepType As String() = Nothing
        Dim stepNum As Double() = Nothing, u1 As Double() = Nothing, u2 As Double() = Nothing, u3 As Double() = Nothing, r1 As Double() = Nothing, r2 As Double() = Nothing, r3 As Double() = Nothing
        Assert.Equal(0, model.Results.Setup.SetCaseSelectedForOutput("DEAD"))
        Assert.Equal(0, model.Results.Setup.GetCaseSelectedForOutput("DEAD", selected))
        Assert.True(selected)
        ' JointDispl does not start with Get, so it returns 0 and leaves count at 0 and every
        ' array Nothing.
        Assert.Equal(0, model.Results.JointDispl("1", eItemTypeElm.ObjectElm, count, obj, elm, loadCase, stepType, stepNum, u1, u2, u3, r1, r2, r3))
        Assert.Equal(0, count)
    End Sub

    <Fact>
    Public Sub SteelDesignWithOneCode()
        Dim code As String = "", value As Double
        ' The code string is a ByVal String first parameter, so it becomes a list name and a key;
        ' GetCode, with a ByRef first parameter, reads the * record instead.
        Assert.Equal(0, model.DesignSteel.SetCode("AISC360-05"))
        Assert.Equal(0, model.DesignSteel.GetCode(code))
        Assert.Equal("AISC360-05", code)
        ' Preference records are unkeyed: a later SetPreference for another item would replace
        ' this one, since only the stem names the record.
        Assert.Equal(0, model.DesignSteel.AISC360_05_IBC2006.SetPreference(2, 0.95))
        Assert.Equal(0, model.DesignSteel.AISC360_05_IBC2006.GetPreference(2, value))
        Assert.Equal(0.95, value)
    End Sub

    <Fact>
    Public Sub ConcreteDesignWithOneCode()
        Dim section As String = "", value As Double, progDet As Boolean
        Assert.Equal(0, model.DesignConcrete.SetDesignSection("B1", "C500", False))
        Assert.Equal(0, model.DesignConcrete.GetDesignSection("B1", section))
        Assert.Equal("C500", section)
        ' Keyed by the frame name only, so one record per frame holds the last overwrite set,
        ' whatever its item number.
        Assert.Equal(0, model.DesignConcrete.ACI318_14.SetOverwrite("B1", 3, 0.9))
        Assert.Equal(0, model.DesignConcrete.ACI318_14.GetOverwrite("B1", 3, value, progDet))
        Assert.Equal(0.9, value)
    End Sub

    <Fact>
    Public Sub CompositeBeamDesign()
        Dim section As String = ""
        Assert.Equal(0, model.DesignCompositeBeam.SetDesignSection("B2", "W18X35", False))
        Assert.Equal(0, model.DesignCompositeBeam.GetDesignSection("B2", section))
        Assert.Equal("W18X35", section)
    End Sub

    <Fact>
    Public Sub CompositeColumnDesignWithOneCode()
        Dim code As String = "", value As Double
        ' The host at the default version has the AISC360_22 property that the version test finds
        ' missing at 1.0.
        Assert.Equal(0, model.DesignCompositeColumn.SetCode("AISC 360-22"))
        Assert.Equal(0, model.DesignCompositeColumn.GetCode(code))
        Assert.Equal("AISC 360-22", code)
        Assert.Equal(0, model.DesignCompositeColumn.AISC360_22.SetPreference(1, 0.75))
        Assert.Equal(0, model.DesignCompositeColumn.AISC360_22.GetPreference(1, value))
        Assert.Equal(0.75, value)
    End Sub

    <Fact>
    Public Sub SlabDesignWithStripAndCode()
        Dim guid As String = "", text As String = "kept", number As Double = 1.0
        Assert.Equal(0, model.DesignConcreteSlab.DesignStrip.SetGUID("DS1", "6F1C"))
        Assert.Equal(0, model.DesignConcreteSlab.DesignStrip.GetGUID("DS1", guid))
        Assert.Equal("6F1C", guid)
        ' Nothing was set for this code, so an unkeyed Get finds no record, still returns 0 and
        ' leaves text and number as passed.
        Assert.Equal(0, model.DesignConcreteSlab.ACI318_14.GetPreference(1, text, number))
        Assert.Equal("kept", text)
    End Sub

    <Fact>
    Public Sub ShearWallDesign()
        Dim value As String = "kept"
        ' As with slab preferences, an unkeyed Get with nothing stored returns 0 and writes
        ' nothing back.
        Assert.Equal(0, model.DesignShearWall.GetRebarPrefsPier(1, value))
        Assert.Equal("kept", value)
    End Sub

    <Fact>
    Public Sub DesignResultsWithDesignForces()
        Dim count As Integer, frame As String() = Nothing, combo As String() = Nothing, station As Double() = Nothing
        Dim p As Double() = Nothing, v2 As Double() = Nothing, v3 As Double() = Nothing, t As Double() = Nothing, m2 As Double() = Nothing, m3 As Double() = Nothing
        ' BeamDesignForces is not a Get call, so no result is produced and count stays 0.
        Assert.Equal(0, model.DesignResults.DesignForces.BeamDesignForces("B1", count, frame, combo, station, p, v2, v3, t, m2, m3))
        Assert.Equal(0, count)
    End Sub

    <Fact>
    Public Sub Detailing()
        Dim count As Integer, beamLines As String() = Nothing
        ' StartDetailing and ClearDetailing match no handled call and only return 0;
        ' GetDetailedBeamLines finds nothing stored and leaves count at 0.
        Assert.Equal(0, model.Detailing.StartDetailing(True))
        Assert.Equal(0, model.Detailing.GetDetailedBeamLines(count, beamLines))
        Assert.Equal(0, count)
        Assert.Equal(0, model.Detailing.ClearDetailing())
    End Sub

    <Fact>
    Public Sub DatabaseTables()
        Dim version As Integer = 1, fields As String() = {"Name", "Height"}, data As String() = {"Story1", "3.5"}
        Dim readVersion As Integer, readFields As String() = Nothing, records As Integer, readData As String() = Nothing
        Assert.Equal(0, model.DatabaseTables.SetTableForEditingArray("Story Definitions", version, fields, 1, data))
        ' Keyed again by table name; the ByVal group name is skipped and each ByRef output gets
        ' the stored value of the same name.
        Assert.Equal(0, model.DatabaseTables.GetTableForEditingArray("Story Definitions", "", readVersion, readFields, records, readData))
        Assert.Equal(1, readVersion)
        Assert.Equal(fields, readFields)
        Assert.Equal(data, readData)
        ' No table of that name was set or listed, so the Get returns 1.
        Assert.Equal(1, model.DatabaseTables.GetTableForEditingArray("Frame Sections", "", readVersion, readFields, records, readData))
    End Sub

    <Fact>
    Public Sub Selection()
        Dim count As Integer, types As Integer() = Nothing, names As String() = Nothing
        ' All and ClearSelection return 0 without doing anything, and GetSelected finds nothing
        ' stored and returns 0.
        Assert.Equal(0, model.SelectObj.All())
        Assert.Equal(0, model.SelectObj.GetSelected(count, types, names))
        Assert.Equal(0, model.SelectObj.ClearSelection())
    End Sub

End Class
