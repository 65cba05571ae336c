Imports ETABSv1

''' <summary>
''' Builds a small model through the API and prints what the host program hands back. The host
''' program's file is the first argument; by default the stand-in host program beside this example.
''' </summary>
Module Example

    ''' <summary>
    ''' Main runs one fixed sequence against a single SapModel: start the host, build stories, a
    ''' column and loads, read them back, save, analyze, read results and exit. Each Integer result
    ''' is printed or discarded, never tested, so later steps still run after an earlier one returns
    ''' a nonzero value.
    ''' </summary>
    Sub Main(args As String())
        ' Without an argument, the host path is HostStandIn.exe in the application's base
        ' directory, so the example does not depend on the current working directory.
        Dim hostPath As String = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HostStandIn.exe"))
        Dim helper As cHelper = New Helper
        ' Helper.CreateObject loads that file, takes the first concrete class assignable to cOAPI
        ' and wraps a new instance in a wOAPI; with no such class, First throws
        ' InvalidOperationException.
        Dim api As cOAPI = helper.CreateObject(hostPath)
        ' Operands are evaluated left to right, so the version is read before ApplicationStart,
        ' and both run before SapModel is fetched.
        Console.WriteLine("API version " & api.GetOAPIVersionNumber() & ", start " & api.ApplicationStart())
        Dim model As cSapModel = api.SapModel

        model.File.NewSteelDeck(2, 3.5, 4.0, 3, 3, 6.0, 8.0)
        ' Each array holds two entries to match the story count 2; index 0 describes Story1 and
        ' index 1 Story2, so Story1 gets 4.0 and Story2 gets 3.5.
        model.Story.SetStories_2(0, 2, {"Story1", "Story2"}, {4.0, 3.5}, {True, False}, {"", "Story1"}, {False, False}, {0.0, 0.0}, {0, 0})
        Dim baseElevation As Double, storyCount As Integer, storyNames As String() = Nothing, heights As Double() = Nothing
        ' For each output passed as Nothing, VB hands the host a temporary, so only the four named
        ' variables keep values.
        model.Story.GetStories_2(baseElevation, storyCount, storyNames, Nothing, heights, Nothing, Nothing, Nothing, Nothing, Nothing)
        ' If the host leaves storyNames or heights as Nothing, String.Join throws
        ' ArgumentNullException here.
        Console.WriteLine("stories " & String.Join(", ", storyNames) & " heights " & String.Join(", ", heights))

        Dim bottom As String = "", top As String = "", column As String = ""
        ' AddCartesian writes the new point's name into bottom, and below into top; those names,
        ' not the coordinates, connect the points to the frame.
        model.PointObj.AddCartesian(0, 0, 0, bottom)
        model.PointObj.AddCartesian(0, 0, 4.0, top)
        ' The literal array is passed ByRef through a temporary, so anything the host writes back
        ' into it is lost.
        model.PointObj.SetRestraint(bottom, {True, True, True, True, True, True})
        model.PropFrame.SetRectangle("C400", "C30", 0.4, 0.4)
        ' C400 is defined on the line above before AddByPoint names it; column receives the new
        ' frame's name.
        model.FrameObj.AddByPoint(bottom, top, column, "C400")
        Dim x, y, z As Double, pointI As String = "", pointJ As String = "", section As String = "", auto As String = ""
        ' These reads can be checked against the inputs: top was added at (0, 0, 4.0), and the
        ' frame runs from bottom to top with section C400.
        model.PointObj.GetCoordCartesian(top, x, y, z)
        model.FrameObj.GetPoints(column, pointI, pointJ)
        model.FrameObj.GetSection(column, section, auto)
        Console.WriteLine("point " & top & " at (" & x & ", " & y & ", " & z & ")")
        Console.WriteLine("frame " & column & " from " & pointI & " to " & pointJ & ", section " & section)

        ' The two trailing arguments equal the defaults of cLoadPatterns.Add, so omitting them
        ' would make the same call.
        model.LoadPatterns.Add("LIVE", eLoadPatternType.Live, 0, True)
        model.RespCombo.Add("COMB1", 0)
        Dim patternType As eLoadPatternType, comboCount As Integer, combos As String() = Nothing
        model.LoadPatterns.GetLoadType("LIVE", patternType)
        ' Joining combos throws if the host returns it as Nothing.
        model.RespCombo.GetNameList(comboCount, combos)
        Console.WriteLine("load pattern LIVE is " & patternType.ToString() & ", combinations " & String.Join(", ", combos))

        Dim modelFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "example-model.edb")
        Dim folder As String = ""
        Console.WriteLine("save " & model.File.Save(modelFile))
        ' GetFilePath runs after Save, so folder reflects the file just written.
        model.File.GetFilePath(folder)
        Console.WriteLine("saved in " & folder)
        Console.WriteLine("run analysis " & model.Analyze.RunAnalysis())
        Dim results As Integer, objects As String() = Nothing, elements As String() = Nothing, cases As String() = Nothing, stepTypes As String() = Nothing
        Dim steps As Double() = Nothing, u1 As Double() = Nothing, u2 As Double() = Nothing, u3 As Double() = Nothing, r1 As Double() = Nothing, r2 As Double() = Nothing, r3 As Double() = Nothing
        model.Results.Setup.SetCaseSelectedForOutput("LIVE")
        ' JointDispl runs inside the concatenation before results is appended, so the printed
        ' count is the value it has just filled.
        Console.WriteLine("joint displacements " & model.Results.JointDispl(top, eItemTypeElm.ObjectElm, results, objects, elements, cases, stepTypes, steps, u1, u2, u3, r1, r2, r3) & ", " & results & " results")
        ' FileSave is False at exit; the model was already saved explicitly above.
        Console.WriteLine("exit " & api.ApplicationExit(False))
    End Sub

End Module
