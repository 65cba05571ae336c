''' <summary>
''' Implements cCaseStaticNonlinear by forwarding each member to the same-named method on ObjInner,
''' with arguments in declared order, and returning its Integer unchanged. Getters return values
''' through ByRef parameters, while their Set counterparts take scalars ByVal. Order matters most in
''' long lists such as the ten SetSolControlParameters values, where neighbours share a type
''' (MaxIterCS and MaxIterNR are both Integer), so a swapped pair would still compile. The
''' SetResultsSaved defaults of 10, 100 and True apply only to calls bound to this Private
''' declaration. Interface callers get the interface's own defaults, because VB fills optional
''' arguments at the call site.
''' </summary>
Friend Class wCaseStaticNonlinear
Inherits cWrapper(Of cCaseStaticNonlinear)
Implements cCaseStaticNonlinear
Private Function GetGeometricNonlinearity(ByVal Name As String, ByRef NLGeomType As Integer) As Integer Implements cCaseStaticNonlinear.GetGeometricNonlinearity
Return ObjInner.GetGeometricNonlinearity(Name, NLGeomType)
End Function

Private Function GetHingeUnloading(ByVal Name As String, ByRef UnloadType As Integer) As Integer Implements cCaseStaticNonlinear.GetHingeUnloading
Return ObjInner.GetHingeUnloading(Name, UnloadType)
End Function

Private Function GetInitialCase(ByVal Name As String, ByRef InitialCase As String) As Integer Implements cCaseStaticNonlinear.GetInitialCase
Return ObjInner.GetInitialCase(Name, InitialCase)
End Function

Private Function GetLoadApplication(ByVal Name As String, ByRef LoadControl As Integer, ByRef DispType As Integer, ByRef Displ As Double, ByRef Monitor As Integer, ByRef DOF As Integer, ByRef PointName As String, ByRef GDispl As String) As Integer Implements cCaseStaticNonlinear.GetLoadApplication
Return ObjInner.GetLoadApplication(Name, LoadControl, DispType, Displ, Monitor, DOF, PointName, GDispl)
End Function

