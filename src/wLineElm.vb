''' <summary>
''' Adapter for cLineElm. Each member passes its arguments to ObjInner and returns the inner
''' result code untouched.
''' </summary>
Friend Class wLineElm
    Inherits cWrapper(Of cLineElm)
    Implements cLineElm

    ''' <summary>
    ''' wSapModel's object-mode constructor calls this with whatever SafeProp returns for the inner
    ''' model's LineElm property.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' wSapModel's channel-mode constructor calls this with the same channel name it gives to every
    ''' other child adapter.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' Being Private and bound with Implements, this member is only reachable through a cLineElm
    ''' reference, such as the one wSapModel.LineElm returns.
    ''' </summary>
    Private Function Count() As Integer Implements cLineElm.Count
        Return ObjInner.Count()
    End Function

    ''' <summary>
    ''' All three outputs are ByRef on both sides of the call, so the inner method fills the
    ''' caller's variables directly.
    ''' </summary>
    Private Function GetEndLengthOffset(Name As String, ByRef Length1 As Double, ByRef Length2 As Double, ByRef RZ As Double) As Integer Implements cLineElm.GetEndLengthOffset
        Return ObjInner.GetEndLengthOffset(Name, Length1, Length2, RZ)
    End Function

    ''' <summary>
    ''' Offset1 and Offset2 are arrays passed ByRef, so an array the inner method assigns or resizes
    ''' replaces the caller's array itself, not a local copy of the reference.
    ''' </summary>
    Private Function GetInsertionPoint(Name As String, ByRef Offset1() As Double, ByRef Offset2() As Double) As Integer Implements cLineElm.GetInsertionPoint
        Return ObjInner.GetInsertionPoint(Name, Offset1, Offset2)
    End Function

    ''' <summary>
    ''' Every output, the count as well as each of the eleven arrays, is ByRef, so results reach the
    ''' caller without any copying. ItemTypeElm is always passed on explicitly, so the inner method
    ''' never falls back to its own default. The default a caller gets is the one on the cLineElm
    ''' declaration it calls through, not this Optional.
    ''' </summary>
    Private Function GetLoadDistributed(Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RD1() As Double, ByRef RD2() As Double, ByRef Dist1() As Double, ByRef Dist2() As Double, ByRef Val1() As Double, ByRef Val2() As Double, Optional ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer Implements cLineElm.GetLoadDistributed
        Return ObjInner.GetLoadDistributed(Name, NumberItems, LineName, LoadPat, MyType, CSys, Dir, RD1, RD2, Dist1, Dist2, Val1, Val2, ItemTypeElm)
    End Function

    ''' <summary>
    ''' Uses the same pattern as GetLoadDistributed, with single RelDist, Dist and Val arrays in
    ''' place of the start and end pairs. ItemTypeElm is again forwarded explicitly.
    ''' </summary>
    Private Function GetLoadPoint(Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef CSys() As String, ByRef Dir() As Integer, ByRef RelDist() As Double, ByRef Dist() As Double, ByRef Val() As Double, Optional ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer Implements cLineElm.GetLoadPoint
        Return ObjInner.GetLoadPoint(Name, NumberItems, LineName, LoadPat, MyType, CSys, Dir, RelDist, Dist, Val, ItemTypeElm)
    End Function

    ''' <summary>
    ''' PatternName is one more ByRef string array after Val, so the inner call can replace it in
    ''' the same way as the other arrays.
    ''' </summary>
    Private Function GetLoadTemperature(Name As String, ByRef NumberItems As Integer, ByRef LineName() As String, ByRef LoadPat() As String, ByRef MyType() As Integer, ByRef Val() As Double, ByRef PatternName() As String, Optional ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer Implements cLineElm.GetLoadTemperature
        Return ObjInner.GetLoadTemperature(Name, NumberItems, LineName, LoadPat, MyType, Val, PatternName, ItemTypeElm)
    End Function

    Private Function GetLocalAxes(Name As String, ByRef Ang As Double) As Integer Implements cLineElm.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, Ang)
    End Function

    Private Function GetMaterialOverwrite(Name As String, ByRef PropName As String) As Integer Implements cLineElm.GetMaterialOverwrite
        Return ObjInner.GetMaterialOverwrite(Name, PropName)
    End Function

    ''' <summary>
    ''' Value is a ByRef array, so the inner method can hand back an array of a new size and the
    ''' caller sees that array.
    ''' </summary>
    Private Function GetModifiers(Name As String, ByRef Value() As Double) As Integer Implements cLineElm.GetModifiers
        Return ObjInner.GetModifiers(Name, Value)
    End Function

    ''' <summary>
    ''' Has no Name input: the count and the name array both travel back by reference from the inner
    ''' call.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer Implements cLineElm.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    Private Function GetObj(Name As String, ByRef Obj As String, ByRef ObjType As Integer, ByRef RDI As Double, ByRef RDJ As Double) As Integer Implements cLineElm.GetObj
        Return ObjInner.GetObj(Name, Obj, ObjType, RDI, RDJ)
    End Function

    Private Function GetPoints(Name As String, ByRef Point1 As String, ByRef Point2 As String) As Integer Implements cLineElm.GetPoints
        Return ObjInner.GetPoints(Name, Point1, Point2)
    End Function

    Private Function GetProperty(Name As String, ByRef PropName As String, ByRef ObjType As Integer, ByRef Var As Boolean, ByRef SVarRelStartLoc As Double, ByRef SVarTotalLength As Double) As Integer Implements cLineElm.GetProperty
        Return ObjInner.GetProperty(Name, PropName, ObjType, Var, SVarRelStartLoc, SVarTotalLength)
    End Function

    ''' <summary>
    ''' II and JJ are Boolean arrays and StartValue and EndValue are Double arrays. All four are
    ''' ByRef, so the inner call can replace each one in the caller.
    ''' </summary>
    Private Function GetReleases(Name As String, ByRef II() As Boolean, ByRef JJ() As Boolean, ByRef StartValue() As Double, ByRef EndValue() As Double) As Integer Implements cLineElm.GetReleases
        Return ObjInner.GetReleases(Name, II, JJ, StartValue, EndValue)
    End Function

    ''' <summary>
    ''' The two Boolean flags and two Double values are separate ByRef outputs, so a caller reads
    ''' the flag and the value as a pair.
    ''' </summary>
    Private Function GetTCLimits(Name As String, ByRef LimitCompressionExists As Boolean, ByRef LimitCompression As Double, ByRef LimitTensionExists As Boolean, ByRef LimitTension As Double) As Integer Implements cLineElm.GetTCLimits
        Return ObjInner.GetTCLimits(Name, LimitCompressionExists, LimitCompression, LimitTensionExists, LimitTension)
    End Function

    ''' <summary>
    ''' Unlike wLinkObj.GetTransformationMatrix, this one has no IsGlobal argument; only Name and
    ''' the ByRef Value array are passed on.
    ''' </summary>
    Private Function GetTransformationMatrix(Name As String, ByRef Value() As Double) As Integer Implements cLineElm.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value)
    End Function
End Class
