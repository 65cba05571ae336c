''' <summary>
''' Declares the COM interfaces for reading and configuring load cases, with one interface for each
''' analysis kind: hyperstatic, direct and modal history, eigen and Ritz modal, response spectrum,
''' linear static, nonlinear static and staged nonlinear static. Every member takes the case name
''' first, returns an Integer, and hands its outputs back through ByRef parameters. Where a Get has
''' a matching Set, the Set takes the same values in the same order ByVal, so values read by the Get
''' can be passed straight back. Each Guid and DispId fixes the identity that compiled and
''' late-bound COM clients bind to, so these numbers must not change.
''' </summary>
<System.Runtime.InteropServices.Guid("9759BDDE-079E-4331-9ECA-FCC294DCD09F")> _
Public Interface cCaseHyperStatic

	''' <summary>
	''' The base case name comes back through the ByRef HyperStaticCase. SetBaseCase below takes the
	''' same string ByVal.
	''' </summary>
	<System.Runtime.InteropServices.DispId(1)> _
	Function GetBaseCase(ByVal Name As String, ByRef HyperStaticCase As String) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
	Function SetBaseCase(ByVal Name As String, ByVal HyperStaticCase As String) As Integer

	''' <summary>
	''' SetCase receives nothing but the name. The base case is assigned separately through
	''' SetBaseCase, using the same Name.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
	Function SetCase(ByVal Name As String) As Integer
End Interface

''' <summary>
''' Has a reader only. Its GetLoads signature is identical to the nonlinear interface below, so
''' clients tell the two apart by the interface Guid rather than by method shape. Its DispId starts
''' at 3, and late-bound callers use that number as declared.
''' </summary>
<System.Runtime.InteropServices.Guid("B1EC6F45-F1E3-4489-A9B5-5BAA3F6FF957")> _
Public Interface cCaseDirectHistoryLinear

	''' <summary>
	''' NumberLoads comes back with eight arrays that are read together, so entry i of LoadType,
	''' LoadName, Func, SF, Tf, At, CSys and Ang describes the same load. Because the arrays are
	''' ByRef, the callee can hand back arrays of its own length, so loops should be bounded by
	''' NumberLoads rather than by any pre-allocated size.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer
End Interface

<System.Runtime.InteropServices.Guid("961A9E5B-B81E-4B18-92F2-B42593550890")> _
Public Interface cCaseDirectHistoryNonlinear

	''' <summary>
	''' Same shape as the linear direct-history GetLoads, but with DispId 4. A DispId only has to be
	''' unique within its own interface.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer
End Interface

''' <summary>
''' Splits eigen settings into initial case, loads, mode-count range and solver parameters. The four
''' Gets sit at DispIds 1 to 4, SetCase at 5, and the matching Sets at 6 to 9.
''' </summary>
<System.Runtime.InteropServices.Guid("99CEBB74-FD82-404B-9B24-8679EE4BF5C2")> _
Public Interface cCaseModalEigen

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer

	''' <summary>
	''' Each load carries a TargetPar Double and a StaticCorrect Boolean instead of the function,
	''' time and coordinate arrays used by the history interfaces. All four arrays are indexed
	''' together up to NumberLoads.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef TargetPar() As Double, ByRef StaticCorrect() As Boolean) As Integer

	''' <summary>
	''' MaxModes precedes MinModes here and in SetNumberModes. Both are Integer, so swapping them at
	''' a call site compiles without any error.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
	Function GetNumberModes(ByVal Name As String, ByRef MaxModes As Integer, ByRef MinModes As Integer) As Integer

	''' <summary>
	''' AllowAutoFreqShift is an Integer, not a Boolean. The three Doubles before it keep the same
	''' order in SetParameters.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
	Function GetParameters(ByVal Name As String, ByRef EigenShiftFreq As Double, ByRef EigenCutOff As Double, ByRef EigenTol As Double, ByRef AllowAutoFreqShift As Integer) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
	Function SetCase(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer

	''' <summary>
	''' NumberLoads is ByVal here while the arrays stay ByRef. The count is therefore a separate
	''' input that the caller must keep consistent with the array contents.
	''' </summary>
	<System.Runtime.InteropServices.DispId(7)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef TargetPar() As Double, ByRef StaticCorrect() As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(8)> _
	Function SetNumberModes(ByVal Name As String, ByVal MaxModes As Integer, ByVal MinModes As Integer) As Integer

	<System.Runtime.InteropServices.DispId(9)> _
	Function SetParameters(ByVal Name As String, ByVal EigenShiftFreq As Double, ByVal EigenCutOff As Double, ByVal EigenTol As Double, ByVal AllowAutoFreqShift As Integer) As Integer
End Interface

''' <summary>
''' The DispIds 6, 10 and 15 leave gaps. Late-bound callers use these numbers, while early-bound
''' callers use the declaration order for vtable slots, so neither the numbers nor the order may be
''' rearranged.
''' </summary>
<System.Runtime.InteropServices.Guid("89D6DA7F-45B2-4C28-81E8-77DB817FDB9C")> _
Public Interface cCaseModalHistoryLinear

	<System.Runtime.InteropServices.DispId(6)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function SetCase(ByVal Name As String) As Integer

	''' <summary>
	''' Takes the same eight arrays that GetLoads returns, in the same order. A read-modify-write
	''' can pass them back with NumberLoads set to the count that was read.
	''' </summary>
	<System.Runtime.InteropServices.DispId(15)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer
