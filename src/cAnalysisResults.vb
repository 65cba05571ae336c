' Declares the COM-visible contract for reading results after an analysis: shell forces, stresses
' and strains, frame, link and panel-zone forces, joint motions and reactions, modal and buckling
' values, section cuts, pier and spandrel forces and drifts. Every function returns an Integer and
' gives its data back through ByRef parameters, mostly a NumberResults count followed by one array
' per reported quantity. Many functions share an identical parameter list, so calling code can
' reuse one set of output arrays across them. Case, combination and option settings sit on a
' separate interface reached through the Setup property.
Option Strict Off
Option Explicit On


Imports System.Runtime.InteropServices
''' <summary>
''' The GUID is the interface's COM identity, so changing it turns this into a different interface
''' for every existing client. With no InterfaceType attribute, .NET exposes the interface as dual.
''' Declaration order therefore also fixes the vtable layout for early-bound callers, so new members
''' belong at the end.
''' </summary>
<Guid("7603BF75-2A18-421B-8660-8B4D2695C4AC")>
Public Interface cAnalysisResults
	
	''' <summary>
	''' Late-bound callers invoke members by DispId, so each number must stay unique within the
	''' interface and unchanged. Name and ItemTypeElm go in ByVal. The count and arrays are ByRef,
	''' so the implementation can replace the caller's arrays with ones of its own size.
	''' </summary>
	<DispId(1)>
	Function AreaForceShell(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F11 As Double(), ByRef F22 As Double(), ByRef F12 As Double(), ByRef FMax As Double(), ByRef FMin As Double(), ByRef FAngle As Double(), ByRef FVM As Double(), ByRef M11 As Double(), ByRef M22 As Double(), ByRef M12 As Double(), ByRef MMax As Double(), ByRef MMin As Double(), ByRef MAngle As Double(), ByRef V13 As Double(), ByRef V23 As Double(), ByRef VMax As Double(), ByRef VAngle As Double()) As Integer
	
	<DispId(2)>
	Function AreaJointForceShell(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	''' <summary>
	''' Stresses come in three groups: a Top set and a Bot set, each with S11, S22, S12, max, min,
	''' angle and VM, and an Avg set of four arrays (S13, S23, max, angle).
	''' </summary>
	<DispId(3)>
	Function AreaStressShell(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef S11Top As Double(), ByRef S22Top As Double(), ByRef S12Top As Double(), ByRef SMaxTop As Double(), ByRef SMinTop As Double(), ByRef SAngleTop As Double(), ByRef SVMTop As Double(), ByRef S11Bot As Double(), ByRef S22Bot As Double(), ByRef S12Bot As Double(), ByRef SMaxBot As Double(), ByRef SMinBot As Double(), ByRef SAngleBot As Double(), ByRef SVMBot As Double(), ByRef S13Avg As Double(), ByRef S23Avg As Double(), ByRef SMaxAvg As Double(), ByRef SAngleAvg As Double()) As Integer
	
	''' <summary>
	''' Unlike AreaStressShell, this adds Layer, IntPtNum (Integer array) and IntPtLoc (Double
	''' array), and gives one set of in-plane components instead of separate top and bottom sets.
	''' The four Avg arrays are the same as in AreaStressShell.
	''' </summary>
	<DispId(4)>
	Function AreaStressShellLayered(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef Layer As String(), ByRef IntPtNum As Integer(), ByRef IntPtLoc As Double(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef S11 As Double(), ByRef S22 As Double(), ByRef S12 As Double(), ByRef SMax As Double(), ByRef SMin As Double(), ByRef SAngle As Double(), ByRef SVM As Double(), ByRef S13Avg As Double(), ByRef S23Avg As Double(), ByRef SMaxAvg As Double(), ByRef SAngleAvg As Double()) As Integer
	
	''' <summary>
	''' Unlike the neighbouring functions, there are no object, load-case or step arrays. Only
	''' PointElm names and six components, U1 to R3, come back.
	''' </summary>
	<DispId(5)>
	Function AssembledJointMass(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef PointElm As String(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	''' <summary>
	''' There is no Name or ItemTypeElm, so the call is not scoped to one item. GX, GY and GZ are
	''' single ByRef Doubles, not arrays, so one location comes back per call. cAnalysisResultsSetup
	''' has a Get/SetOptionBaseReactLoc triple with the same names. The Y moment is named ParamMy,
	''' not MY.
	''' </summary>
	<DispId(6)>
	Function BaseReact(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef FX As Double(), ByRef FY As Double(), ByRef FZ As Double(), ByRef MX As Double(), ByRef ParamMy As Double(), ByRef MZ As Double(), ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double) As Integer
	
	''' <summary>
	''' The leading arguments match BaseReact in the same order. They are followed by nine centroid
	''' arrays: an X, Y, Z triple for each of FX, FY and FZ.
	''' </summary>
	<DispId(7)>
	Function BaseReactWithCentroid(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef FX As Double(), ByRef FY As Double(), ByRef FZ As Double(), ByRef MX As Double(), ByRef ParamMy As Double(), ByRef MZ As Double(), ByRef GX As Double, ByRef GY As Double, ByRef GZ As Double, ByRef XCentroidForFX As Double(), ByRef YCentroidForFX As Double(), ByRef ZCentroidForFX As Double(), ByRef XCentroidForFY As Double(), ByRef YCentroidForFY As Double(), ByRef ZCentroidForFY As Double(), ByRef XCentroidForFZ As Double(), ByRef YCentroidForFZ As Double(), ByRef ZCentroidForFZ As Double()) As Integer
	
	''' <summary>
	''' Returns only case and step identification plus a single Factor array.
	''' </summary>
	<DispId(8)>
	Function BucklingFactor(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Factor As Double()) As Integer
	
	''' <summary>
	''' Unlike the joint-force functions, this returns stations. ObjSta and ElmSta are Double arrays
	''' that sit next to Obj and Elm, and the force set is P, V2, V3, T, M2, M3 rather than F1 to
	''' M3.
	''' </summary>
	<DispId(9)>
	Function FrameForce(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef ObjSta As Double(), ByRef Elm As String(), ByRef ElmSta As Double(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	''' <summary>
	''' The parameter list is identical in type and order to AreaJointForceShell and LinkJointForce,
	''' so one set of output arrays can serve all three.
	''' </summary>
	<DispId(10)>
	Function FrameJointForce(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	''' <summary>
	''' Takes a Name but no ItemTypeElm. DType is a string array that accompanies the single Value
	''' array.
	''' </summary>
	<DispId(11)>
	Function GeneralizedDispl(ByVal Name As String, ByRef NumberResults As Integer, ByRef GD As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef DType As String(), ByRef Value As Double()) As Integer
	
	''' <summary>
	''' JointAcc, JointAccAbs, JointDispl, JointDisplAbs, JointReact, JointVel, JointVelAbs,
	''' LinkDeformation and ModeShape all share one parameter list, so one set of arrays fits all
	''' nine. JointReact names its outputs F1 to M3 instead of U1 to R3. Paired functions differ
	''' only in the Abs suffix and DispId.
	''' </summary>
	<DispId(12)>
	Function JointAcc(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(13)>
	Function JointAccAbs(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(14)>
	Function JointDispl(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(15)>
	Function JointDisplAbs(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(16)>
	Function JointReact(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	<DispId(17)>
	Function JointVel(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(18)>
	Function JointVelAbs(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	<DispId(19)>
	Function LinkDeformation(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	''' <summary>
	''' Unlike FrameForce, this gives a PointElm array instead of station arrays, but keeps the same
	''' P, V2, V3, T, M2, M3 output set.
	''' </summary>
	<DispId(20)>
	Function LinkForce(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	<DispId(21)>
	Function LinkJointForce(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	''' <summary>
	''' The only function here that returns ItemType and Item string arrays. It returns Stat and Dyn
	''' arrays and has no StepType or StepNum arrays.
	''' </summary>
	<DispId(22)>
	Function ModalLoadParticipationRatios(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef ItemType As String(), ByRef Item As String(), ByRef Stat As Double(), ByRef Dyn As Double()) As Integer
	
	''' <summary>
	''' Besides Period, this returns twelve ratio arrays: UX, UY, UZ, RX, RY and RZ, each paired
	''' with its own Sum array.
	''' </summary>
	<DispId(23)>
	Function ModalParticipatingMassRatios(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef UX As Double(), ByRef UY As Double(), ByRef UZ As Double(), ByRef SumUX As Double(), ByRef SumUY As Double(), ByRef SumUZ As Double(), ByRef RX As Double(), ByRef RY As Double(), ByRef RZ As Double(), ByRef SumRX As Double(), ByRef SumRY As Double(), ByRef SumRZ As Double()) As Integer
	
	<DispId(24)>
	Function ModalParticipationFactors(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef UX As Double(), ByRef UY As Double(), ByRef UZ As Double(), ByRef RX As Double(), ByRef RY As Double(), ByRef RZ As Double(), ByRef ModalMass As Double(), ByRef ModalStiff As Double()) As Integer
	
	''' <summary>
	''' Takes no Name, like the other modal functions, and returns four Double arrays per case and
	''' step.
	''' </summary>
	<DispId(25)>
	Function ModalPeriod(ByRef NumberResults As Integer, ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Period As Double(), ByRef Frequency As Double(), ByRef CircFreq As Double(), ByRef EigenValue As Double()) As Integer
	
	<DispId(26)>
	Function ModeShape(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Obj As String(), ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	''' <summary>
	''' Same six U and R outputs as the joint functions, but there is no Obj array, only Elm.
	''' </summary>
	<DispId(27)>
	Function PanelZoneDeformation(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Elm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef U1 As Double(), ByRef U2 As Double(), ByRef U3 As Double(), ByRef R1 As Double(), ByRef R2 As Double(), ByRef R3 As Double()) As Integer
	
	''' <summary>
	''' Pairs Elm with PointElm and uses the frame-style force set P to M3, with no Obj array.
	''' </summary>
	<DispId(28)>
	Function PanelZoneForce(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef Elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	''' <summary>
	''' SectionCutAnalysis and SectionCutDesign both take only the count, an SCut name array, and
	''' case and step arrays. They differ only in output names: F1 to M3 here, and P, V2, V3, T, M2,
	''' M3 in SectionCutDesign.
	''' </summary>
	<DispId(29)>
	Function SectionCutAnalysis(ByRef NumberResults As Integer, ByRef SCut As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef F1 As Double(), ByRef F2 As Double(), ByRef F3 As Double(), ByRef M1 As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	
	<DispId(30)>
	Function SectionCutDesign(ByRef NumberResults As Integer, ByRef SCut As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
	''' <summary>
	''' ReadOnly, so callers cannot assign a different setup object. They change options through the
	''' Set functions of the object it returns.
	''' </summary>
	<DispId(31)>
	ReadOnly Property Setup() As cAnalysisResultsSetup
	''' <summary>
	''' DispIds jump from 31 to 52 here and then fall back to 44 to 48 below. Declaration order,
	''' which fixes the vtable, and DispId order are independent, so neither may be renumbered to
	''' match the other. This mirrors AreaStressShell argument for argument, with e and g strain
	''' arrays in place of S. The lowercase parameter names do not matter to VB, whose name matching
	''' ignores case.
	''' </summary>
	<DispId(52)>
	Function AreaStrainShell(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef obj As String(), ByRef elm As String(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef e11top As Double(), ByRef e22top As Double(), ByRef g12top As Double(), ByRef emaxtop As Double(), ByRef emintop As Double(), ByRef eangletop As Double(), ByRef evmtop As Double(), ByRef e11bot As Double(), ByRef e22bot As Double(), ByRef g12bot As Double(), ByRef emaxbot As Double(), ByRef eminbot As Double(), ByRef eanglebot As Double(), ByRef evmbot As Double(), ByRef g13avg As Double(), ByRef g23avg As Double(), ByRef gmaxavg As Double(), ByRef gangleavg As Double()) As Integer
	
	''' <summary>
	''' Matches AreaStressShellLayered in shape and order, with E and G arrays in place of S.
	''' </summary>
	<DispId(53)>
	Function AreaStrainShellLayered(ByVal Name As String, ByVal ItemTypeElm As eItemTypeElm, ByRef NumberResults As Integer, ByRef obj As String(), ByRef elm As String(), ByRef Layer As String(), ByRef IntPtNum As Integer(), ByRef IntPtLoc As Double(), ByRef PointElm As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef E11 As Double(), ByRef E22 As Double(), ByRef G12 As Double(), ByRef EMax As Double(), ByRef EMin As Double(), ByRef EAngle As Double(), ByRef EVM As Double(), ByRef G13avg As Double(), ByRef G23avg As Double(), ByRef GMaxavg As Double(), ByRef GAngleavg As Double()) As Integer


    ''' <summary>
    ''' PierForce and SpandrelForce are keyed by StoryName, a pier or spandrel name, and a Location
    ''' string array. Neither has StepType or StepNum arrays.
    ''' </summary>
    <DispId(44)>
    Function PierForce(ByRef NumberResults As Integer, ByRef StoryName As String(), ByRef PierName As String(), ByRef LoadCase As String(), ByRef Location As String(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer
    <DispId(45)>
    Function SpandrelForce(ByRef NumberResults As Integer, ByRef StoryName As String(), ByRef SpandrelName As String(), ByRef LoadCase As String(), ByRef Location As String(), ByRef P As Double(), ByRef V2 As Double(), ByRef V3 As Double(), ByRef T As Double(), ByRef M2 As Double(), ByRef M3 As Double()) As Integer

    ''' <summary>
    ''' Keyed by Story, Label and Name string arrays. Only X and Y displacement and drift arrays
    ''' come back; there are no Z or rotation values.
    ''' </summary>
    <DispId(47)>
    Function JointDrifts(ByRef NumberResults As Integer, ByRef Story As String(), ByRef Label As String(), ByRef Name As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef DisplacementX As Double(), ByRef DisplacementY As Double(), ByRef DriftX As Double(), ByRef DriftY As Double()) As Integer

    ''' <summary>
    ''' Direction is a string array, so each result carries its own direction alongside a single
    ''' Drift array and X, Y, Z arrays.
    ''' </summary>
    <DispId(48)>
    Function StoryDrifts(ByRef NumberResults As Integer, ByRef Story As String(), ByRef LoadCase As String(), ByRef StepType As String(), ByRef StepNum As Double(), ByRef Direction As String(), ByRef Drift As Double(), ByRef Label As String(), ByRef X As Double(), ByRef Y As Double(), ByRef Z As Double()) As Integer

End Interface
