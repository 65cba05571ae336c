Imports System.Runtime.InteropServices

''' <summary>
''' Load patterns are addressed by Name; each setter here has a matching getter that returns the
''' same value as a ByRef output.
''' </summary>
<Guid("3EAD806A-6B78-4377-B03D-236CD6AC3D86")>
Public Interface cLoadPatterns

    ''' <summary>
    ''' With defaults, Add(name, type) passes SelfWTMultiplier 0 and AddAnalysisCase True, the same
    ''' values the example spells out.
    ''' </summary>
    <DispId(1)>
    Function Add(ByVal Name As String, ByVal MyType As eLoadPatternType, Optional ByVal SelfWTMultiplier As Double = 0, Optional ByVal AddAnalysisCase As Boolean = True) As Integer

    <DispId(2)>
    ReadOnly Property AutoSeismic As cAutoSeismic

    ''' <summary>
    ''' Hands back a cAutoWind, an interface with no declared members.
    ''' </summary>
    <DispId(3)>
    ReadOnly Property AutoWind As cAutoWind

    <DispId(4)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    <DispId(5)>
    Function Count() As Integer

    <DispId(6)>
    Function Delete(ByVal Name As String) As Integer

    <DispId(7)>
    Function GetAutoSeismicCode(ByVal Name As String, ByRef CodeName As String) As Integer

    ''' <summary>
    ''' CodeName is ByRef, so the host writes the code name back into the caller's variable.
    ''' </summary>
    <DispId(8)>
    Function GetAutoWindCode(ByVal Name As String, ByRef CodeName As String) As Integer

    ''' <summary>
    ''' The example reads LIVE back through MyType after adding it as eLoadPatternType.Live.
    ''' </summary>
    <DispId(9)>
    Function GetLoadType(ByVal Name As String, ByRef MyType As eLoadPatternType) As Integer

    <DispId(10)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String) As Integer

    <DispId(11)>
    Function GetSelfWTMultiplier(ByVal Name As String, ByRef SelfWTMultiplier As Double) As Integer

    <DispId(12)>
    Function SetLoadType(ByVal Name As String, ByVal MyType As eLoadPatternType) As Integer

    <DispId(13)>
    Function SetSelfWTMultiplier(ByVal Name As String, ByVal SelfWTMultiplier As Double) As Integer

End Interface
