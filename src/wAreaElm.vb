''' <summary>
''' Adapter for cAreaElm. Each member passes its arguments to ObjInner and returns the inner
''' result code untouched.
''' </summary>
Friend Class wAreaElm
    Inherits cWrapper(Of cAreaElm)
    Implements cAreaElm

    ''' <summary>
    ''' Hands objInner to the cWrapper base. Every member below reaches the wrapped object only
    ''' through ObjInner, so no member's behaviour depends on which constructor built the instance.
    ''' </summary>
    Public Sub New(objInner As Object)
        MyBase.New(objInner)
    End Sub
    ''' <summary>
    ''' This is the second route into the base, taking a channel name instead of an object. No
    ''' member here reads anything except ObjInner, so the members act the same after either
    ''' constructor.
    ''' </summary>
    Public Sub New(channelName As String)
        MyBase.New(channelName)
    End Sub

    ''' <summary>
    ''' The Integer returned here is the inner count. In every other member of this class, the
    ''' Integer is the inner result code.
    ''' </summary>
    Private Function Count() As Integer Implements cAreaElm.Count
        Return ObjInner.Count()
    End Function

    ''' <summary>
    ''' The members are Private and can be reached only through cAreaElm, so VB fills an omitted
    ''' ItemTypeElm from that interface's declaration, and the value that arrives is forwarded
    ''' unchanged. The five arrays are ByRef, so whatever arrays the inner call assigns land
    ''' directly in the caller's variables.
    ''' </summary>
    Private Function GetLoadTemperature(Name As String, ByRef NumberItems As Integer, ByRef AreaName As String(), ByRef LoadPat As String(), ByRef MyType As Integer(), ByRef Value As Double(), ByRef PatternName As String(), Optional ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer Implements cAreaElm.GetLoadTemperature
        Return ObjInner.GetLoadTemperature(Name, NumberItems, AreaName, LoadPat, MyType, Value, PatternName, ItemTypeElm)
    End Function

    ''' <summary>
    ''' This has the same shape as GetLoadTemperature, with CSys and Dir in place of PatternName.
    ''' Keep the argument order identical to the signature: several parameters share a type, so a
    ''' swapped pair would still compile.
    ''' </summary>
    Private Function GetLoadUniform(Name As String, ByRef NumberItems As Integer, ByRef AreaName As String(), ByRef LoadPat As String(), ByRef CSys As String(), ByRef Dir As Integer(), ByRef Value As Double(), Optional ItemTypeElm As eItemTypeElm = eItemTypeElm.Element) As Integer Implements cAreaElm.GetLoadUniform
        Return ObjInner.GetLoadUniform(Name, NumberItems, AreaName, LoadPat, CSys, Dir, Value, ItemTypeElm)
    End Function

    Private Function GetLocalAxes(Name As String, ByRef Ang As Double) As Integer Implements cAreaElm.GetLocalAxes
        Return ObjInner.GetLocalAxes(Name, Ang)
    End Function

    Private Function GetMaterialOverwrite(Name As String, ByRef PropName As String) As Integer Implements cAreaElm.GetMaterialOverwrite
        Return ObjInner.GetMaterialOverwrite(Name, PropName)
    End Function

    Private Function GetModifiers(Name As String, ByRef Value As Double()) As Integer Implements cAreaElm.GetModifiers
        Return ObjInner.GetModifiers(Name, Value)
    End Function

    ''' <summary>
    ''' This takes no element name. NumberNames and MyName are both ByRef, so the caller's variables
    ''' receive whatever the inner call assigns to them.
    ''' </summary>
    Private Function GetNameList(ByRef NumberNames As Integer, ByRef MyName As String()) As Integer Implements cAreaElm.GetNameList
        Return ObjInner.GetNameList(NumberNames, MyName)
    End Function

    Private Function GetObj(Name As String, ByRef Obj As String) As Integer Implements cAreaElm.GetObj
        Return ObjInner.GetObj(Name, Obj)
    End Function

    ''' <summary>
    ''' OffsetType, OffsetPattern, OffsetPatternSF and Offset line up one for one with the four
    ''' outputs of GetThickness below, and both are forwarded strictly by position.
    ''' </summary>
    Private Function GetOffsets(Name As String, ByRef OffsetType As Integer, ByRef OffsetPattern As String, ByRef OffsetPatternSF As Double, ByRef Offset As Double()) As Integer Implements cAreaElm.GetOffsets
        Return ObjInner.GetOffsets(Name, OffsetType, OffsetPattern, OffsetPatternSF, Offset)
    End Function

    Private Function GetPoints(Name As String, ByRef NumberPoints As Integer, ByRef Point As String()) As Integer Implements cAreaElm.GetPoints
        Return ObjInner.GetPoints(Name, NumberPoints, Point)
    End Function

    Private Function GetProperty(Name As String, ByRef PropName As String) As Integer Implements cAreaElm.GetProperty
        Return ObjInner.GetProperty(Name, PropName)
    End Function

    Private Function GetThickness(Name As String, ByRef ThicknessType As Integer, ByRef ThicknessPattern As String, ByRef ThicknessPatternSF As Double, ByRef Thickness As Double()) As Integer Implements cAreaElm.GetThickness
        Return ObjInner.GetThickness(Name, ThicknessType, ThicknessPattern, ThicknessPatternSF, Thickness)
    End Function

    Private Function GetTransformationMatrix(Name As String, ByRef Value As Double()) As Integer Implements cAreaElm.GetTransformationMatrix
        Return ObjInner.GetTransformationMatrix(Name, Value)
    End Function
End Class
