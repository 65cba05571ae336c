' Adapters that each implement one design interface by forwarding every call, argument for
' argument, to the inner object held by the generic base cWrapper(Of T), and returning that call's
' integer result unchanged. Every class has two constructors, one taking an existing inner object
' and one taking a channel name, and both hand their argument straight to the base. The
' slab-design wrapper is the only class here that owns other wrappers: its constructor builds a
' preference wrapper and a strip wrapper once, and its read-only properties hand out those same
' instances. The remaining classes share one four-member shape for getting and setting preferences
' and per-name overwrites. They differ only in the interface they implement.
Option Strict On
Option Explicit On

''' <summary>
''' Wraps the slab preference interface that returns both a text and a numeric value per item; it
''' keeps no state of its own beyond what cWrapper holds.
''' </summary>
Friend Class wDConcSlabACI318_14
    Inherits cWrapper(Of cDConcSlabACI318_14)
    Implements cDConcSlabACI318_14

    ''' <summary>
    ''' The inner object arrives typed as Object, so this class does no type check; whatever the
    ''' base does with it decides whether later forwarded calls can succeed.
    ''' </summary>
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    ''' <summary>
    ''' Built this way by wDesignConcreteSlab's channel constructor, which passes its own channel
    ''' name so parent and child share one channel.
    ''' </summary>
    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDConcSlabACI318_14 Wrappers "

    ''' <summary>
    ''' Both outputs are ByRef and are passed straight on rather than through locals, so whatever
    ''' the inner call assigns to textValue and numericValue reaches the caller. Because the member
    ''' is Private, it can be reached only through a cDConcSlabACI318_14 reference.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer Implements cDConcSlabACI318_14.GetPreference
        Return ObjInner.GetPreference(Item, textValue, numericValue)
    End Function

#End Region

End Class