Private Function GetLoads(ByVal Name As String, ByRef NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinear.GetLoads
Return ObjInner.GetLoads(Name, NumberLoads, LoadType, LoadName, SF)
End Function

Private Function GetModalCase(ByVal Name As String, ByRef ModalCase As String) As Integer Implements cCaseStaticNonlinear.GetModalCase
Return ObjInner.GetModalCase(Name, ModalCase)
End Function

Private Function GetResultsSaved(ByVal Name As String, ByRef SaveMultipleSteps As Boolean, ByRef MinSavedStates As Integer, ByRef MaxSavedStates As Integer, ByRef PositiveOnly As Boolean) As Integer Implements cCaseStaticNonlinear.GetResultsSaved
Return ObjInner.GetResultsSaved(Name, SaveMultipleSteps, MinSavedStates, MaxSavedStates, PositiveOnly)
End Function

Private Function GetSolControlParameters(ByVal Name As String, ByRef MaxTotalSteps As Integer, ByRef MaxFailedSubSteps As Integer, ByRef MaxIterCS As Integer, ByRef MaxIterNR As Integer, ByRef TolConvD As Double, ByRef UseEventStepping As Boolean, ByRef TolEventD As Double, ByRef MaxLineSearchPerIter As Integer, ByRef TolLineSearch As Double, ByRef LineSearchStepFact As Double) As Integer Implements cCaseStaticNonlinear.GetSolControlParameters
Return ObjInner.GetSolControlParameters(Name, MaxTotalSteps, MaxFailedSubSteps, MaxIterCS, MaxIterNR, TolConvD, UseEventStepping, TolEventD, MaxLineSearchPerIter, TolLineSearch, LineSearchStepFact)
End Function

Private Function GetTargetForceParameters(ByVal Name As String, ByRef TolConvF As Double, ByRef MaxIter As Integer, ByRef AccelFact As Double, ByRef NoStop As Boolean) As Integer Implements cCaseStaticNonlinear.GetTargetForceParameters
Return ObjInner.GetTargetForceParameters(Name, TolConvF, MaxIter, AccelFact, NoStop)
End Function

Private Function GetMassSource(ByVal Name As String, ByRef mSource As String) As Integer Implements cCaseStaticNonlinear.GetMassSource
Return ObjInner.GetMassSource(Name, mSource)
End Function

Private Function SetMassSource(ByVal Name As String, ByVal mSource As String) As Integer Implements cCaseStaticNonlinear.SetMassSource
Return ObjInner.SetMassSource(Name, mSource)
End Function

Private Function SetCase(ByVal Name As String) As Integer Implements cCaseStaticNonlinear.SetCase
Return ObjInner.SetCase(Name)
End Function

Private Function SetGeometricNonlinearity(ByVal Name As String, ByVal NLGeomType As Integer) As Integer Implements cCaseStaticNonlinear.SetGeometricNonlinearity
Return ObjInner.SetGeometricNonlinearity(Name, NLGeomType)
End Function

Private Function SetHingeUnloading(ByVal Name As String, ByVal UnloadType As Integer) As Integer Implements cCaseStaticNonlinear.SetHingeUnloading
Return ObjInner.SetHingeUnloading(Name, UnloadType)
End Function

Private Function SetInitialCase(ByVal Name As String, ByVal InitialCase As String) As Integer Implements cCaseStaticNonlinear.SetInitialCase
Return ObjInner.SetInitialCase(Name, InitialCase)
End Function

Private Function SetLoadApplication(ByVal Name As String, ByVal LoadControl As Integer, ByVal DispType As Integer, ByVal Displ As Double, ByVal Monitor As Integer, ByVal DOF As Integer, ByVal PointName As String, ByVal GDispl As String) As Integer Implements cCaseStaticNonlinear.SetLoadApplication
Return ObjInner.SetLoadApplication(Name, LoadControl, DispType, Displ, Monitor, DOF, PointName, GDispl)
End Function

Private Function SetLoads(ByVal Name As String, ByVal NumberLoads As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinear.SetLoads
Return ObjInner.SetLoads(Name, NumberLoads, LoadType, LoadName, SF)
End Function

Private Function SetModalCase(ByVal Name As String, ByVal ModalCase As String) As Integer Implements cCaseStaticNonlinear.SetModalCase
Return ObjInner.SetModalCase(Name, ModalCase)
End Function

Private Function SetResultsSaved(ByVal Name As String, ByVal SaveMultipleSteps As Boolean, Optional ByVal MinSavedStates As Integer = 10, Optional ByVal MaxSavedStates As Integer = 100, Optional ByVal PositiveOnly As Boolean = True) As Integer Implements cCaseStaticNonlinear.SetResultsSaved
Return ObjInner.SetResultsSaved(Name, SaveMultipleSteps, MinSavedStates, MaxSavedStates, PositiveOnly)
End Function

Private Function SetSolControlParameters(ByVal Name As String, ByVal MaxTotalSteps As Integer, ByVal MaxFailedSubSteps As Integer, ByVal MaxIterCS As Integer, ByVal MaxIterNR As Integer, ByVal TolConvD As Double, ByVal UseEventStepping As Boolean, ByVal TolEventD As Double, ByVal MaxLineSearchPerIter As Integer, ByVal TolLineSearch As Double, ByVal LineSearchStepFact As Double) As Integer Implements cCaseStaticNonlinear.SetSolControlParameters
Return ObjInner.SetSolControlParameters(Name, MaxTotalSteps, MaxFailedSubSteps, MaxIterCS, MaxIterNR, TolConvD, UseEventStepping, TolEventD, MaxLineSearchPerIter, TolLineSearch, LineSearchStepFact)
End Function

Private Function SetTargetForceParameters(ByVal Name As String, ByVal TolConvF As Double, ByVal MaxIter As Integer, ByVal AccelFact As Double, ByVal NoStop As Boolean) As Integer Implements cCaseStaticNonlinear.SetTargetForceParameters
Return ObjInner.SetTargetForceParameters(Name, TolConvF, MaxIter, AccelFact, NoStop)
End Function

Public Sub New(ByVal objInner As Object)
MyBase.New(objInner)
End Sub
Public Sub New(ByVal channelName As String)
MyBase.New(channelName)
End Sub
End Class
