''' <summary>
''' Adapts the staged nonlinear static case interface and the load case collection interface onto an
''' inner object kept by the cWrapper base. Every method here passes its arguments unchanged to
''' ObjInner and returns the integer that call returns, so status codes and ByRef outputs come
''' straight from the inner object. wLoadCases also owns one child wrapper per analysis case family.
''' Each child is created once in a constructor and handed out through a read-only property. Both
''' classes can be built from an existing object or from a channel name, and wLoadCases builds its
''' children along the same path it was built.
''' </summary>
Friend Class wCaseStaticNonlinearStaged
    Inherits ETABSv1.cWrapper(Of ETABSv1.cCaseStaticNonlinearStaged)
    Implements ETABSv1.cCaseStaticNonlinearStaged

    ''' <summary>
    ''' Like every getter in this class, the value comes back through a ByRef parameter, because the
    ''' return value is reserved for the inner call's status integer.
    ''' </summary>
    Private Function GetGeometricNonlinearity(Name As String, ByRef NLGeomType As Integer) As Integer Implements cCaseStaticNonlinearStaged.GetGeometricNonlinearity
        Return ObjInner.GetGeometricNonlinearity(Name, NLGeomType)
    End Function

    Private Function GetHingeUnloading(Name As String, ByRef UnloadType As Integer) As Integer Implements cCaseStaticNonlinearStaged.GetHingeUnloading
        Return ObjInner.GetHingeUnloading(Name, UnloadType)
    End Function

    Private Function GetInitialCase(Name As String, ByRef InitialCase As String) As Integer Implements cCaseStaticNonlinearStaged.GetInitialCase
        Return ObjInner.GetInitialCase(Name, InitialCase)
    End Function

    Private Function GetMaterialNonlinearity(Name As String, ByRef TimeDepMatProp As Boolean) As Integer Implements cCaseStaticNonlinearStaged.GetMaterialNonlinearity
        Return ObjInner.GetMaterialNonlinearity(Name, TimeDepMatProp)
    End Function

    ''' <summary>
    ''' StagedSaveOption and both step counts come back together, and SetResultsSaved accepts the
    ''' same three values in the same order.
    ''' </summary>
    Private Function GetResultsSaved(Name As String, ByRef StagedSaveOption As Integer, ByRef StagedMinSteps As Integer, ByRef StagedMinStepsTD As Integer) As Integer Implements cCaseStaticNonlinearStaged.GetResultsSaved
        Return ObjInner.GetResultsSaved(Name, StagedSaveOption, StagedMinSteps, StagedMinStepsTD)
    End Function

    ''' <summary>
    ''' Ten solver settings are returned in one call. SetSolControlParameters takes them in exactly
    ''' this order, so a caller can read them all, change one and pass the whole set back.
    ''' </summary>
    Private Function GetSolControlParameters(Name As String, ByRef MaxTotalSteps As Integer, ByRef MaxFailedSubSteps As Integer, ByRef MaxIterCS As Integer, ByRef MaxIterNR As Integer, ByRef TolConvD As Double, ByRef UseEventStepping As Boolean, ByRef TolEventD As Double, ByRef MaxLineSearchPerIter As Integer, ByRef TolLineSearch As Double, ByRef LineSearchStepFact As Double) As Integer Implements cCaseStaticNonlinearStaged.GetSolControlParameters
        Return ObjInner.GetSolControlParameters(Name, MaxTotalSteps, MaxFailedSubSteps, MaxIterCS, MaxIterNR, TolConvD, UseEventStepping, TolEventD, MaxLineSearchPerIter, TolLineSearch, LineSearchStepFact)
    End Function

    ''' <summary>
    ''' Stage is declared ByRef here but passed by value in SetStageData. This variant describes
    ''' operations by GroupName with Integer ages, while the _1 and _2 variants use ObjectType and
    ''' ObjectName arrays instead.
    ''' </summary>
    Private Function GetStageData(Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef GroupName() As String, ByRef Age() As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.GetStageData
        Return ObjInner.GetStageData(Name, Stage, NumberOperations, Operation, GroupName, Age, LoadType, LoadName, SF)
    End Function

    ''' <summary>
    ''' Differs from GetStageData in returning ObjectType and ObjectName arrays in place of
    ''' GroupName, and from GetStageData_2 only in typing Age as Integer rather than Double.
    ''' </summary>
    Private Function GetStageData_1(Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Integer, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.GetStageData_1
        Return ObjInner.GetStageData_1(Name, Stage, NumberOperations, Operation, ObjectType, ObjectName, Age, MyType, MyName, SF)
    End Function

    ''' <summary>
    ''' Same shape as GetStageData_1 except that Age is Double, so ages that are not whole numbers
    ''' can be returned through this variant.
    ''' </summary>
    Private Function GetStageData_2(Name As String, ByRef Stage As Integer, ByRef NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Double, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.GetStageData_2
        Return ObjInner.GetStageData_2(Name, Stage, NumberOperations, Operation, ObjectType, ObjectName, Age, MyType, MyName, SF)
    End Function

    ''' <summary>
    ''' GetStageDefinitions, _1 and _2 form a ladder. _1 adds the Output and OutputName arrays, and
    ''' _2 keeps them but types Duration as Double.
    ''' </summary>
    Private Function GetStageDefinitions(Name As String, ByRef NumberStages As Integer, ByRef Duration() As Integer, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.GetStageDefinitions
        Return ObjInner.GetStageDefinitions(Name, NumberStages, Duration, Comment)
    End Function

    Private Function GetStageDefinitions_1(Name As String, ByRef NumberStages As Integer, ByRef Duration() As Integer, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.GetStageDefinitions_1
        Return ObjInner.GetStageDefinitions_1(Name, NumberStages, Duration, Output, OutputName, Comment)
    End Function

    ''' <summary>
    ''' The only stage definition reader with Double durations. Use it when durations may not be
    ''' whole numbers.
    ''' </summary>
    Private Function GetStageDefinitions_2(Name As String, ByRef NumberStages As Integer, ByRef Duration() As Double, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.GetStageDefinitions_2
        Return ObjInner.GetStageDefinitions_2(Name, NumberStages, Duration, Output, OutputName, Comment)
    End Function

    Private Function GetTargetForceParameters(Name As String, ByRef TolConvF As Double, ByRef MaxIter As Integer, ByRef AccelFact As Double, ByRef NoStop As Boolean) As Integer Implements cCaseStaticNonlinearStaged.GetTargetForceParameters
        Return ObjInner.GetTargetForceParameters(Name, TolConvF, MaxIter, AccelFact, NoStop)
    End Function

    Private Function GetMassSource(Name As String, ByRef mSource As String) As Integer Implements cCaseStaticNonlinearStaged.GetMassSource
        Return ObjInner.GetMassSource(Name, mSource)
    End Function

    Private Function SetMassSource(Name As String, mSource As String) As Integer Implements cCaseStaticNonlinearStaged.SetMassSource
        Return ObjInner.SetMassSource(Name, mSource)
    End Function

    ''' <summary>
    ''' Only Name is forwarded. Any further configuration of the case goes through the other
    ''' setters, keyed by the same Name.
    ''' </summary>
    Private Function SetCase(Name As String) As Integer Implements cCaseStaticNonlinearStaged.SetCase
        Return ObjInner.SetCase(Name)
    End Function

    Private Function SetGeometricNonlinearity(Name As String, NLGeomType As Integer) As Integer Implements cCaseStaticNonlinearStaged.SetGeometricNonlinearity
        Return ObjInner.SetGeometricNonlinearity(Name, NLGeomType)
    End Function

    Private Function SetHingeUnloading(Name As String, UnloadType As Integer) As Integer Implements cCaseStaticNonlinearStaged.SetHingeUnloading
        Return ObjInner.SetHingeUnloading(Name, UnloadType)
    End Function

    Private Function SetInitialCase(Name As String, InitialCase As String) As Integer Implements cCaseStaticNonlinearStaged.SetInitialCase
        Return ObjInner.SetInitialCase(Name, InitialCase)
    End Function

    Private Function SetMaterialNonlinearity(Name As String, TimeDepMatProp As Boolean) As Integer Implements cCaseStaticNonlinearStaged.SetMaterialNonlinearity
        Return ObjInner.SetMaterialNonlinearity(Name, TimeDepMatProp)
    End Function

    ''' <summary>
    ''' The defaults of 1 bind only to calls made against this Private signature. Calls made through
    ''' the interface use the defaults that the interface itself declares, because VB fills in
    ''' omitted optionals from the member the caller binds to.
    ''' </summary>
    Private Function SetResultsSaved(Name As String, StagedSaveOption As Integer, Optional StagedMinSteps As Integer = 1, Optional StagedMinStepsTD As Integer = 1) As Integer Implements cCaseStaticNonlinearStaged.SetResultsSaved
        Return ObjInner.SetResultsSaved(Name, StagedSaveOption, StagedMinSteps, StagedMinStepsTD)
    End Function

    Private Function SetSolControlParameters(Name As String, MaxTotalSteps As Integer, MaxFailedSubSteps As Integer, MaxIterCS As Integer, MaxIterNR As Integer, TolConvD As Double, UseEventStepping As Boolean, TolEventD As Double, MaxLineSearchPerIter As Integer, TolLineSearch As Double, LineSearchStepFact As Double) As Integer Implements cCaseStaticNonlinearStaged.SetSolControlParameters
        Return ObjInner.SetSolControlParameters(Name, MaxTotalSteps, MaxFailedSubSteps, MaxIterCS, MaxIterNR, TolConvD, UseEventStepping, TolEventD, MaxLineSearchPerIter, TolLineSearch, LineSearchStepFact)
    End Function

    ''' <summary>
    ''' Stage and NumberOperations are passed by value while the arrays stay ByRef, matching the
    ''' interface signature. The arrays are forwarded as given, with no length check against
    ''' NumberOperations here.
    ''' </summary>
    Private Function SetStageData(Name As String, Stage As Integer, NumberOperations As Integer, ByRef Operation() As Integer, ByRef GroupName() As String, ByRef Age() As Integer, ByRef LoadType() As String, ByRef LoadName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.SetStageData
        Return ObjInner.SetStageData(Name, Stage, NumberOperations, Operation, GroupName, Age, LoadType, LoadName, SF)
    End Function

    Private Function SetStageData_1(Name As String, Stage As Integer, NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Integer, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.SetStageData_1
        Return ObjInner.SetStageData_1(Name, Stage, NumberOperations, Operation, ObjectType, ObjectName, Age, MyType, MyName, SF)
    End Function

    ''' <summary>
    ''' Counterpart of SetStageData_1 with Double ages, mirroring GetStageData_2.
    ''' </summary>
    Private Function SetStageData_2(Name As String, Stage As Integer, NumberOperations As Integer, ByRef Operation() As Integer, ByRef ObjectType() As String, ByRef ObjectName() As String, ByRef Age() As Double, ByRef MyType() As String, ByRef MyName() As String, ByRef SF() As Double) As Integer Implements cCaseStaticNonlinearStaged.SetStageData_2
        Return ObjInner.SetStageData_2(Name, Stage, NumberOperations, Operation, ObjectType, ObjectName, Age, MyType, MyName, SF)
    End Function

    ''' <summary>
    ''' Counterpart of GetStageDefinitions. The _1 and _2 setters below add output arrays and Double
    ''' durations, like their getters.
    ''' </summary>
    Private Function SetStageDefinitions(Name As String, NumberStages As Integer, ByRef Duration() As Integer, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.SetStageDefinitions
        Return ObjInner.SetStageDefinitions(Name, NumberStages, Duration, Comment)
    End Function

    Private Function SetStageDefinitions_1(Name As String, NumberStages As Integer, ByRef Duration() As Integer, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.SetStageDefinitions_1
        Return ObjInner.SetStageDefinitions_1(Name, NumberStages, Duration, Output, OutputName, Comment)
    End Function

    Private Function SetStageDefinitions_2(Name As String, NumberStages As Integer, ByRef Duration() As Double, ByRef Output() As Boolean, ByRef OutputName() As String, ByRef Comment() As String) As Integer Implements cCaseStaticNonlinearStaged.SetStageDefinitions_2
        Return ObjInner.SetStageDefinitions_2(Name, NumberStages, Duration, Output, OutputName, Comment)
    End Function

    Private Function SetTargetForceParameters(Name As String, TolConvF As Double, MaxIter As Integer, AccelFact As Double, NoStop As Boolean) As Integer Implements cCaseStaticNonlinearStaged.SetTargetForceParameters
        Return ObjInner.SetTargetForceParameters(Name, TolConvF, MaxIter, AccelFact, NoStop)
    End Function

#Region "Constructors"
    ''' <summary>
    ''' This class holds no child wrappers, so building from an existing object needs nothing beyond
    ''' the base constructor.
    ''' </summary>
    Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' The channel-name path is also left entirely to the base constructor.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub
#End Region

End Class
''' <summary>
''' Name-level operations such as renaming, counting, deleting and listing go straight to ObjInner.
''' The per-type case interfaces are exposed through child wrappers that this instance owns.
''' </summary>
Friend Class wLoadCases
    Inherits ETABSv1.cWrapper(Of ETABSv1.cLoadCases)
    Implements ETABSv1.cLoadCases

    ''' <summary>
    ''' Assigned only in the constructors and never reassigned, so Buckling returns the same wrapper
    ''' instance on every access.
    ''' </summary>
    Private m_Buckling As wCaseBuckling
    Private ReadOnly Property Buckling As cCaseBuckling Implements cLoadCases.Buckling
        Get
            Return m_Buckling
        End Get
    End Property

    Private Function ChangeName(Name As String, NewName As String) As Integer Implements cLoadCases.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' The default of 0 applies only to calls bound to this Private signature. Interface callers
    ''' get the interface's own default for CaseType.
    ''' </summary>
    Private Function Count(Optional CaseType As eLoadCaseType = 0) As Integer Implements cLoadCases.Count
        Return ObjInner.Count(CaseType)
    End Function

    Private Function Delete(Name As String) As Integer Implements cLoadCases.Delete
        Return ObjInner.Delete(Name)
    End Function

    ''' <summary>
    ''' Like m_Buckling, this field keeps the concrete wrapper type, while the property exposes it
    ''' as the interface type. The same holds for every child field below.
    ''' </summary>
    Private m_DirHistLinear As wCaseDirectHistoryLinear
    Private ReadOnly Property DirHistLinear As cCaseDirectHistoryLinear Implements cLoadCases.DirHistLinear
        Get
            Return m_DirHistLinear
        End Get
    End Property

    Private m_DirHistNonlinear As wCaseDirectHistoryNonlinear
    Private ReadOnly Property DirHistNonlinear As cCaseDirectHistoryNonlinear Implements cLoadCases.DirHistNonlinear
        Get
            Return m_DirHistNonlinear
        End Get
    End Property

    ''' <summary>
    ''' MyName is ByRef so the inner call can replace the caller's array, and NumberNames is filled
    ''' by the same call. CaseType is forwarded as the filter.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional CaseType As eLoadCaseType = 0) As Integer Implements cLoadCases.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName, CaseType)
    End Function

    ''' <summary>
    ''' Extends GetTypeOAPI with design type, design type option and Auto outputs, all written
    ''' through ByRef parameters.
    ''' </summary>
    Private Function GetTypeOAPI_1(Name As String, ByRef CaseType As eLoadCaseType, ByRef SubType As Integer, ByRef DesignType As eLoadPatternType, ByRef DesignTypeOption As Integer, ByRef Auto As Integer) As Integer Implements cLoadCases.GetTypeOAPI_1
        Return ObjInner.GetTypeOAPI_1(Name, CaseType, SubType, DesignType, DesignTypeOption, Auto)
    End Function

    Private m_HyperStatic As wCaseHyperStatic
    Private ReadOnly Property HyperStatic As cCaseHyperStatic Implements cLoadCases.HyperStatic
        Get
            Return m_HyperStatic
        End Get
    End Property

    Private m_ModalEigen As wCaseModalEigen
    Private ReadOnly Property ModalEigen As cCaseModalEigen Implements cLoadCases.ModalEigen
        Get
            Return m_ModalEigen
        End Get
    End Property

    Private m_ModalRitz As wCaseModalRitz
    Private ReadOnly Property ModalRitz As cCaseModalRitz Implements cLoadCases.ModalRitz
        Get
            Return m_ModalRitz
        End Get
    End Property

    Private m_ModHistLinear As wCaseModalHistoryLinear
    Private ReadOnly Property ModHistLinear As cCaseModalHistoryLinear Implements cLoadCases.ModHistLinear
        Get
            Return m_ModHistLinear
        End Get
    End Property

    Private m_ModHistNonlinear As wCaseModalHistoryNonlinear
    Private ReadOnly Property ModHistNonlinear As cCaseModalHistoryNonlinear Implements cLoadCases.ModHistNonlinear
        Get
            Return m_ModHistNonlinear
        End Get
    End Property

    Private m_ResponseSpectrum As wCaseResponseSpectrum
    Private ReadOnly Property ResponseSpectrum As cCaseResponseSpectrum Implements cLoadCases.ResponseSpectrum
        Get
            Return m_ResponseSpectrum
        End Get
    End Property

    ''' <summary>
    ''' The Dead default binds only to calls against this signature. Through the interface, the
    ''' interface's declared default is used.
    ''' </summary>
    Private Function SetDesignType(Name As String, DesignTypeOption As Integer, Optional DesignType As eLoadPatternType = eLoadPatternType.Dead) As Integer Implements cLoadCases.SetDesignType
        Return ObjInner.SetDesignType(Name, DesignTypeOption, DesignType)
    End Function

    Private m_StaticLinear As wCaseStaticLinear
    Private ReadOnly Property StaticLinear As cCaseStaticLinear Implements cLoadCases.StaticLinear
        Get
            Return m_StaticLinear
        End Get
    End Property

    Private m_StaticNonlinear As wCaseStaticNonlinear
    Private ReadOnly Property StaticNonlinear As cCaseStaticNonlinear Implements cLoadCases.StaticNonlinear
        Get
            Return m_StaticNonlinear
        End Get
    End Property

    ''' <summary>
    ''' Holds the wCaseStaticNonlinearStaged class defined above in this file.
    ''' </summary>
    Private m_StaticNonlinearStaged As wCaseStaticNonlinearStaged
    Private ReadOnly Property StaticNonlinearStaged As cCaseStaticNonlinearStaged Implements cLoadCases.StaticNonlinearStaged
        Get
            Return m_StaticNonlinearStaged
        End Get
    End Property

    ''' <summary>
    ''' Returns only the case type and subtype. GetTypeOAPI_1 returns these plus the design-related
    ''' values.
    ''' </summary>
    Private Function GetTypeOAPI(Name As String, ByRef CaseType As eLoadCaseType, ByRef SubType As Integer) As Integer Implements cLoadCases.GetTypeOAPI
        Return ObjInner.GetTypeOAPI(Name, CaseType, SubType)
    End Function

#Region "Constructors"
    ''' <summary>
    ''' MyBase.New must run first, as VB requires, so the base is set up before Me.SafeProp is
    ''' called for each child.
    ''' </summary>
    Sub New(objInner As Object)
        MyBase.New(objInner)
        ' Every child follows this pattern: the lambda receives the wrapped object t and selects
        ' its matching property, and the result, typed as the child interface, is what the new
        ' wrapper wraps.
        m_Buckling = New wCaseBuckling(Me.SafeProp(Of cCaseBuckling)(Function(t) t.Buckling))
        m_DirHistLinear = New wCaseDirectHistoryLinear(Me.SafeProp(Of cCaseDirectHistoryLinear)(Function(t) t.DirHistLinear))
        m_DirHistNonlinear = New wCaseDirectHistoryNonlinear(Me.SafeProp(Of cCaseDirectHistoryNonlinear)(Function(t) t.DirHistNonlinear))
        m_HyperStatic = New wCaseHyperStatic(Me.SafeProp(Of cCaseHyperStatic)(Function(t) t.HyperStatic))
        m_ModalEigen = New wCaseModalEigen(Me.SafeProp(Of cCaseModalEigen)(Function(t) t.ModalEigen))
        m_ModalRitz = New wCaseModalRitz(Me.SafeProp(Of cCaseModalRitz)(Function(t) t.ModalRitz))
        m_ModHistLinear = New wCaseModalHistoryLinear(Me.SafeProp(Of cCaseModalHistoryLinear)(Function(t) t.ModHistLinear))
        m_ModHistNonlinear = New wCaseModalHistoryNonlinear(Me.SafeProp(Of cCaseModalHistoryNonlinear)(Function(t) t.ModHistNonlinear))
        m_ResponseSpectrum = New wCaseResponseSpectrum(Me.SafeProp(Of cCaseResponseSpectrum)(Function(t) t.ResponseSpectrum))
        m_StaticLinear = New wCaseStaticLinear(Me.SafeProp(Of cCaseStaticLinear)(Function(t) t.StaticLinear))
        m_StaticNonlinear = New wCaseStaticNonlinear(Me.SafeProp(Of cCaseStaticNonlinear)(Function(t) t.StaticNonlinear))
        m_StaticNonlinearStaged = New wCaseStaticNonlinearStaged(Me.SafeProp(Of cCaseStaticNonlinearStaged)(Function(t) t.StaticNonlinearStaged))
    End Sub
    ''' <summary>
    ''' Every child receives the same channelName as this wrapper, so the whole tree is built along
    ''' the channel path rather than from sub-objects of an inner instance.
    ''' </summary>
    Sub New(channelName As String)
        MyBase.New(channelName)
        m_Buckling = New wCaseBuckling(channelName)
        m_DirHistLinear = New wCaseDirectHistoryLinear(channelName)
        m_DirHistNonlinear = New wCaseDirectHistoryNonlinear(channelName)
        m_HyperStatic = New wCaseHyperStatic(channelName)
        m_ModalEigen = New wCaseModalEigen(channelName)
        m_ModalRitz = New wCaseModalRitz(channelName)
        m_ModHistLinear = New wCaseModalHistoryLinear(channelName)
        m_ModHistNonlinear = New wCaseModalHistoryNonlinear(channelName)
        m_ResponseSpectrum = New wCaseResponseSpectrum(channelName)
        m_StaticLinear = New wCaseStaticLinear(channelName)
        m_StaticNonlinear = New wCaseStaticNonlinear(channelName)
        m_StaticNonlinearStaged = New wCaseStaticNonlinearStaged(channelName)
    End Sub

#End Region

End Class