''' <summary>
''' Same shape as wDConcSlabACI318_14, implementing the _19 interface instead; wDesignConcreteSlab
''' does not create or expose an instance of this class.
''' </summary>
Friend Class wDConcSlabACI318_19
    Inherits cWrapper(Of cDConcSlabACI318_19)
    Implements cDConcSlabACI318_19

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDConcSlabACI318_19 Wrappers "

    ''' <summary>
    ''' Forwards the item number and both ByRef outputs unchanged and returns the inner integer as
    ''' is, with no validation of Item here.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef textValue As String, ByRef numericValue As Double) As Integer Implements cDConcSlabACI318_19.GetPreference
        Return ObjInner.GetPreference(Item, textValue, numericValue)
    End Function

#End Region

End Class

''' <summary>
''' Parent wrapper for slab design that, besides forwarding its own result and design calls, owns
''' two child wrappers created once per instance and reused for its whole lifetime.
''' </summary>
Friend Class wDesignConcreteSlab
    Inherits cWrapper(Of cDesignConcreteSlab)
    Implements cDesignConcreteSlab

    ''' <summary>
    ''' Set only in the constructors and never reassigned, so the ACI318_14 property returns the
    ''' same wrapper object on every read.
    ''' </summary>
    Private m_ACI318_14 As wDConcSlabACI318_14
    ''' <summary>
    ''' Like m_ACI318_14, fixed at construction; callers reading DesignStrip twice get the identical
    ''' wDesignStrip instance.
    ''' </summary>
    Private m_DesignStrip As wDesignStrip

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
        ' The children are built only after MyBase.New, which VB requires as the first statement,
        ' so SafeProp runs on an initialized base. The lambda reads the inner object's ACI318_14
        ' member, and the resulting object becomes the child's inner object.
        m_ACI318_14 = New wDConcSlabACI318_14(SafeProp(Function(t As cDesignConcreteSlab) t.ACI318_14))
        ' Same pattern for the strip child: the inner object's DesignStrip value, fetched through
        ' SafeProp, seeds a new wDesignStrip.
        m_DesignStrip = New wDesignStrip(SafeProp(Function(t As cDesignConcreteSlab) t.DesignStrip))
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
        ' In channel mode no inner member is read; each child is given the same channel name as
        ' this wrapper instead.
        m_ACI318_14 = New wDConcSlabACI318_14(channelName)
        m_DesignStrip = New wDesignStrip(channelName)
    End Sub

#Region " cDesignConcreteSlab Wrappers "

    ''' <summary>
    ''' Declared as the interface type while returning the wrapper field; the widening conversion is
    ''' allowed under Option Strict because wDConcSlabACI318_14 implements cDConcSlabACI318_14.
    ''' </summary>
    Private ReadOnly Property ACI318_14 As cDConcSlabACI318_14 Implements cDesignConcreteSlab.ACI318_14
        Get
            Return m_ACI318_14
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached child instead of asking the inner object again, so the strip wrapper seen
    ''' here is whatever was resolved when this object was constructed.
    ''' </summary>
    Private ReadOnly Property DesignStrip As cDesignStrip Implements cDesignConcreteSlab.DesignStrip
        Get
            Return m_DesignStrip
        End Get
    End Property

    ''' <summary>
    ''' All twenty outputs are ByRef arrays handed on as they stand; this wrapper neither allocates,
    ''' sizes nor checks them, so any array the inner call assigns replaces the caller's variable
    ''' directly.
    ''' </summary>
    Private Function GetFlexureAndShear(ByRef StoryName As String(), ByRef DesignStripName As String(), ByRef Station As Double(), ByRef ConcWidth As Double(), ByRef FTopCombo As String(), ByRef FTopMoment As Double(), ByRef FTopArea As Double(), ByRef FTopAMin As Double(), ByRef FBotCombo As String(), ByRef FBotMoment As Double(), ByRef FBotArea As Double(), ByRef FBotAMin As Double(), ByRef AxialForce As Double(), ByRef VCombo As String(), ByRef VForce As Double(), ByRef VArea As Double(), ByRef Status As String(), ByRef GlobalX As Double(), ByRef GlobalY As Double(), ByRef Layer As String()) As Integer Implements cDesignConcreteSlab.GetFlexureAndShear
        Return ObjInner.GetFlexureAndShear(StoryName, DesignStripName, Station, ConcWidth, FTopCombo, FTopMoment, FTopArea, FTopAMin, FBotCombo, FBotMoment, FBotArea, FBotAMin, AxialForce, VCombo, VForce, VArea, Status, GlobalX, GlobalY, Layer)
    End Function

    ''' <summary>
    ''' Same forwarding as GetFlexureAndShear but with fifteen ByRef arrays; the wrapper adds
    ''' nothing between call and return, so any failure shows up only as the inner integer result.
    ''' </summary>
    Private Function GetSummaryResultsFlexureAndShear(ByRef StoryName As String(), ByRef DesignStripName As String(), ByRef SpanID As String(), ByRef Location As String(), ByRef FTopCombo As String(), ByRef FTopMoment As Double(), ByRef FTopArea As Double(), ByRef FBotCombo As String(), ByRef FBotMoment As Double(), ByRef FBotArea As Double(), ByRef VCombo As String(), ByRef VForce As Double(), ByRef VArea As Double(), ByRef Status As String(), ByRef Layer As String()) As Integer Implements cDesignConcreteSlab.GetSummaryResultsFlexureAndShear
        Return ObjInner.GetSummaryResultsFlexureAndShear(StoryName, DesignStripName, SpanID, Location, FTopCombo, FTopMoment, FTopArea, FBotCombo, FBotMoment, FBotArea, VCombo, VForce, VArea, Status, Layer)
    End Function

    ''' <summary>
    ''' Passes ten ByRef arrays through untouched; the pairs GlobalX1/GlobalY1 and GlobalX2/GlobalY2
    ''' go on in the order declared, so reordering parameters here would silently swap them at the
    ''' inner call.
    ''' </summary>
    Private Function GetSummaryResultsSpanDefinition(ByRef StoryName As String(), ByRef DesignStripName As String(), ByRef SpanID As String(), ByRef SpanLength As Double(), ByRef StartDist As Double(), ByRef EndDist As Double(), ByRef GlobalX1 As Double(), ByRef GlobalY1 As Double(), ByRef GlobalX2 As Double(), ByRef GlobalY2 As Double()) As Integer Implements cDesignConcreteSlab.GetSummaryResultsSpanDefinition
        Return ObjInner.GetSummaryResultsSpanDefinition(StoryName, DesignStripName, SpanID, SpanLength, StartDist, EndDist, GlobalX1, GlobalY1, GlobalX2, GlobalY2)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the inner call's integer; this wrapper records nothing about
    ''' whether it has been called, so it places no ordering constraint on the result getters above.
    ''' </summary>
    Private Function StartSlabDesign() As Integer Implements cDesignConcreteSlab.StartSlabDesign
        Return ObjInner.StartSlabDesign()
    End Function

#End Region

End Class

''' <summary>
''' Wraps the strip interface: rename, delete, geometry queries, name listing and GUID get and set,
''' all keyed by a strip name string that is passed through unchanged.
''' </summary>
Friend Class wDesignStrip
    Inherits cWrapper(Of cDesignStrip)
    Implements cDesignStrip

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDesignStrip Wrappers "

    ''' <summary>
    ''' Both the old and the new name go to the inner call as given; duplicate or unknown names are
    ''' left entirely to the inner object.
    ''' </summary>
    Private Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer Implements cDesignStrip.ChangeName
        Return ObjInner.ChangeName(Name, NewName)
    End Function

    ''' <summary>
    ''' Forwards the name as is and returns the inner integer, with no local lookup or cache to
    ''' update.
    ''' </summary>
    Private Function Delete(ByVal Name As String) As Integer Implements cDesignStrip.Delete
        Return ObjInner.Delete(Name)
    End Function

    ''' <summary>
    ''' Nine ByRef arrays come back from the inner call through the caller's own variables;
    ''' AutoWiden is a Boolean array while the rest are String or Double.
    ''' </summary>
    Private Function GetDesignStrip(ByVal Name As String, ByRef Point As String(), ByRef GlobalX As Double(), ByRef GlobalY As Double(), ByRef GlobalZ As Double(), ByRef WBLeft As Double(), ByRef WBRight As Double(), ByRef WALeft As Double(), ByRef WARight As Double(), ByRef AutoWiden As Boolean()) As Integer Implements cDesignStrip.GetDesignStrip
        Return ObjInner.GetDesignStrip(Name, Point, GlobalX, GlobalY, GlobalZ, WBLeft, WBRight, WALeft, WARight, AutoWiden)
    End Function

    ''' <summary>
    ''' GUID is ByRef, so the inner call's assignment lands in the caller's variable.
    ''' </summary>
    Private Function GetGUID(ByVal Name As String, ByRef GUID As String) As Integer Implements cDesignStrip.GetGUID
        Return ObjInner.GetGUID(Name, GUID)
    End Function

    ''' <summary>
    ''' NumberNames and MyName are both ByRef and passed on directly, so the count and the array the
    ''' caller sees are exactly what the inner call set.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName As String()) As Integer Implements cDesignStrip.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    ''' <summary>
    ''' Identical to GetDesignStrip except for the extra ByRef DesignType integer inserted before
    ''' Point; keeping the argument order matched to the interface is what keeps the arrays aligned.
    ''' </summary>
    Private Function GetDesignStrip_1(ByVal Name As String, ByRef DesignType As Integer, ByRef Point As String(), ByRef GlobalX As Double(), ByRef GlobalY As Double(), ByRef GlobalZ As Double(), ByRef WBLeft As Double(), ByRef WBRight As Double(), ByRef WALeft As Double(), ByRef WARight As Double(), ByRef AutoWiden As Boolean()) As Integer Implements cDesignStrip.GetDesignStrip_1
        Return ObjInner.GetDesignStrip_1(Name, DesignType, Point, GlobalX, GlobalY, GlobalZ, WBLeft, WBRight, WALeft, WARight, AutoWiden)
    End Function

    ''' <summary>
    ''' Because the member is Private, callers reach it through cDesignStrip and get the default for
    ''' an omitted GUID from that declaration; the value is then forwarded without inspection.
    ''' </summary>
    Private Function SetGUID(ByVal Name As String, Optional ByVal GUID As String = "") As Integer Implements cDesignStrip.SetGUID
        Return ObjInner.SetGUID(Name, GUID)
    End Function

#End Region

End Class

''' <summary>
''' One of the code-specific wrappers, each of which exposes the same four members: per-name
''' overwrite get and set, and per-item preference get and set, all with numeric values.
''' </summary>
Friend Class wDCoACI318_08_IBC2009
    Inherits cWrapper(Of cDCoACI318_08_IBC2009)
    Implements cDCoACI318_08_IBC2009

    ''' <summary>
    ''' As in every class here, the Object-typed inner instance goes to the base unchecked.
    ''' </summary>
    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoACI318_08_IBC2009 Wrappers "

    ''' <summary>
    ''' Value and ProgDet are ByRef and passed through directly, so both outputs reflect the inner
    ''' call for the given Name and Item.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_08_IBC2009.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Only a numeric Value comes back, unlike the slab preference wrappers that also return text.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_08_IBC2009.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Callers reach this through the interface, so an omitted ItemType takes the interface's
    ''' declared default; the wrapper then forwards that value explicitly.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_08_IBC2009.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value is ByVal here, so nothing flows back to the caller except the integer result.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_08_IBC2009.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Same four-member forwarding wrapper as wDCoACI318_08_IBC2009, bound to the cDCoACI318_11