End Interface

<System.Runtime.InteropServices.Guid("81FFBED7-4CF9-44B0-BEDE-38195E5C6B52")> _
Public Interface cCaseModalHistoryNonlinear

	<System.Runtime.InteropServices.DispId(7)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef Tf() As Double, ByRef At() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer
End Interface

''' <summary>
''' Shares the initial-case and mode-count members with the eigen interface. Its loads carry
''' RitzMaxCyc Integers alongside TargetPar, and it has no solver-parameter pair.
''' </summary>
<System.Runtime.InteropServices.Guid("BC3315E4-2774-497E-97B0-E5861D0CEE16")> _
Public Interface cCaseModalRitz

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer

	''' <summary>
	''' RitzMaxCyc comes before TargetPar here and in SetLoads, and both are indexed with LoadType
	''' and LoadName.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef RitzMaxCyc() As Integer, ByRef TargetPar() As Double) As Integer

	<System.Runtime.InteropServices.DispId(3)> _
	Function GetNumberModes(ByVal Name As String, ByRef MaxModes As Integer, ByRef MinModes As Integer) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
	Function SetCase(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
	Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef RitzMaxCyc() As Integer, ByRef TargetPar() As Double) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
	Function SetNumberModes(ByVal Name As String, ByVal MaxModes As Integer, ByVal MinModes As Integer) As Integer
End Interface

''' <summary>
''' Damping is read through five Gets. GetDampType returns a single Integer, while the interpolated
''' and proportional readers also return a DampType alongside their data. Only eccentricity, loads
''' and the modal case have setters here, at DispIds 20 to 22, after a gap from SetCase at 13.
''' </summary>
<System.Runtime.InteropServices.Guid("CDAAD35B-4090-4499-AA8B-615AF5AA2B0D")> _
Public Interface cCaseResponseSpectrum

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetDampConstant(ByVal Name As String, ByRef Damp As Double) As Integer

	''' <summary>
	''' Time and Damp are read together, one Damp value per Time entry, with NumberItems entries in
	''' each.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
	Function GetDampInterpolated(ByVal Name As String, ByRef DampType As Integer, ByRef NumberItems As Integer, ByRef Time() As Double, ByRef Damp() As Double) As Integer

	''' <summary>
	''' Mode and Damp pair up by index. For example, two overrides come back as NumberItems = 2,
	''' Mode = {m1, m2} and Damp = {d1, d2}.
	''' </summary>
	<System.Runtime.InteropServices.DispId(3)> _
	Function GetDampOverrides(ByVal Name As String, ByRef NumberItems As Integer, ByRef Mode() As Integer, ByRef Damp() As Double) As Integer

	''' <summary>
	''' Returns six Doubles in the fixed order DampA, DampB, DampF1, DampF2, DampD1, DampD2. They
	''' all share one type, so a positional mix-up compiles silently.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
	Function GetDampProportional(ByVal Name As String, ByRef DampType As Integer, ByRef DampA As Double, ByRef DampB As Double, ByRef DampF1 As Double, ByRef DampF2 As Double, ByRef DampD1 As Double, ByRef DampD2 As Double) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
	Function GetDampType(ByVal Name As String, ByRef DampType As Integer) As Integer

	''' <summary>
	''' Num counts the entries in Diaph and Eccen, pairing each diaphragm name with a Double.
	''' GetEccentricity below returns a single value instead.
	''' </summary>
	<System.Runtime.InteropServices.DispId(6)> _
	Function GetDiaphragmEccentricityOverride(ByVal Name As String, ByRef Num As Integer, ByRef Diaph() As String, ByRef Eccen() As Double) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
	Function GetDirComb(ByVal Name As String, ByRef MyType As Integer, ByRef SF As Double) As Integer

	<System.Runtime.InteropServices.DispId(8)> _
	Function GetEccentricity(ByVal Name As String, ByRef Eccen As Double) As Integer

	''' <summary>
	''' Response-spectrum loads have no LoadType, Tf or At arrays. Five arrays (LoadName, Func, SF,
	''' CSys, Ang) are indexed up to NumberLoads.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function GetModalCase(ByVal Name As String, ByRef ModalCase As String) As Integer

	<System.Runtime.InteropServices.DispId(11)> _
	Function GetModalComb(ByVal Name As String, ByRef MyType As Integer, ByRef F1 As Double, ByRef F2 As Double, ByRef Td As Double) As Integer

	''' <summary>
	''' Differs from GetModalComb only by the extra PeriodicRigidCombType Integer, inserted before
	''' Td. COM has no overloading, so this variant needs its own name and its own DispId of 12.
	''' </summary>
	<System.Runtime.InteropServices.DispId(12)> _
	Function GetModalComb_1(ByVal Name As String, ByRef MyType As Integer, ByRef F1 As Double, ByRef F2 As Double, ByRef PeriodicRigidCombType As Integer, ByRef Td As Double) As Integer

	<System.Runtime.InteropServices.DispId(13)> _
	Function SetCase(ByVal Name As String) As Integer

	''' <summary>
	''' DispIds jump from 13 to 20 here. The gap does not affect COM dispatch, but the values must
	''' stay fixed for existing callers.
	''' </summary>
	<System.Runtime.InteropServices.DispId(20)> _
	Function SetEccentricity(ByVal Name As String, ByVal Eccen As Double) As Integer

	<System.Runtime.InteropServices.DispId(21)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadName() As String, ByRef Func() As String, ByRef SF() As Double, ByRef CSys() As String, ByRef Ang() As Double) As Integer

	<System.Runtime.InteropServices.DispId(22)> _
	Function SetModalCase(ByVal Name As String, ByVal ModalCase As String) As Integer
End Interface

''' <summary>
''' Covers the initial case plus three load arrays: LoadType, LoadName and SF. The Gets are at
''' DispIds 1 and 2, and the Sets are at 3 to 5.
''' </summary>
<System.Runtime.InteropServices.Guid("AE73755E-671C-4FB1-8778-4191654F5CDE")> _
Public Interface cCaseStaticLinear

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer

	''' <summary>
	''' SF pairs with LoadName by index. For example, a case with two loads returns NumberLoads = 2
	''' and three arrays of two entries each.
	''' </summary>
	<System.Runtime.InteropServices.DispId(2)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(3)> _
	Function SetCase(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
	Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer
End Interface

''' <summary>
''' The Gets occupy DispIds 1 to 9. The Sets at 10 to 19 follow the same order, with SetCase first.
''' The mass-source pair is appended at 20 and 21, after the Set block.
''' </summary>
<System.Runtime.InteropServices.Guid("ADAB597E-EC5A-43C6-9910-1C70912766F6")> _
Public Interface cCaseStaticNonlinear

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetGeometricNonlinearity(ByVal Name As String, ByRef NLGeomType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
	Function GetHingeUnloading(ByVal Name As String, ByRef UnloadType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(3)> _
	Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer

	''' <summary>
	''' Seven outputs: Integer codes for LoadControl, DispType, Monitor and DOF, one Double Displ,
	''' and two strings, PointName and GDispl. SetLoadApplication takes the same seven ByVal in the
	''' same order.
	''' </summary>
	<System.Runtime.InteropServices.DispId(4)> _
	Function GetLoadApplication(ByVal Name As String, ByRef LoadControl As Integer, ByRef DispType As Integer, ByRef Displ As Double, ByRef Monitor As Integer, ByRef DOF As Integer, ByRef PointName As String, ByRef GDispl As String) As Integer

	<System.Runtime.InteropServices.DispId(5)> _
	Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function GetModalCase(ByVal Name As String, ByRef ModalCase As String) As Integer

	<System.Runtime.InteropServices.DispId(7)> _
	Function GetResultsSaved(ByVal Name As String, ByRef SaveMultipleSteps As Boolean, ByRef MinSavedStates As Integer, ByRef MaxSavedStates As Integer, ByRef PositiveOnly As Boolean) As Integer

	''' <summary>
	''' The ten outputs share one fixed order with SetSolControlParameters and with the staged
	''' interface's solver pair. One set of variables can therefore copy solver controls between a
	''' nonlinear case and a staged case.
	''' </summary>
	<System.Runtime.InteropServices.DispId(8)> _
	Function GetSolControlParameters(ByVal Name As String, ByRef MaxTotalSteps As Integer, ByRef MaxFailedSubSteps As Integer, ByRef MaxIterCS As Integer, ByRef MaxIterNR As Integer, ByRef TolConvD As Double, ByRef UseEventStepping As Boolean, ByRef TolEventD As Double, ByRef MaxLineSearchPerIter As Integer, ByRef TolLineSearch As Double, ByRef LineSearchStepFact As Double) As Integer

	<System.Runtime.InteropServices.DispId(9)> _
	Function GetTargetForceParameters(ByVal Name As String, ByRef TolConvF As Double, ByRef MaxIter As Integer, ByRef AccelFact As Double, ByRef NoStop As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function SetCase(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(11)> _
	Function SetGeometricNonlinearity(ByVal Name As String, ByVal NLGeomType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(12)> _
	Function SetHingeUnloading(ByVal Name As String, ByVal UnloadType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(13)> _
	Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer

	<System.Runtime.InteropServices.DispId(14)> _
	Function SetLoadApplication(ByVal Name As String, ByVal LoadControl As Integer, ByVal DispType As Integer, ByVal Displ As Double, ByVal Monitor As Integer, ByVal DOF As Integer, ByVal PointName As String, ByVal GDispl As String) As Integer

	<System.Runtime.InteropServices.DispId(15)> _
	Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(16)> _
	Function SetModalCase(ByVal Name As String, ByVal ModalCase As String) As Integer

	''' <summary>
	''' Only SaveMultipleSteps is required. SetResultsSaved(name, True) is the same as
	''' SetResultsSaved(name, True, 10, 100, True). Optional defaults are supplied at the call site,
	''' so callers compiled earlier keep passing the old values even if the defaults here change.
	''' </summary>
	<System.Runtime.InteropServices.DispId(17)> _
	Function SetResultsSaved(ByVal Name As String, ByVal SaveMultipleSteps As Boolean, Optional ByVal MinSavedStates As Integer = 10, Optional ByVal MaxSavedStates As Integer = 100, Optional ByVal PositiveOnly As Boolean = True) As Integer

	<System.Runtime.InteropServices.DispId(18)> _
	Function SetSolControlParameters(ByVal Name As String, ByVal MaxTotalSteps As Integer, ByVal MaxFailedSubSteps As Integer, ByVal MaxIterCS As Integer, ByVal MaxIterNR As Integer, ByVal TolConvD As Double, ByVal UseEventStepping As Boolean, ByVal TolEventD As Double, ByVal MaxLineSearchPerIter As Integer, ByVal TolLineSearch As Double, ByVal LineSearchStepFact As Double) As Integer

	<System.Runtime.InteropServices.DispId(19)> _
	Function SetTargetForceParameters(ByVal Name As String, ByVal TolConvF As Double, ByVal MaxIter As Integer, ByVal AccelFact As Double, ByVal NoStop As Boolean) As Integer

	''' <summary>
	''' Because DispIds 20 and 21 sit after the Set block, this Get and Set are numbered next to
	''' each other.
	''' </summary>
	<System.Runtime.InteropServices.DispId(20)> _
	Function GetMassSource(ByVal Name As String, ByRef mSource As String) As Integer

	<System.Runtime.InteropServices.DispId(21)> _
	Function SetMassSource(ByVal Name As String, ByVal mSource As String) As Integer
End Interface

''' <summary>
''' Shares the geometric, hinge, initial-case, results, solver, target-force and mass-source members
''' with the nonlinear static interface. It adds material nonlinearity plus per-stage data and
''' definitions, and has no loads, load-application or modal-case members.
''' </summary>
<System.Runtime.InteropServices.Guid("2CB60D1D-AF61-4E6C-9859-F19C58DF4901")> _
Public Interface cCaseStaticNonlinearStaged

	<System.Runtime.InteropServices.DispId(1)> _
	Function GetGeometricNonlinearity(ByVal Name As String, ByRef NLGeomType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(2)> _
	Function GetHingeUnloading(ByVal Name As String, ByRef UnloadType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(3)> _
	Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer

	<System.Runtime.InteropServices.DispId(4)> _
	Function GetMaterialNonlinearity(ByVal Name As String, ByRef TimeDepMatProp As Boolean) As Integer

	''' <summary>
	''' Unlike the nonlinear static version, results saving is described by an Integer
	''' StagedSaveOption and two minimum-step counts, instead of Boolean flags and a range of saved
	''' states.
	''' </summary>
	<System.Runtime.InteropServices.DispId(5)> _
	Function GetResultsSaved(ByVal Name As String, ByRef StagedSaveOption As Integer, ByRef StagedMinSteps As Integer, ByRef StagedMinStepsTD As Integer) As Integer

	<System.Runtime.InteropServices.DispId(6)> _
	Function GetSolControlParameters(ByVal Name As String, ByRef MaxTotalSteps As Integer, ByRef MaxFailedSubSteps As Integer, ByRef MaxIterCS As Integer, ByRef MaxIterNR As Integer, ByRef TolConvD As Double, ByRef UseEventStepping As Boolean, ByRef TolEventD As Double, ByRef MaxLineSearchPerIter As Integer, ByRef TolLineSearch As Double, ByRef LineSearchStepFact As Double) As Integer

	''' <summary>
	''' NumberOperations sizes six arrays read together: Operation, GroupName, Age (Integer),
	''' LoadType, LoadName and SF. Stage is ByRef here but ByVal in SetStageData.
	''' </summary>
	<System.Runtime.InteropServices.DispId(7)> _
	Function GetStageData(ByVal Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef GroupName() As String, ByRef Age() As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer

	''' <summary>
	''' Replaces GroupName with an ObjectType and ObjectName pair and carries the load data as
	''' MyType and MyName, giving seven arrays. Age is still Integer.
	''' </summary>
	<System.Runtime.InteropServices.DispId(8)> _
	Function GetStageData_1(ByVal Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Integer, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer

	''' <summary>
	''' Duration is Integer here and in the _1 variant. The _1 variant adds Output and OutputName
	''' arrays between Duration and Comment.
	''' </summary>
	<System.Runtime.InteropServices.DispId(9)> _
	Function GetStageDefinitions(ByVal Name As String, ByRef NumberStages As Integer, ByRef Duration() As Integer, ByRef Comment() As String) As Integer

	<System.Runtime.InteropServices.DispId(10)> _
	Function GetStageDefinitions_1(ByVal Name As String, ByRef NumberStages As Integer, ByRef Duration() As Integer, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer

	<System.Runtime.InteropServices.DispId(11)> _
	Function GetTargetForceParameters(ByVal Name As String, ByRef TolConvF As Double, ByRef MaxIter As Integer, ByRef AccelFact As Double, ByRef NoStop As Boolean) As Integer

	<System.Runtime.InteropServices.DispId(12)> _
	Function SetCase(ByVal Name As String) As Integer

	<System.Runtime.InteropServices.DispId(13)> _
	Function SetGeometricNonlinearity(ByVal Name As String, ByVal NLGeomType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(14)> _
	Function SetHingeUnloading(ByVal Name As String, ByVal UnloadType As Integer) As Integer

	<System.Runtime.InteropServices.DispId(15)> _
	Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer

	<System.Runtime.InteropServices.DispId(16)> _
	Function SetMaterialNonlinearity(ByVal Name As String, ByVal TimeDepMatProp As Boolean) As Integer

	''' <summary>
	''' Passing only StagedSaveOption is the same as passing 1 and 1 for the two minimum-step
	''' counts.
	''' </summary>
	<System.Runtime.InteropServices.DispId(17)> _
	Function SetResultsSaved(ByVal Name As String, ByVal StagedSaveOption As Integer, Optional ByVal StagedMinSteps As Integer = 1, Optional ByVal StagedMinStepsTD As Integer = 1) As Integer

	<System.Runtime.InteropServices.DispId(18)> _
	Function SetSolControlParameters(ByVal Name As String, ByVal MaxTotalSteps As Integer, ByVal MaxFailedSubSteps As Integer, ByVal MaxIterCS As Integer, ByVal MaxIterNR As Integer, ByVal TolConvD As Double, ByVal UseEventStepping As Boolean, ByVal TolEventD As Double, ByVal MaxLineSearchPerIter As Integer, ByVal TolLineSearch As Double, ByVal LineSearchStepFact As Double) As Integer

	<System.Runtime.InteropServices.DispId(19)> _
	Function SetStageData(ByVal Name As String, ByVal Stage As Integer, ByVal NumberOperations As Integer, ByRef Operation() As Integer, ByRef GroupName() As String, ByRef Age() As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(20)> _
	Function SetStageData_1(ByVal Name As String, ByVal Stage As Integer, ByVal NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Integer, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(21)> _
	Function SetStageDefinitions(ByVal Name As String, ByVal NumberStages As Integer, ByRef Duration() As Integer, ByRef Comment() As String) As Integer

	<System.Runtime.InteropServices.DispId(22)> _
	Function SetStageDefinitions_1(ByVal Name As String, ByVal NumberStages As Integer, ByRef Duration() As Integer, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer

	<System.Runtime.InteropServices.DispId(23)> _
	Function SetTargetForceParameters(ByVal Name As String, ByVal TolConvF As Double, ByVal MaxIter As Integer, ByVal AccelFact As Double, ByVal NoStop As Boolean) As Integer

	''' <summary>
	''' DispId 24 is unused in this interface. The mass-source pair sits at 25 and 26, and the _2
	''' members at 27 to 30.
	''' </summary>
	<System.Runtime.InteropServices.DispId(25)> _
	Function GetMassSource(ByVal Name As String, ByRef mSource As String) As Integer

	<System.Runtime.InteropServices.DispId(26)> _
	Function SetMassSource(ByVal Name As String, ByVal mSource As String) As Integer

	''' <summary>
	''' Same layout as GetStageData_1 except that Age is Double, so it can hold fractional values.
	''' Callers must pass a Double array, because an Integer array will not bind to a ByRef Double()
	''' parameter.
	''' </summary>
	<System.Runtime.InteropServices.DispId(27)> _
	Function GetStageData_2(ByVal Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Double, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer

	''' <summary>
	''' Mirrors GetStageDefinitions_1, but with Duration as a Double array.
	''' </summary>
	<System.Runtime.InteropServices.DispId(28)> _
	Function GetStageDefinitions_2(ByVal Name As String, ByRef NumberStages As Integer, ByRef Duration() As Double, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer

	''' <summary>
	''' Takes the seven arrays in the same order as GetStageData_2, so data read there can be
	''' written back unchanged for the same Stage.
	''' </summary>
	<System.Runtime.InteropServices.DispId(29)> _
	Function SetStageData_2(ByVal Name As String, ByVal Stage As Integer, ByVal NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Double, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer

	<System.Runtime.InteropServices.DispId(30)> _
	Function SetStageDefinitions_2(ByVal Name As String, ByVal NumberStages As Integer, ByRef Duration() As Double, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer
End Interface
