Imports System.Runtime.InteropServices

''' <summary>
''' The Guid fixes the COM interface ID. Every getter takes Name and ShapeName by value, reports the
''' shape's data only through its ByRef arguments and returns an Integer; through a cWrapper
''' adapter, a version-gated call returns -99 without reaching the host program.
''' </summary>
<Guid("C2A37BEE-3383-41DA-89E7-7C908EF61224")>
Public Interface cPropFrameSDShape

    ''' <summary>
    ''' Same argument list as GetAngle and GetTee plus Bfb and Tfb after Tw, so code shared across
    ''' the three must treat these two as extra outputs placed before Rotation.
    ''' </summary>
    <DispId(1)>
    Function GetISection(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Bfb As Double, ByRef Tfb As Double, ByRef Rotation As Double) As Integer

    ''' <summary>
    ''' The argument order matches GetTee exactly; only the method name and DispId, 2 versus 11,
    ''' tell the two shapes apart.
    ''' </summary>
    <DispId(2)>
    Function GetAngle(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double) As Integer

    ''' <summary>
    ''' Unlike the shape getters, the reinforcement getters return no MatProp, PropName or Color;
    ''' bar material comes back in MatRebar.
    ''' </summary>
    <DispId(3)>
    Function GetReinfCircle(ByVal Name As String, ByVal ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef Diameter As Double, ByRef NumBars As Integer, ByRef Rotation As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer

    ''' <summary>
    ''' Corner reinforcement comes back as arrays rather than scalars: NumberItems gives the count,
    ''' and PointNum and RebarSize are read at the same index.
    ''' </summary>
    <DispId(4)>
    Function GetReinfCorner(ByVal Name As String, ByVal ShapeName As String, ByRef NumberItems As Integer, ByRef PointNum() As Integer, ByRef RebarSize() As String) As Integer

    ''' <summary>
    ''' EdgeNum, RebarSize, Spacing and Cover follow the same indexing, one entry per item counted
    ''' in NumberItems.
    ''' </summary>
    <DispId(5)>
    Function GetReinfEdge(ByVal Name As String, ByVal ShapeName As String, ByRef NumberItems As Integer, ByRef EdgeNum() As Integer, ByRef RebarSize() As String, ByRef Spacing() As Double, ByRef Cover() As Double) As Integer

    <DispId(6)>
    Function GetReinfLine(ByVal Name As String, ByVal ShapeName As String, ByRef X1 As Double, ByRef Y1 As Double, ByRef X2 As Double, ByRef Y2 As Double, ByRef Spacing As Double, ByRef RebarSize As String, ByRef EndBars As Boolean, ByRef MatRebar As String) As Integer

    <DispId(7)>
    Function GetReinfRectangular(ByVal Name As String, ByVal ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef W As Double, ByRef Rotation As Double, ByRef MatRebar As String) As Integer

    <DispId(8)>
    Function GetReinfSingle(ByVal Name As String, ByVal ShapeName As String, ByRef XCenter As Double, ByRef YCenter As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer

    ''' <summary>
    ''' Solid shapes return SSOverwrite in the slot where the other shapes return PropName;
    ''' GetSolidCircle also reports its bars inline, from Reinf through MatRebar.
    ''' </summary>
    <DispId(9)>
    Function GetSolidCircle(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef SSOverwrite As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef Diameter As Double, ByRef Reinf As Boolean, ByRef NumberBars As Integer, ByRef Rotation As Double, ByRef Cover As Double, ByRef RebarSize As String, ByRef MatRebar As String) As Integer

    ''' <summary>
    ''' GetSolidRect returns Reinf and MatRebar but no bar count, cover or rebar size.
    ''' </summary>
    <DispId(10)>
    Function GetSolidRect(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef SSOverwrite As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef W As Double, ByRef Rotation As Double, ByRef Reinf As Boolean, ByRef MatRebar As String) As Integer

    <DispId(11)>
    Function GetTee(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double) As Integer

    ''' <summary>
    ''' GetConcreteL reports both mirror flags, MirrorAbout2 and MirrorAbout3, after Rotation.
    ''' </summary>
    <DispId(12)>
    Function GetConcreteL(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean) As Integer

    ''' <summary>
    ''' GetConcreteTee has MirrorAbout3 only, so code handling both concrete shapes must not expect
    ''' MirrorAbout2 here.
    ''' </summary>
    <DispId(13)>
    Function GetConcreteTee(ByVal Name As String, ByVal ShapeName As String, ByRef MatProp As String, ByRef PropName As String, ByRef Color As Integer, ByRef XCenter As Double, ByRef YCenter As Double, ByRef H As Double, ByRef Bf As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Rotation As Double, ByRef MirrorAbout3 As Boolean) As Integer

End Interface
