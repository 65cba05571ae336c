''' <summary>
''' Adapter for cDesignCompositeBeam. Each member passes its arguments to ObjInner and returns
''' the inner result code untouched.
''' </summary>
Friend Class wDesignCompositeBeam
    Inherits cWrapper(Of cDesignCompositeBeam)
    Implements cDesignCompositeBeam

    ''' <summary>
    ''' Passes objInner to the cWrapper base. Every member below uses only ObjInner and keeps no
    ''' state of its own.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' This is the channel-name route into the same base. No member in this class behaves
    ''' differently depending on which constructor was used.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    Private Function DeleteResults() As Integer Implements cDesignCompositeBeam.DeleteResults
        Return ObjInner.DeleteResults()
    End Function

    Private Function GetCode(ByRef CodeName As String) As Integer Implements cDesignCompositeBeam.GetCode
        Return ObjInner.GetCode(CodeName)
    End Function

    ''' <summary>
    ''' GetComboDeflection and GetComboStrength have identical signatures and differ only in the
    ''' inner member they call. Pasting one body into the other would compile and quietly return the
    ''' other list.
    ''' </summary>
    Private Function GetComboDeflection(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignCompositeBeam.GetComboDeflection
        Return ObjInner.GetComboDeflection(NumberItems, MyName)
    End Function

    Private Function GetComboStrength(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignCompositeBeam.GetComboStrength
        Return ObjInner.GetComboStrength(NumberItems, MyName)
    End Function

    Private Function GetDesignSection(Name As String, ByRef PropName As String) As Integer Implements cDesignCompositeBeam.GetDesignSection
        Return ObjInner.GetDesignSection(Name, PropName)
    End Function

    ''' <summary>
    ''' GetGroup has the same count-plus-names shape as the two combo getters. SetGroup is its
    ''' per-name counterpart, with a Selected flag.
    ''' </summary>
    Private Function GetGroup(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignCompositeBeam.GetGroup
        Return ObjInner.GetGroup(NumberItems, MyName)
    End Function

    ''' <summary>
    ''' This returns the inner Boolean directly. It is the only member in this class whose result is
    ''' not an Integer.
    ''' </summary>
    Private Function GetResultsAvailable() As Boolean Implements cDesignCompositeBeam.GetResultsAvailable
        Return ObjInner.GetResultsAvailable()
    End Function

    ''' <summary>
    ''' NumberItems is followed by twenty-five ByRef arrays, all forwarded strictly by position.
    ''' Most of them are Double(), so misordering any two during an edit still compiles and silently
    ''' swaps results. An omitted ItemType is filled from the cDesignCompositeBeam declaration,
    ''' because this member is Private.
    ''' </summary>
    Private Function GetSummaryResults(Name As String, ByRef NumberItems As Integer, ByRef DesignSect() As String, ByRef BeamFy() As Double, ByRef StudDia() As Double, ByRef StudLayout() As String, ByRef BeamShored() As Boolean, ByRef BeamCamber() As Double, ByRef PassFail() As String, ByRef ReacLeft() As Double, ByRef ReacRt() As Double, ByRef MMaxNeg() As Double, ByRef MMaxPos() As Double, ByRef PCC() As Double, ByRef OverallRatio() As Double, ByRef StudRatio() As Double, ByRef StrPMRat() As Double, ByRef ConstPMRat() As Double, ByRef StrShrRat() As Double, ByRef ConShrRat() As Double, ByRef PCDLDfRat() As Double, ByRef SDLDfRat() As Double, ByRef LLDfRat() As Double, ByRef TotCamDfRat() As Double, ByRef FreqRat() As Double, ByRef MDampRat() As Double, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignCompositeBeam.GetSummaryResults
        Return ObjInner.GetSummaryResults(Name, NumberItems, DesignSect, BeamFy, StudDia, StudLayout, BeamShored, BeamCamber, PassFail, ReacLeft, ReacRt, MMaxNeg, MMaxPos, PCC, OverallRatio, StudRatio, StrPMRat, ConstPMRat, StrShrRat, ConShrRat, PCDLDfRat, SDLDfRat, LLDfRat, TotCamDfRat, FreqRat, MDampRat, ItemType)
    End Function

    ''' <summary>
    ''' Active is a scalar ByRef Boolean that sits beside three ByRef arrays. All five outputs,
    ''' including NumberItems, are written back to the caller through the same references.
    ''' </summary>
    Private Function GetTargetDispl(ByRef NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, ByRef Active As Boolean) As Integer Implements cDesignCompositeBeam.GetTargetDispl
        Return ObjInner.GetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    ''' <summary>
    ''' ModalCase is a single ByRef String here, while Mode and Period are arrays.
    ''' </summary>
    Private Function GetTargetPeriod(ByRef NumberItems As Integer, ByRef ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, ByRef Active As Boolean) As Integer Implements cDesignCompositeBeam.GetTargetPeriod
        Return ObjInner.GetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    Private Function ResetOverwrites() As Integer Implements cDesignCompositeBeam.ResetOverwrites
        Return ObjInner.ResetOverwrites()
    End Function

    ''' <summary>
    ''' The Name and ItemType pair is forwarded exactly as received.
    ''' </summary>
    Private Function SetAutoSelectNull(Name As String, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignCompositeBeam.SetAutoSelectNull
        Return ObjInner.SetAutoSelectNull(Name, ItemType)
    End Function

    Private Function SetCode(CodeName As String) As Integer Implements cDesignCompositeBeam.SetCode
        Return ObjInner.SetCode(CodeName)
    End Function

    ''' <summary>
    ''' SetComboDeflection and SetComboStrength share a signature, just like their getters. The
    ''' member name alone decides which inner setting is changed.
    ''' </summary>
    Private Function SetComboDeflection(Name As String, Selected As Boolean) As Integer Implements cDesignCompositeBeam.SetComboDeflection
        Return ObjInner.SetComboDeflection(Name, Selected)
    End Function

    Private Function SetComboStrength(Name As String, Selected As Boolean) As Integer Implements cDesignCompositeBeam.SetComboStrength
        Return ObjInner.SetComboStrength(Name, Selected)
    End Function

    ''' <summary>
    ''' LastAnalysis sits between PropName and the optional ItemType. All three are forwarded in
    ''' that order.
    ''' </summary>
    Private Function SetDesignSection(Name As String, PropName As String, LastAnalysis As Boolean, Optional ItemType As eItemType = eItemType.Objects) As Integer Implements cDesignCompositeBeam.SetDesignSection
        Return ObjInner.SetDesignSection(Name, PropName, LastAnalysis, ItemType)
    End Function

    Private Function SetGroup(Name As String, Selected As Boolean) As Integer Implements cDesignCompositeBeam.SetGroup
        Return ObjInner.SetGroup(Name, Selected)
    End Function

    ''' <summary>
    ''' NumberItems is ByVal here but ByRef in GetTargetDispl, so this call never writes a count
    ''' back to the caller. The three arrays stay ByRef.
    ''' </summary>
    Private Function SetTargetDispl(NumberItems As Integer, ByRef LoadCase() As String, ByRef Point() As String, ByRef Displ() As Double, Optional Active As Boolean = True) As Integer Implements cDesignCompositeBeam.SetTargetDispl
        Return ObjInner.SetTargetDispl(NumberItems, LoadCase, Point, Displ, Active)
    End Function

    ''' <summary>
    ''' ModalCase is ByVal here but ByRef in GetTargetPeriod. Mode and Period remain ByRef arrays in
    ''' both.
    ''' </summary>
    Private Function SetTargetPeriod(NumberItems As Integer, ModalCase As String, ByRef Mode() As Integer, ByRef Period() As Double, Optional Active As Boolean = True) As Integer Implements cDesignCompositeBeam.SetTargetPeriod
        Return ObjInner.SetTargetPeriod(NumberItems, ModalCase, Mode, Period, Active)
    End Function

    ''' <summary>
    ''' The wrapper holds no state, so anything set through the Set members above affects
    ''' StartDesign only through the inner object.
    ''' </summary>
    Private Function StartDesign() As Integer Implements cDesignCompositeBeam.StartDesign
        Return ObjInner.StartDesign()
    End Function

    ''' <summary>
    ''' N1 and N2 are ByRef Integers placed between NumberItems and MyName. They are forwarded in
    ''' exactly that order.
    ''' </summary>
    Private Function VerifyPassed(ByRef NumberItems As Integer, ByRef N1 As Integer, ByRef N2 As Integer, ByRef MyName() As String) As Integer Implements cDesignCompositeBeam.VerifyPassed
        Return ObjInner.VerifyPassed(NumberItems, N1, N2, MyName)
    End Function

    Private Function VerifySections(ByRef NumberItems As Integer, ByRef MyName() As String) As Integer Implements cDesignCompositeBeam.VerifySections
        Return ObjInner.VerifySections(NumberItems, MyName)
    End Function
End Class