''' interface.
''' </summary>
Friend Class wDCoACI318_11
    Inherits cWrapper(Of cDCoACI318_11)
    Implements cDCoACI318_11

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoACI318_11 Wrappers "

    ''' <summary>
    ''' Name and Item are passed by value, while Value and ProgDet are ByRef outputs forwarded as
    ''' is.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_11.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_11.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_11.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_11.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for the cDCoACI318_19 interface, with the same constructors and members as
''' the other code-specific classes.
''' </summary>
Friend Class wDCoACI318_19
    Inherits cWrapper(Of cDCoACI318_19)
    Implements cDCoACI318_19

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoACI318_19 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_19.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_19.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The optional ItemType is forwarded whether the caller supplied it or not.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_19.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_19.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoACI318_14, declared after the _19 class, but structurally identical
''' to it.
''' </summary>
Friend Class wDCoACI318_14
    Inherits cWrapper(Of cDCoACI318_14)
    Implements cDCoACI318_14

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoACI318_14 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoACI318_14.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Item selects the preference, and the wrapper performs no range check before forwarding it.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoACI318_14.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoACI318_14.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoACI318_14.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoAS_3600_09, adding no state beyond the base.
''' </summary>
Friend Class wDCoAS_3600_09
    Inherits cWrapper(Of cDCoAS_3600_09)
    Implements cDCoAS_3600_09

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoAS_3600_09 Wrappers "

    ''' <summary>
    ''' Returns the inner integer unchanged; a failing lookup is visible only through that value and
    ''' whatever the inner call left in the ByRef outputs.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAS_3600_09.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAS_3600_09.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAS_3600_09.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAS_3600_09.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoAS_3600_2018, same shape as the other code-specific classes.
''' </summary>
Friend Class wDCoAS_3600_2018
    Inherits cWrapper(Of cDCoAS_3600_2018)
    Implements cDCoAS_3600_2018

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoAS_3600_2018 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoAS_3600_2018.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoAS_3600_2018.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name, Item, Value and ItemType all go through by value; nothing is written back.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoAS_3600_2018.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoAS_3600_2018.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoBS8110_97.
''' </summary>
Friend Class wDCoBS8110_97
    Inherits cWrapper(Of cDCoBS8110_97)
    Implements cDCoBS8110_97

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoBS8110_97 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoBS8110_97.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Value is the single ByRef output, assigned only by the inner call.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoBS8110_97.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoBS8110_97.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoBS8110_97.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoChinese_2010.
''' </summary>
Friend Class wDCoChinese_2010
    Inherits cWrapper(Of cDCoChinese_2010)
    Implements cDCoChinese_2010

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoChinese_2010 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoChinese_2010.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoChinese_2010.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' As with the other SetOverwrite members, the interface signature decides the default ItemType
    ''' seen by callers.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoChinese_2010.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoChinese_2010.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoEurocode_2_2004.
''' </summary>
Friend Class wDCoEurocode_2_2004
    Inherits cWrapper(Of cDCoEurocode_2_2004)
    Implements cDCoEurocode_2_2004

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoEurocode_2_2004 Wrappers "

    ''' <summary>
    ''' Outputs flow back only through the ByRef Value and ProgDet, not through locals in this
    ''' method.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoEurocode_2_2004.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoEurocode_2_2004.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoEurocode_2_2004.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoEurocode_2_2004.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoHong_Kong_CP_2013.
''' </summary>
Friend Class wDCoHong_Kong_CP_2013
    Inherits cWrapper(Of cDCoHong_Kong_CP_2013)
    Implements cDCoHong_Kong_CP_2013

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoHong_Kong_CP_2013 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoHong_Kong_CP_2013.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoHong_Kong_CP_2013.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoHong_Kong_CP_2013.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Sets one numeric preference by item number and returns the inner status integer.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoHong_Kong_CP_2013.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoIndian_IS_456_2000.
''' </summary>
Friend Class wDCoIndian_IS_456_2000
    Inherits cWrapper(Of cDCoIndian_IS_456_2000)
    Implements cDCoIndian_IS_456_2000

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoIndian_IS_456_2000 Wrappers "

    ''' <summary>
    ''' The Name string is forwarded as given, with no trimming or case change in this wrapper.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoIndian_IS_456_2000.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoIndian_IS_456_2000.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoIndian_IS_456_2000.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoIndian_IS_456_2000.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoItalianNTC2008C.
''' </summary>
Friend Class wDCoItalianNTC2008C
    Inherits cWrapper(Of cDCoItalianNTC2008C)
    Implements cDCoItalianNTC2008C

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoItalianNTC2008C Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoItalianNTC2008C.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoItalianNTC2008C.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Forwards all four arguments in declared order and returns the inner result untouched.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoItalianNTC2008C.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoItalianNTC2008C.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoMexican_RCDF_2004.
''' </summary>
Friend Class wDCoMexican_RCDF_2004
    Inherits cWrapper(Of cDCoMexican_RCDF_2004)
    Implements cDCoMexican_RCDF_2004

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoMexican_RCDF_2004 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoMexican_RCDF_2004.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Reads one numeric preference into the caller's ByRef Value.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoMexican_RCDF_2004.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoMexican_RCDF_2004.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoMexican_RCDF_2004.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoMexican_RCDF_2017, a separate class from the 2004 one though its
''' members match.
''' </summary>
Friend Class wDCoMexican_RCDF_2017
    Inherits cWrapper(Of cDCoMexican_RCDF_2017)
    Implements cDCoMexican_RCDF_2017

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoMexican_RCDF_2017 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoMexican_RCDF_2017.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoMexican_RCDF_2017.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' The optional ItemType is forwarded explicitly, so the inner call always receives a value.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoMexican_RCDF_2017.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoMexican_RCDF_2017.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoNZS_3101_2006.
''' </summary>
Friend Class wDCoNZS_3101_2006
    Inherits cWrapper(Of cDCoNZS_3101_2006)
    Implements cDCoNZS_3101_2006

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoNZS_3101_2006 Wrappers "

    ''' <summary>
    ''' ProgDet is ByRef and passed through, so the caller sees the flag exactly as the inner call
    ''' set it.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoNZS_3101_2006.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoNZS_3101_2006.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoNZS_3101_2006.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoNZS_3101_2006.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoSP63133302011.
''' </summary>
Friend Class wDCoSP63133302011
    Inherits cWrapper(Of cDCoSP63133302011)
    Implements cDCoSP63133302011

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoSP63133302011 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoSP63133302011.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoSP63133302011.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoSP63133302011.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Value goes in by value, and only the integer result comes back.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoSP63133302011.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoTS_500_2000.
''' </summary>
Friend Class wDCoTS_500_2000
    Inherits cWrapper(Of cDCoTS_500_2000)
    Implements cDCoTS_500_2000

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoTS_500_2000 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoTS_500_2000.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' Item and the ByRef Value pass unchanged to the inner call.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoTS_500_2000.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoTS_500_2000.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoTS_500_2000.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class

''' <summary>
''' Forwarding wrapper for cDCoTS_500_2000_R2018, a separate type from wDCoTS_500_2000 with the same
''' members.
''' </summary>
Friend Class wDCoTS_500_2000_R2018
    Inherits cWrapper(Of cDCoTS_500_2000_R2018)
    Implements cDCoTS_500_2000_R2018

    Public Sub New(ByVal objInner As Object)
        MyBase.New(objInner)
    End Sub

    Public Sub New(ByVal channelName As String)
        MyBase.New(channelName)
    End Sub

#Region " cDCoTS_500_2000_R2018 Wrappers "

    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoTS_500_2000_R2018.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoTS_500_2000_R2018.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Same pass-through as every other SetOverwrite here: no validation, no state change in the
    ''' wrapper, and the inner integer is returned as is.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoTS_500_2000_R2018.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Forwards the item number and value and returns the inner status integer, completing the
    ''' four-member pattern.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoTS_500_2000_R2018.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

#End Region

End Class
