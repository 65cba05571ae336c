''' <summary>
''' Adapter for cAnalysisResults. Each member passes its arguments to ObjInner and returns the
''' inner result code untouched. Setup is built once in each constructor.
''' </summary>
Friend Class wAnalysisResults
    Inherits cWrapper(Of cAnalysisResults)
    Implements cAnalysisResults

    ''' <summary>
    ''' Holds the Setup adapter built in each constructor. It is typed as the concrete
    ''' wAnalysisResultsSetup so the constructors can create it, while the property below exposes it
    ''' only as cAnalysisResultsSetup.
    ''' </summary>
    Private m_Setup As wAnalysisResultsSetup
    ''' <summary>
    ''' This property is Private and marked Implements, as is every member below, so it can be
    ''' reached only through a cAnalysisResults reference and never through a wAnalysisResults one.
    ''' Each read returns the one instance built at construction. A caller therefore gets the
    ''' adapter, not the inner object's own Setup, and setup calls pass through
    ''' wAnalysisResultsSetup too.
    ''' </summary>
    Private ReadOnly Property Setup As cAnalysisResultsSetup Implements cAnalysisResults.Setup
        Get
            Return m_Setup
        End Get
    End Property

    ''' <summary>
    ''' Wraps an object already in hand. Visual Basic requires MyBase.New to be the first statement.
    ''' Only after it does the constructor read the inner object's Setup through SafeProp and wrap
    ''' that in its own adapter.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
        m_Setup = New wAnalysisResultsSetup(SafeProp(Function(t) t.Setup))
    End Sub
    ''' <summary>
    ''' Builds from a channel name instead. The Setup adapter is given the same channel name rather
    ''' than anything read from an inner object, so the results wrapper and its Setup are created
    ''' the same way.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
        m_Setup = New wAnalysisResultsSetup(channelName)
    End Sub

    ''' <summary>
    ''' Name and ItemTypeElm are the only values passed by value. NumberResults and every result
    ''' array go on to the inner call as the same variables, so this adapter never sizes, fills or
    ''' checks them. The call is positional, and all the arrays from F11 on are Double(), so
    ''' swapping two of them would still compile and silently exchange results.
    ''' </summary>
    Private Function AreaForceShell(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F11 As Double(), ByRef F22 As Double(), ByRef F12 As Double(), ByRef FMax As Double(), ByRef FMin As Double(), ByRef FAngle As Double(), ByRef FVM As Double(), ByRef M11 As Double(), ByRef M22 As Double(), ByRef M12 As Double(), ByRef MMax As Double(), ByRef MMin As Double(), ByRef MAngle As Double(), ByRef V13 As Double(), ByRef V23 As Double(), ByRef VMax As Double(), ByRef VAngle As Double()) As Integer Implements cAnalysisResults.AreaForceShell
        Return ObjInner.AreaForceShell(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, F11, F22, F12, FMax, FMin, FAngle, FVM, M11, M22, M12, MMax, MMin, MAngle, V13, V23, VMax, VAngle)
    End Function

    ''' <summary>
    ''' The leading arguments up to StepNum match AreaForceShell. They are followed only by the
    ''' three forces F1, F2, F3 and the three moments M1, M2, M3, for fifteen arguments in all.
    ''' </summary>
    Private Function AreaJointForceShell(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.AreaJointForceShell
        Return ObjInner.AreaJointForceShell(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, F1, F2, F3, M1, M2, M3)
    End Function

    ''' <summary>
    ''' There are twenty-seven arguments: the nine leading ones, seven Top arrays, seven Bot arrays,
    ''' then four Avg arrays. Each must stay in the position the signature gives it, because the
    ''' compiler cannot tell one Double() from another.
    ''' </summary>
    Private Function AreaStressShell(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef S11Top As Double(), ByRef S22Top As Double(), ByRef S12Top As Double(), ByRef SMaxTop As Double(), ByRef SMinTop As Double(), ByRef SAngleTop As Double(), ByRef SVMTop As Double(), ByRef S11Bot As Double(), ByRef S22Bot As Double(), ByRef S12Bot As Double(), ByRef SMaxBot As Double(), ByRef SMinBot As Double(), ByRef SAngleBot As Double(), ByRef SVMBot As Double(), ByRef S13Avg As Double(), ByRef S23Avg As Double(), ByRef SMaxAvg As Double(), ByRef SAngleAvg As Double()) As Integer Implements cAnalysisResults.AreaStressShell
        Return ObjInner.AreaStressShell(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, S11Top, S22Top, S12Top, SMaxTop, SMinTop, SAngleTop, SVMTop, S11Bot, S22Bot, S12Bot, SMaxBot, SMinBot, SAngleBot, SVMBot, S13Avg, S23Avg, SMaxAvg, SAngleAvg)
    End Function

    ''' <summary>
    ''' Layer, IntPtNum and IntPtLoc sit between Elm and PointElm rather than after StepNum.
    ''' IntPtNum is the only Integer() result array in this class, so a mismatch there would fail to
    ''' compile instead of passing silently.
    ''' </summary>
    Private Function AreaStressShellLayered(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef Layer As String(), ByRef IntPtNum As Integer(), ByRef IntPtLoc As Double(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef S11 As Double(), ByRef S22 As Double(), ByRef S12 As Double(), ByRef SMax As Double(), ByRef SMin As Double(), ByRef SAngle As Double(), ByRef SVM As Double(), ByRef S13Avg As Double(), ByRef S23Avg As Double(), ByRef SMaxAvg As Double(), ByRef SAngleAvg As Double()) As Integer Implements cAnalysisResults.AreaStressShellLayered
        Return ObjInner.AreaStressShellLayered(Name, ItemTypeElm, NumberResults, Obj, Elm, Layer, IntPtNum, IntPtLoc, PointElm, LoadCase, StepType, StepNum, S11, S22, S12, SMax, SMin, SAngle, SVM, S13Avg, S23Avg, SMaxAvg, SAngleAvg)
    End Function

    ''' <summary>
    ''' No Obj, Elm, LoadCase, StepType or StepNum arrays appear here. The six mass arrays U1 to R3
    ''' are keyed by PointElm alone.
    ''' </summary>
    Private Function AssembledJointMass(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef PointElm As String(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.AssembledJointMass
        Return ObjInner.AssembledJointMass(Name, ItemTypeElm, NumberResults, PointElm, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Takes no Name or ItemTypeElm, so nothing selects which items are reported. GX, GY and GZ are
    ''' single Doubles, not arrays, unlike every other output. ParamMy keeps its place between MX
    ''' and MZ in the inner call.
    ''' </summary>
    Private Function BaseReact(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef FX As Double(), ByRef FY As Double(), ByRef FZ As Double(), ByRef MX As Double(), ByRef ParamMy As Double(), ByRef MZ As Double(), ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double) As Integer Implements cAnalysisResults.BaseReact
        Return ObjInner.BaseReact(NumberResults, LoadCase, StepType, StepNum, FX, FY, FZ, MX, ParamMy, MZ, GX, GY, GZ)
    End Function

    ''' <summary>
    ''' The first thirteen arguments are those of BaseReact in the same order. Nine centroid arrays
    ''' follow: X, Y and Z for FX, then for FY, then for FZ.
    ''' </summary>
    Private Function BaseReactWithCentroid(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef FX As Double(), ByRef FY As Double(), ByRef FZ As Double(), ByRef MX As Double(), ByRef ParamMy As Double(), ByRef MZ As Double(), ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double, ByRef XCentroidForFX As Double(), ByRef YCentroidForFX As Double(), ByRef ZCentroidForFX As Double(), ByRef XCentroidForFY As Double(), ByRef YCentroidForFY As Double(), ByRef ZCentroidForFY As Double(), ByRef XCentroidForFZ As Double(), ByRef YCentroidForFZ As Double(), ByRef ZCentroidForFZ As Double()) As Integer Implements cAnalysisResults.BaseReactWithCentroid
        Return ObjInner.BaseReactWithCentroid(NumberResults, LoadCase, StepType, StepNum, FX, FY, FZ, MX, ParamMy, MZ, GX, GY, GZ, XCentroidForFX, YCentroidForFX, ZCentroidForFX, XCentroidForFY, YCentroidForFY, ZCentroidForFY, XCentroidForFZ, YCentroidForFZ, ZCentroidForFZ)
    End Function

    ''' <summary>
    ''' The shortest result call: the count, the three arrays that identify case and step, and
    ''' Factor.
    ''' </summary>
    Private Function BucklingFactor(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Factor As Double()) As Integer Implements cAnalysisResults.BucklingFactor
        Return ObjInner.BucklingFactor(NumberResults, LoadCase, StepType, StepNum, Factor)
    End Function

    ''' <summary>
    ''' Obj and Elm are each followed by their station arrays, ObjSta and ElmSta, and there is no
    ''' PointElm. This differs from the link and joint-force calls, so the order cannot be copied
    ''' from them.
    ''' </summary>
    Private Function FrameForce(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef ObjSta As Double(), ByRef Elm As String(), ByRef ElmSta As Double(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.FrameForce
        Return ObjInner.FrameForce(Name, ItemTypeElm, NumberResults, Obj, ObjSta, Elm, ElmSta, LoadCase, StepType, StepNum, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Same sixteen-slot shape as AreaJointForceShell and LinkJointForce, differing only in the
    ''' inner method named. A line copied from one of them must have that name changed.
    ''' </summary>
    Private Function FrameJointForce(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.FrameJointForce
        Return ObjInner.FrameJointForce(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, F1, F2, F3, M1, M2, M3)
    End Function

    ''' <summary>
    ''' There is no ItemTypeElm. Name is the only input, and GD and DType come back as String arrays
    ''' beside the Double Value array.
    ''' </summary>
    Private Function GeneralizedDispl(Name As String, ByRef NumberResults As Integer, ByRef GD As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef DType As String(), ByRef Value As Double()) As Integer Implements cAnalysisResults.GeneralizedDispl
        Return ObjInner.GeneralizedDispl(Name, NumberResults, GD, LoadCase, StepType, StepNum, DType, Value)
    End Function

    ''' <summary>
    ''' JointAcc, JointAccAbs, JointDispl, JointDisplAbs, JointVel, JointVelAbs, LinkDeformation and
    ''' ModeShape share this fourteen-argument shape with no PointElm. Only the inner method called
    ''' tells them apart.
    ''' </summary>
    Private Function JointAcc(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointAcc
        Return ObjInner.JointAcc(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Same arguments as JointAcc, sent to the inner JointAccAbs.
    ''' </summary>
    Private Function JointAccAbs(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointAccAbs
        Return ObjInner.JointAccAbs(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Same arguments as JointAcc, sent to the inner JointDispl.
    ''' </summary>
    Private Function JointDispl(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointDispl
        Return ObjInner.JointDispl(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Same arguments as JointDispl, sent to the inner JointDisplAbs.
    ''' </summary>
    Private Function JointDisplAbs(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointDisplAbs
        Return ObjInner.JointDisplAbs(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Same positions as JointDispl, but the six arrays are named F1 to M3 instead of U1 to R3.
    ''' </summary>
    Private Function JointReact(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.JointReact
        Return ObjInner.JointReact(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, F1, F2, F3, M1, M2, M3)
    End Function

    ''' <summary>
    ''' Same arguments as JointAcc, sent to the inner JointVel.
    ''' </summary>
    Private Function JointVel(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointVel
        Return ObjInner.JointVel(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Same arguments as JointVel, sent to the inner JointVelAbs.
    ''' </summary>
    Private Function JointVelAbs(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.JointVelAbs
        Return ObjInner.JointVelAbs(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Uses the fourteen-argument joint shape without PointElm, unlike LinkForce and
    ''' LinkJointForce, which both add PointElm after Elm.
    ''' </summary>
    Private Function LinkDeformation(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.LinkDeformation
        Return ObjInner.LinkDeformation(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' PointElm follows Elm, then P, V2, V3, T, M2, M3 in the order FrameForce uses, but with no
    ''' station arrays.
    ''' </summary>
    Private Function LinkForce(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.LinkForce
        Return ObjInner.LinkForce(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Same arguments as FrameJointForce, sent to the inner LinkJointForce.
    ''' </summary>
    Private Function LinkJointForce(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.LinkJointForce
        Return ObjInner.LinkJointForce(Name, ItemTypeElm, NumberResults, Obj, Elm, PointElm, LoadCase, StepType, StepNum, F1, F2, F3, M1, M2, M3)
    End Function

    ''' <summary>
    ''' ItemType here is a String() result like the others, unrelated to the eItemType enum. There
    ''' is no StepType or StepNum; Item, Stat and Dyn follow LoadCase.
    ''' </summary>
    Private Function ModalLoadParticipationRatios(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef ItemType As String(), ByRef Item As String(), ByRef Stat As Double(), ByRef Dyn As Double()) As Integer Implements cAnalysisResults.ModalLoadParticipationRatios
        Return ObjInner.ModalLoadParticipationRatios(NumberResults, LoadCase, ItemType, Item, Stat, Dyn)
    End Function

    ''' <summary>
    ''' Seventeen arguments. After Period, the order is UX, UY, UZ, then their three Sum arrays,
    ''' then RX, RY, RZ, then their three Sum arrays.
    ''' </summary>
    Private Function ModalParticipatingMassRatios(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef UX As Double(), ByRef UY As Double(), ByRef UZ As Double(), ByRef SumUX As Double(), ByRef SumUY As Double(), ByRef SumUZ As Double(), ByRef RX As Double(), ByRef RY As Double(), ByRef RZ As Double(), ByRef SumRX As Double(), ByRef SumRY As Double(), ByRef SumRZ As Double()) As Integer Implements cAnalysisResults.ModalParticipatingMassRatios
        Return ObjInner.ModalParticipatingMassRatios(NumberResults, LoadCase, StepType, StepNum, Period, UX, UY, UZ, SumUX, SumUY, SumUZ, RX, RY, RZ, SumRX, SumRY, SumRZ)
    End Function

    ''' <summary>
    ''' After Period come the six direction arrays with no running sums, then ModalMass and
    ''' ModalStiff.
    ''' </summary>
    Private Function ModalParticipationFactors(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef UX As Double(), ByRef UY As Double(), ByRef UZ As Double(), ByRef RX As Double(), ByRef RY As Double(), ByRef RZ As Double(), ByRef ModalMass As Double(), ByRef ModalStiff As Double()) As Integer Implements cAnalysisResults.ModalParticipationFactors
        Return ObjInner.ModalParticipationFactors(NumberResults, LoadCase, StepType, StepNum, Period, UX, UY, UZ, RX, RY, RZ, ModalMass, ModalStiff)
    End Function

    ''' <summary>
    ''' Period, Frequency, CircFreq and EigenValue follow the three case and step arrays.
    ''' </summary>
    Private Function ModalPeriod(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef Frequency As Double(), ByRef CircFreq As Double(), ByRef EigenValue As Double()) As Integer Implements cAnalysisResults.ModalPeriod
        Return ObjInner.ModalPeriod(NumberResults, LoadCase, StepType, StepNum, Period, Frequency, CircFreq, EigenValue)
    End Function

    ''' <summary>
    ''' Same arguments as JointDispl, sent to the inner ModeShape.
    ''' </summary>
    Private Function ModeShape(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.ModeShape
        Return ObjInner.ModeShape(Name, ItemTypeElm, NumberResults, Obj, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' There is no Obj array; results are listed by Elm only, followed by the usual case, step and
    ''' six displacement arrays.
    ''' </summary>
    Private Function PanelZoneDeformation(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer Implements cAnalysisResults.PanelZoneDeformation
        Return ObjInner.PanelZoneDeformation(Name, ItemTypeElm, NumberResults, Elm, LoadCase, StepType, StepNum, U1, U2, U3, R1, R2, R3)
    End Function

    ''' <summary>
    ''' Elm and PointElm with no Obj. The force arrays P to M3 are in FrameForce order.
    ''' </summary>
    Private Function PanelZoneForce(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.PanelZoneForce
        Return ObjInner.PanelZoneForce(Name, ItemTypeElm, NumberResults, Elm, PointElm, LoadCase, StepType, StepNum, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Same positions as SectionCutDesign, but the six results are F1 to M3 rather than P to M3.
    ''' </summary>
    Private Function SectionCutAnalysis(ByRef NumberResults As Integer, ByRef SCut As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.SectionCutAnalysis
        Return ObjInner.SectionCutAnalysis(NumberResults, SCut, LoadCase, StepType, StepNum, F1, F2, F3, M1, M2, M3)
    End Function

    ''' <summary>
    ''' Same positions as SectionCutAnalysis, with P, V2, V3, T, M2, M3 as the results.
    ''' </summary>
    Private Function SectionCutDesign(ByRef NumberResults As Integer, ByRef SCut As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.SectionCutDesign
        Return ObjInner.SectionCutDesign(NumberResults, SCut, LoadCase, StepType, StepNum, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Mirrors AreaStressShell's twenty-seven positions, with strain arrays in place of stresses.
    ''' The lower-case parameter names make no difference, because Visual Basic names are
    ''' case-insensitive.
    ''' </summary>
    Private Function AreaStrainShell(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef obj As String(), ByRef elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef e11top As Double(), ByRef e22top As Double(), ByRef g12top As Double(), ByRef emaxtop As Double(), ByRef emintop As Double(), ByRef eangletop As Double(), ByRef evmtop As Double(), ByRef e11bot As Double(), ByRef e22bot As Double(), ByRef g12bot As Double(), ByRef emaxbot As Double(), ByRef eminbot As Double(), ByRef eanglebot As Double(), ByRef evmbot As Double(), ByRef g13avg As Double(), ByRef g23avg As Double(), ByRef gmaxavg As Double(), ByRef gangleavg As Double()) As Integer Implements cAnalysisResults.AreaStrainShell
        Return ObjInner.AreaStrainShell(Name, ItemTypeElm, NumberResults, obj, elm, PointElm, LoadCase, StepType, StepNum, e11top, e22top, g12top, emaxtop, emintop, eangletop, evmtop, e11bot, e22bot, g12bot, emaxbot, eminbot, eanglebot, evmbot, g13avg, g23avg, gmaxavg, gangleavg)
    End Function

    ''' <summary>
    ''' Mirrors AreaStressShellLayered: Layer, IntPtNum and IntPtLoc again sit before PointElm, and
    ''' strain arrays replace the stress ones.
    ''' </summary>
    Private Function AreaStrainShellLayered(Name As String, ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef obj As String(), ByRef elm As String(), ByRef Layer As String(), ByRef IntPtNum As Integer(), ByRef IntPtLoc As Double(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef E11 As Double(), ByRef E22 As Double(), ByRef G12 As Double(), ByRef EMax As Double(), ByRef EMin As Double(), ByRef EAngle As Double(), ByRef EVM As Double(), ByRef G13avg As Double(), ByRef G23avg As Double(), ByRef GMaxavg As Double(), ByRef GAngleavg As Double()) As Integer Implements cAnalysisResults.AreaStrainShellLayered
        Return ObjInner.AreaStrainShellLayered(Name, ItemTypeElm, NumberResults, obj, elm, Layer, IntPtNum, IntPtLoc, PointElm, LoadCase, StepType, StepNum, E11, E22, G12, EMax, EMin, EAngle, EVM, G13avg, G23avg, GMaxavg, GAngleavg)
    End Function

    ''' <summary>
    ''' Has no StepType or StepNum. Location follows LoadCase, and StoryName and PierName come
    ''' first.
    ''' </summary>
    Private Function PierForce(ByRef NumberResults As Integer, ByRef StoryName As String(), ByRef PierName As String(), ByRef LoadCase As String(), ByRef Location As String(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.PierForce
        Return ObjInner.PierForce(NumberResults, StoryName, PierName, LoadCase, Location, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Same positions as PierForce, with SpandrelName in place of PierName.
    ''' </summary>
    Private Function SpandrelForce(ByRef NumberResults As Integer, ByRef StoryName As String(), ByRef SpandrelName As String(), ByRef LoadCase As String(), ByRef Location As String(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer Implements cAnalysisResults.SpandrelForce
        Return ObjInner.SpandrelForce(NumberResults, StoryName, SpandrelName, LoadCase, Location, P, V2, V3, T, M2, M3)
    End Function

    ''' <summary>
    ''' Takes no input value at all. Name here is a String() result filled alongside Story and
    ''' Label, not an item to look up.
    ''' </summary>
    Private Function JointDrifts(ByRef NumberResults As Integer, ByRef Story As String(), ByRef Label As String(), ByRef Name As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef DisplacementX As Double(), ByRef DisplacementY As Double(), ByRef DriftX As Double(), ByRef DriftY As Double()) As Integer Implements cAnalysisResults.JointDrifts
        Return ObjInner.JointDrifts(NumberResults, Story, Label, Name, LoadCase, StepType, StepNum, DisplacementX, DisplacementY, DriftX, DriftY)
    End Function

    ''' <summary>
    ''' Direction and Drift follow StepNum, then Label and the coordinates X, Y, Z, in that order.
    ''' </summary>
    Private Function StoryDrifts(ByRef NumberResults As Integer, ByRef Story As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Direction As String(), ByRef Drift As Double(), ByRef Label As String(), ByRef X As Double(), ByRef Y As Double(), ByRef Z As Double()) As Integer Implements cAnalysisResults.StoryDrifts
        Return ObjInner.StoryDrifts(NumberResults, Story, LoadCase, StepType, StepNum, Direction, Drift, Label, X, Y, Z)
    End Function
End Class
