''' <summary>
''' Exposes composite-column design by forwarding each design call (code, combinations, groups,
''' sections, targets, starting design, verification and summary results) to the inner object, and
''' by handing out lazily built wrappers for six code-specific sub-objects. Each sub-object wrapper
''' is created on first access from the matching property of the inner object, then cached in its
''' field and reused. Five of the six getters first call CheckVersionProperty and return Nothing
''' when it reports true, before touching the cache. The forwarding methods return the inner result
''' unchanged and keep no state beyond the cached sub-wrappers.
''' </summary>
Friend Class wDesignCompositeColumn
    Inherits cWrapper(Of ETABSv1.cDesignCompositeColumn)
    Implements ETABSv1.cDesignCompositeColumn

    ''' <summary>
    ''' Cache fields: each stays Nothing until its property is first read and then holds one wrapper
    ''' for the life of this object; nothing in this class clears them.
    ''' </summary>
    Private m_Eurocode_4_2004 As wDCompColEurocode_4_2004
    Private m_AISC360_22 As wDCompColAISC360_22
    Private m_CSAS16_19 As wDCompColCSAS16_19
    Private m_CSAS16_24 As wDCompColCSAS16_24
    Private m_IS11384_2022 As wDCompColIS11384_2022
    Private m_KDS143100_2022 As wDCompColKDS143100_2022

    Private ReadOnly Property Eurocode_4_2004 As ETABSv1.cDCompColEurocode_4_2004 Implements ETABSv1.cDesignCompositeColumn.Eurocode_4_2004
        Get
            ' Unlike the five getters below, this one has no guard, so the first read always
            ' builds and caches the wrapper.
            If m_Eurocode_4_2004 Is Nothing Then
                ' SafeProp receives a lambda reading t.Eurocode_4_2004, and its result plus
                ' OAPIVersionNumberGUI go to the new wrapper; this runs only once, since later
                ' reads find the field already set.
                m_Eurocode_4_2004 = New wDCompColEurocode_4_2004(Me.SafeProp(Function(t) t.Eurocode_4_2004), OAPIVersionNumberGUI)
            End If
            Return m_Eurocode_4_2004
        End Get
    End Property

    Private ReadOnly Property AISC360_22 As ETABSv1.cDCompColAISC360_22 Implements ETABSv1.cDesignCompositeColumn.AISC360_22
        Get
            ' The check runs on every read, before the cache test; when it reports true the caller
            ' gets Nothing and no wrapper is built or cached, so the next read repeats the check.
            If CheckVersionProperty(1.031, 0, 0, 1.031, 1.031) Then Return Nothing
            If m_AISC360_22 Is Nothing Then
                m_AISC360_22 = New wDCompColAISC360_22(Me.SafeProp(Function(t) t.AISC360_22), OAPIVersionNumberGUI)
            End If
            Return m_AISC360_22
        End Get
    End Property

    Private ReadOnly Property CSAS16_19 As ETABSv1.cDCompColCSAS16_19 Implements ETABSv1.cDesignCompositeColumn.CSAS16_19
        Get
            ' CSAS16_19 uses the same check arguments as AISC360_22; past the guard it builds and
            ' caches its wrapper in the same way.
            If CheckVersionProperty(1.031, 0, 0, 1.031, 1.031) Then Return Nothing
            If m_CSAS16_19 Is Nothing Then
                m_CSAS16_19 = New wDCompColCSAS16_19(Me.SafeProp(Function(t) t.CSAS16_19), OAPIVersionNumberGUI)
            End If
            Return m_CSAS16_19
        End Get
    End Property

    Private ReadOnly Property CSAS16_24 As ETABSv1.cDCompColCSAS16_24 Implements ETABSv1.cDesignCompositeColumn.CSAS16_24
        Get
            ' CSAS16_24 and IS11384_2022 share one argument set, which differs from the one used
            ' for AISC360_22 and CSAS16_19.
            If CheckVersionProperty(2.007, 0, 0, 2.007, 2.007) Then Return Nothing
            If m_CSAS16_24 Is Nothing Then
                m_CSAS16_24 = New wDCompColCSAS16_24(Me.SafeProp(Function(t) t.CSAS16_24), OAPIVersionNumberGUI)
            End If
            Return m_CSAS16_24
        End Get
    End Property

    Private ReadOnly Property IS11384_2022 As ETABSv1.cDCompColIS11384_2022 Implements ETABSv1.cDesignCompositeColumn.IS11384_2022
        Get
            If CheckVersionProperty(2.007, 0, 0, 2.007, 2.007) Then Return Nothing
            If m_IS11384_2022 Is Nothing Then
                m_IS11384_2022 = New wDCompColIS11384_2022(Me.SafeProp(Function(t) t.IS11384_2022), OAPIVersionNumberGUI)
            End If
            Return m_IS11384_2022
        End Get
    End Property

    Private ReadOnly Property KDS143100_2022 As ETABSv1.cDCompColKDS143100_2022 Implements ETABSv1.cDesignCompositeColumn.KDS143100_2022
        Get
            ' KDS143100_2022 has an argument set of its own, not used by any other getter here.
            If CheckVersionProperty(2.014, 0, 0, 2.014, 2.014) Then Return Nothing
            If m_KDS143100_2022 Is Nothing Then
                m_KDS143100_2022 = New wDCompColKDS143100_2022(Me.SafeProp(Function(t) t.KDS143100_2022), OAPIVersionNumberGUI)
            End If
            Return m_KDS143100_2022
        End Get
    End Property

    ''' <summary>
    ''' This method and the forwarding methods below return the inner result as is, with no guard
    ''' and no local state, unlike the sub-object getters.
    ''' </summary>
    Private Function DeleteResults() As Integer Implements ETABSv1.cDesignCompositeColumn.DeleteResults
        Return ObjInner.DeleteResults()
    End Function

    Private Function GetCode(ByRef CodeName As String) As Integer Implements ETABSv1.cDesignCompositeColumn.GetCode
        Return ObjInner.GetCode(CodeName)
    End Function

    Private Function GetComboDeflection(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cDesignCompositeColumn.GetComboDeflection
        Return ObjInner.GetComboDeflection(NumberItems, MyName)
    End Function

    Private Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cDesignCompositeColumn.GetComboStrength
        Return ObjInner.GetComboStrength(NumberItems, MyName)
    End Function

    Private Function GetDesignSection(Name As String, ByRef PropName As String) As Integer Implements ETABSv1.cDesignCompositeColumn.GetDesignSection
        Return ObjInner.GetDesignSection(Name, PropName)
    End Function

    Private Function GetGroup(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cDesignCompositeColumn.GetGroup
        Return ObjInner.GetGroup(NumberItems, MyName)
    End Function

    ''' <summary>
    ''' Returns the inner Boolean directly; it is the only forwarding method here whose result is
    ''' not an integer.
    ''' </summary>
    Private Function GetResultsAvailable() As Boolean Implements ETABSv1.cDesignCompositeColumn.GetResultsAvailable
        Return ObjInner.GetResultsAvailable()
    End Function

    ''' <summary>
    ''' All fourteen ByRef outputs are passed straight through, so the count and arrays filled by
    ''' the inner call arrive in the caller's variables; ItemType falls back to eItemType.Objects
    ''' when omitted.
    ''' </summary>
    Private Function GetSummaryResults(Name As String, ByRef NumberItems As Integer, ByRef FrameName() As String, ByRef FrameType() As eFrameDesignOrientation, ByRef DesignSect() As String, ByRef Status() As String, ByRef PMMCombo() As String, ByRef PMMRatio() As Double, ByRef PRatio() As Double, ByRef MMajRatio() As Double, ByRef MMinRatio() As Double, ByRef VMajCombo() As String, ByRef VMajRatio() As Double, ByRef VMinCombo() As String, ByRef VMinRatio() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDesignCompositeColumn.GetSummaryResults
        Return ObjInner.GetSummaryResults(Name, NumberItems, FrameName, FrameType, DesignSect, Status, PMMCombo, PMMRatio, PRatio, MMajRatio, MMinRatio, VMajCombo, VMajRatio, VMinCombo, VMinRatio, ItemType)
    End Function

    ''' <summary>
    ''' Active comes back ByRef alongside the count and arrays, whereas in SetTargetDispl it is an
    ''' input that defaults to True.
    ''' </summary>
    Private Function GetTargetDispl(ByRef NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, ByRef Active As Boolean) As Integer Implements ETABSv1.cDesignCompositeColumn.GetTargetDispl
        Return ObjInner.GetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    Private Function GetTargetPeriod(ByRef NumberItems As Integer, ByRef ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, ByRef Active As Boolean) As Integer Implements ETABSv1.cDesignCompositeColumn.GetTargetPeriod
        Return ObjInner.GetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    Private Function ResetOverwrites() As Integer Implements ETABSv1.cDesignCompositeColumn.ResetOverwrites
        Return ObjInner.ResetOverwrites()
    End Function

    Private Function SetAutoSelectNull(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDesignCompositeColumn.SetAutoSelectNull
        Return ObjInner.SetAutoSelectNull(Name, ItemType)
    End Function

    Private Function SetCode(CodeName As String) As Integer Implements ETABSv1.cDesignCompositeColumn.SetCode
        Return ObjInner.SetCode(CodeName)
    End Function

    Private Function SetComboDeflection(Name As String, Selected As Boolean) As Integer Implements ETABSv1.cDesignCompositeColumn.SetComboDeflection
        Return ObjInner.SetComboDeflection(Name, Selected)
    End Function

    Private Function SetComboStrength(Name As String, Selected As Boolean) As Integer Implements ETABSv1.cDesignCompositeColumn.SetComboStrength
        Return ObjInner.SetComboStrength(Name, Selected)
    End Function

    Private Function SetDesignSection(Name As String, PropName As String, LastAnalysis As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements ETABSv1.cDesignCompositeColumn.SetDesignSection
        Return ObjInner.SetDesignSection(Name, PropName, LastAnalysis, ItemType)
    End Function

    Private Function SetGroup(Name As String, Selected As Boolean) As Integer Implements ETABSv1.cDesignCompositeColumn.SetGroup
        Return ObjInner.SetGroup(Name, Selected)
    End Function

    ''' <summary>
    ''' NumberItems is passed by value while the arrays stay ByRef; when Active is omitted, True is
    ''' forwarded.
    ''' </summary>
    Private Function SetTargetDispl(NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, Optional Active As Boolean = True) As Integer Implements ETABSv1.cDesignCompositeColumn.SetTargetDispl
        Return ObjInner.SetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    ''' <summary>
    ''' ModalCase is a plain input here but ByRef in GetTargetPeriod; an omitted Active forwards
    ''' True.
    ''' </summary>
    Private Function SetTargetPeriod(NumberItems As Integer, ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, Optional Active As Boolean = True) As Integer Implements ETABSv1.cDesignCompositeColumn.SetTargetPeriod
        Return ObjInner.SetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    ''' <summary>
    ''' No precondition is checked before forwarding; whatever readiness the design run needs is
    ''' left to the inner object.
    ''' </summary>
    Private Function StartDesign() As Integer Implements ETABSv1.cDesignCompositeColumn.StartDesign
        Return ObjInner.StartDesign()
    End Function

    ''' <summary>
    ''' N1 and N2 come back ByRef next to the count and names, passed through untouched.
    ''' </summary>
    Private Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cDesignCompositeColumn.VerifyPassed
        Return ObjInner.VerifyPassed(NumberItems, N1, N2, MyName)
    End Function

    Private Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements ETABSv1.cDesignCompositeColumn.VerifySections
        Return ObjInner.VerifySections(NumberItems, MyName)
    End Function

    ''' <summary>
    ''' No sub-wrapper is built here; all six caches start empty and fill only on demand.
    ''' </summary>
    Public Sub New(objInner As Object, version As Double)
        MyBase.New(objInner, version)
    End Sub

End Class
