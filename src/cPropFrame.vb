Imports System.Runtime.InteropServices

''' <summary>
''' Frame properties are addressed by Name. Most section shapes come as a GetX and SetX pair: the
''' getter returns FileName plus, as ByRef outputs, the values the setter takes. Most shape setters
''' end with optional Color -1, Notes "" and GUID "".
''' </summary>
<Guid("33F0AEAF-211D-477F-B4DC-F2C1BF5C0231")>
Public Interface cPropFrame

    ''' <summary>
    ''' SDShape exposes a separate cPropFrameSDShape object, while GetSDSection and SetSDSection are
    ''' declared directly here.
    ''' </summary>
    <DispId(1)>
    ReadOnly Property SDShape As cPropFrameSDShape

    <DispId(2)>
    Function ChangeName(ByVal Name As String, ByVal NewName As String) As Integer

    ''' <summary>
    ''' PropType defaults to eFramePropType.Generic, as it does in GetNameList and
    ''' GetPropFileNameList.
    ''' </summary>
    <DispId(3)>
    Function Count(Optional ByVal PropType As eFramePropType = eFramePropType.Generic) As Integer

    <DispId(4)>
    Function Delete(ByVal Name As String) As Integer

    ''' <summary>
    ''' Nine ByRef outputs; SetAngle takes the same values except FileName, in the same order from
    ''' MatProp to GUID.
    ''' </summary>
    <DispId(5)>
    Function GetAngle(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' SectName comes back with its length in NumberItems; SetAutoSelectSteel takes NumberItems by
    ''' value instead.
    ''' </summary>
    <DispId(6)>
    Function GetAutoSelectSteel(ByVal Name As String, ByRef NumberItems As Integer, ByRef SectName() As String, ByRef AutoStartSection As String, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Same outputs, in the same order, as GetAngle; SetChannel mirrors SetAngle too.
    ''' </summary>
    <DispId(7)>
    Function GetChannel(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Only T3 describes the shape here; SetCircle likewise takes T3 alone.
    ''' </summary>
    <DispId(8)>
    Function GetCircle(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' No FileName output; instead SectName, three Fy values, then Tc, Bc, MatPropTop, Tcb, Bcb and
    ''' MatPropBot.
    ''' </summary>
    <DispId(9)>
    Function GetCoverPlatedI(ByVal Name As String, ByRef SectName As String, ByRef FyTopFlange As Double, ByRef FyWeb As Double, ByRef FyBotFlange As Double, ByRef Tc As Double, ByRef Bc As Double, ByRef MatPropTop As String, ByRef Tcb As Double, ByRef Bcb As Double, ByRef MatPropBot As String, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' GetAngle's outputs with Dis added before Color.
    ''' </summary>
    <DispId(10)>
    Function GetDblAngle(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Dis As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' GetDblChannel matches GetDblAngle output for output, Dis included.
    ''' </summary>
    <DispId(11)>
    Function GetDblChannel(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Dis As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Returns T3 and T2 plus the twelve values GetSectProps also reports, Area through R33, in the
    ''' same order.
    ''' </summary>
    <DispId(12)>
    Function GetGeneral(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef Torsion As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef S22 As Double, ByRef S33 As Double, ByRef Z22 As Double, ByRef Z33 As Double, ByRef R22 As Double, ByRef R33 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Adds T2b and Tfb after Tw.
    ''' </summary>
    <DispId(13)>
    Function GetISection(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef T2b As Double, ByRef Tfb As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Returns MatProp alone, without the shape values the shape getters return.
    ''' </summary>
    <DispId(14)>
    Function GetMaterial(ByVal Name As String, ByRef MatProp As String) As Integer

    ''' <summary>
    ''' Value is ByRef here and in SetModifiers; an array literal passed to either goes through a
    ''' temporary.
    ''' </summary>
    <DispId(15)>
    Function GetModifiers(ByVal Name As String, ByRef Value() As Double) As Integer

    ''' <summary>
    ''' Four outputs: NameInFile, FileName, MatProp and PropType.
    ''' </summary>
    <DispId(16)>
    Function GetNameInPropFile(ByVal Name As String, ByRef NameInFile As String, ByRef FileName As String, ByRef MatProp As String, ByRef PropType As eFramePropType) As Integer

    ''' <summary>
    ''' PropType defaults to Generic, so a call that omits it still passes that value.
    ''' </summary>
    <DispId(17)>
    Function GetNameList(ByRef NumberNames As Integer, ByRef MyName() As String, Optional ByVal PropType As eFramePropType = eFramePropType.Generic) As Integer

    ''' <summary>
    ''' NumberItems plus six ByRef arrays; EI33 and EI22 are Integer arrays here and in
    ''' SetNonPrismatic, unlike MyLength.
    ''' </summary>
    <DispId(18)>
    Function GetNonPrismatic(ByVal Name As String, ByRef NumberItems As Integer, ByRef StartSec() As String, ByRef EndSec() As String, ByRef MyLength() As Double, ByRef MyType() As Integer, ByRef EI33() As Integer, ByRef EI22() As Integer, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' TW is spelled in capitals here, unlike Tw elsewhere; VB ignores the case, but case-sensitive
    ''' callers using named arguments do not.
    ''' </summary>
    <DispId(19)>
    Function GetPipe(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef TW As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' FileName is an input here, not an output; MyPropType comes back alongside MyName, and
    ''' PropType defaults to Generic.
    ''' </summary>
    <DispId(20)>
    Function GetPropFileNameList(ByVal FileName As String, ByRef NumberNames As Integer, ByRef MyName() As String, ByRef MyPropType() As eFramePropType, Optional ByVal PropType As eFramePropType = eFramePropType.Generic) As Integer

    ''' <summary>
    ''' Eight outputs; SetRebarBeam takes the same eight in the same order, with no optional
    ''' parameters.
    ''' </summary>
    <DispId(21)>
    Function GetRebarBeam(ByVal Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef CoverTop As Double, ByRef CoverBot As Double, ByRef TopLeftArea As Double, ByRef TopRightArea As Double, ByRef BotLeftArea As Double, ByRef BotRightArea As Double) As Integer

    ''' <summary>
    ''' Fourteen outputs ending with ToBeDesigned; GetRebarColumn_1 returns these same fourteen,
    ''' then three more.
    ''' </summary>
    <DispId(22)>
    Function GetRebarColumn(ByVal Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef Pattern As Integer, ByRef ConfineType As Integer, ByRef Cover As Double, ByRef NumberCBars As Integer, ByRef NumberR3Bars As Integer, ByRef NumberR2Bars As Integer, ByRef RebarSize As String, ByRef TieSize As String, ByRef TieSpacingLongit As Double, ByRef Number2DirTieBars As Integer, ByRef Number3DirTieBars As Integer, ByRef ToBeDesigned As Boolean) As Integer

    ''' <summary>
    ''' Mirrors SetRectangle, whose example call passes MatProp C30, T3 0.4 and T2 0.4 for C400.
    ''' </summary>
    <DispId(23)>
    Function GetRectangle(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Twelve section values without the name, material or notes; GetGeneral adds FileName,
    ''' MatProp, T3, T2 and the rest around them.
    ''' </summary>
    <DispId(24)>
    Function GetSectProps(ByVal Name As String, ByRef Area As Double, ByRef As2 As Double, ByRef As3 As Double, ByRef Torsion As Double, ByRef I22 As Double, ByRef I33 As Double, ByRef S22 As Double, ByRef S33 As Double, ByRef Z22 As Double, ByRef Z33 As Double, ByRef R22 As Double, ByRef R33 As Double) As Integer

    ''' <summary>
    ''' Same outputs and order as GetAngle; SetTee matches SetAngle likewise.
    ''' </summary>
    <DispId(25)>
    Function GetTee(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' GetTube and SetTube follow the same pattern as the angle pair.
    ''' </summary>
    <DispId(26)>
    Function GetTube(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Reports the PropType that Count, GetNameList and GetPropFileNameList take as their optional
    ''' PropType.
    ''' </summary>
    <DispId(27)>
    Function GetTypeOAPI(ByVal Name As String, ByRef PropType As eFramePropType) As Integer

    ''' <summary>
    ''' MyType is a plain Integer rather than an enumeration.
    ''' </summary>
    <DispId(28)>
    Function GetTypeRebar(ByVal Name As String, ByRef MyType As Integer) As Integer

    ''' <summary>
    ''' Name, MatProp, FileName and PropName are required inputs; Color, Notes and GUID take the
    ''' usual defaults.
    ''' </summary>
    <DispId(29)>
    Function ImportProp(ByVal Name As String, ByVal MatProp As String, ByVal FileName As String, ByVal PropName As String, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetAngle's inputs match GetAngle's outputs after FileName, so a value read back can be
    ''' passed in the same position.
    ''' </summary>
    <DispId(30)>
    Function SetAngle(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' AutoStartSection defaults to "Median", and there is no Color parameter, unlike the shape
    ''' setters.
    ''' </summary>
    <DispId(31)>
    Function SetAutoSelectSteel(ByVal Name As String, ByVal NumberItems As Integer, ByRef SectName() As String, Optional ByVal AutoStartSection As String = "Median", Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetChannel has the same parameter list as SetAngle.
    ''' </summary>
    <DispId(32)>
    Function SetChannel(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetCircle takes only T3 for the shape, like SetRod.
    ''' </summary>
    <DispId(33)>
    Function SetCircle(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Ten required inputs follow Name, then the usual optional Color, Notes and GUID; there is no
    ''' single MatProp, only MatPropTop and MatPropBot.
    ''' </summary>
    <DispId(34)>
    Function SetCoverPlatedI(ByVal Name As String, ByVal SectName As String, ByVal FyTopFlange As Double, ByVal FyWeb As Double, ByVal FyBotFlange As Double, ByVal Tc As Double, ByVal Bc As Double, ByVal MatPropTop As String, ByVal Tcb As Double, ByVal Bcb As Double, ByVal MatPropBot As String, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Dis sits between Tw and Color here and in SetDblChannel, matching the getters.
    ''' </summary>
    <DispId(35)>
    Function SetDblAngle(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, ByVal Dis As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Same parameter list as SetDblAngle.
    ''' </summary>
    <DispId(36)>
    Function SetDblChannel(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, ByVal Dis As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Fourteen required Doubles follow MatProp, T3 through R33; positional callers must keep that
    ''' exact order.
    ''' </summary>
    <DispId(37)>
    Function SetGeneral(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Area As Double, ByVal As2 As Double, ByVal As3 As Double, ByVal Torsion As Double, ByVal I22 As Double, ByVal I33 As Double, ByVal S22 As Double, ByVal S33 As Double, ByVal Z22 As Double, ByVal Z33 As Double, ByVal R22 As Double, ByVal R33 As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' T2b and Tfb follow Tw; all six dimensions are required.
    ''' </summary>
    <DispId(38)>
    Function SetISection(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, ByVal T2b As Double, ByVal Tfb As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' GetMaterial reads back the MatProp set here.
    ''' </summary>
    <DispId(39)>
    Function SetMaterial(ByVal Name As String, ByVal MatProp As String) As Integer

    <DispId(40)>
    Function SetModifiers(ByVal Name As String, ByRef Value() As Double) As Integer

    ''' <summary>
    ''' NumberItems is passed by value here; StartSec through EI22 are ByRef arrays, as in
    ''' GetNonPrismatic.
    ''' </summary>
    <DispId(41)>
    Function SetNonPrismatic(ByVal Name As String, ByVal NumberItems As Integer, ByRef StartSec() As String, ByRef EndSec() As String, ByRef MyLength() As Double, ByRef MyType() As Integer, ByRef EI33() As Integer, ByRef EI22() As Integer, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Only T3 and TW describe the pipe; GetPipe returns the same two.
    ''' </summary>
    <DispId(42)>
    Function SetPipe(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal TW As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    <DispId(43)>
    Function SetRebarBeam(ByVal Name As String, ByVal MatPropLong As String, ByVal MatPropConfine As String, ByVal CoverTop As Double, ByVal CoverBot As Double, ByVal TopLeftArea As Double, ByVal TopRightArea As Double, ByVal BotLeftArea As Double, ByVal BotRightArea As Double) As Integer

    ''' <summary>
    ''' All fourteen rebar values are required; none is optional.
    ''' </summary>
    <DispId(44)>
    Function SetRebarColumn(ByVal Name As String, ByVal MatPropLong As String, ByVal MatPropConfine As String, ByVal Pattern As Integer, ByVal ConfineType As Integer, ByVal Cover As Double, ByVal NumberCBars As Integer, ByVal NumberR3Bars As Integer, ByVal NumberR2Bars As Integer, ByVal RebarSize As String, ByVal TieSize As String, ByVal TieSpacingLongit As Double, ByVal Number2DirTieBars As Integer, ByVal Number3DirTieBars As Integer, ByVal ToBeDesigned As Boolean) As Integer

    ''' <summary>
    ''' The example's SetRectangle("C400", "C30", 0.4, 0.4) sets T3 0.4 and T2 0.4 and leaves Color
    ''' -1, Notes "" and GUID "" at their defaults.
    ''' </summary>
    <DispId(45)>
    Function SetRectangle(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetTee takes the same parameters as SetAngle and SetChannel.
    ''' </summary>
    <DispId(46)>
    Function SetTee(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetTube has the same list as well.
    ''' </summary>
    <DispId(47)>
    Function SetTube(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' No FileName output; ShapeName and MyType come back with NumberItems, and DesignType is an
    ''' Integer.
    ''' </summary>
    <DispId(48)>
    Function GetSDSection(ByVal Name As String, ByRef MatProp As String, ByRef NumberItems As Integer, ByRef ShapeName() As String, ByRef MyType() As Integer, ByRef DesignType As Integer, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' DesignType is optional here and defaults to 0; no shapes are passed.
    ''' </summary>
    <DispId(49)>
    Function SetSDSection(ByVal Name As String, ByVal MatProp As String, Optional ByVal DesignType As Integer = 0, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Trapezoidal sections carry T2b but no Tf or Tw.
    ''' </summary>
    <DispId(50)>
    Function GetTrapezoidal(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef T2b As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' T2b follows T2 and comes before the optional Color.
    ''' </summary>
    <DispId(51)>
    Function SetTrapezoidal(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal T2b As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Two web values, TwC and TwT, and two mirror flags, MirrorAbout2 and MirrorAbout3.
    ''' </summary>
    <DispId(52)>
    Function GetConcreteL(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef TwC As Double, ByRef TwT As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Like GetConcreteL, but with TwF in place of TwC and only MirrorAbout3.
    ''' </summary>
    <DispId(53)>
    Function GetConcreteTee(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef TwF As Double, ByRef TwT As Double, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Same output shape as GetRectangle.
    ''' </summary>
    <DispId(54)>
    Function GetPlate(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Same shape as GetCircle: FileName, MatProp and T3, then Color, Notes and GUID.
    ''' </summary>
    <DispId(55)>
    Function GetRod(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' Adds r after Tw plus both mirror flags; GetSteelTee keeps r but only MirrorAbout3.
    ''' </summary>
    <DispId(56)>
    Function GetSteelAngle(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef r As Double, ByRef MirrorAbout2 As Boolean, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    <DispId(57)>
    Function GetSteelTee(ByVal Name As String, ByRef FileName As String, ByRef MatProp As String, ByRef T3 As Double, ByRef T2 As Double, ByRef Tf As Double, ByRef Tw As Double, ByRef r As Double, ByRef MirrorAbout3 As Boolean, ByRef Color As Integer, ByRef Notes As String, ByRef GUID As String) As Integer

    ''' <summary>
    ''' The mirror flags are required Booleans here, placed before the optional Color, Notes and
    ''' GUID.
    ''' </summary>
    <DispId(58)>
    Function SetConcreteL(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal TwC As Double, ByVal TwT As Double, ByVal MirrorAbout2 As Boolean, ByVal MirrorAbout3 As Boolean, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' TwF and TwT are both required, with MirrorAbout3 as the only flag.
    ''' </summary>
    <DispId(59)>
    Function SetConcreteTee(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal TwF As Double, ByVal TwT As Double, ByVal MirrorAbout3 As Boolean, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' SetPlate matches SetRectangle's parameters one for one.
    ''' </summary>
    <DispId(60)>
    Function SetPlate(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Matches SetCircle's parameters.
    ''' </summary>
    <DispId(61)>
    Function SetRod(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' r and both mirror flags are required, matching GetSteelAngle's order.
    ''' </summary>
    <DispId(62)>
    Function SetSteelAngle(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, ByVal r As Double, ByVal MirrorAbout2 As Boolean, ByVal MirrorAbout3 As Boolean, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' Like SetSteelAngle without MirrorAbout2.
    ''' </summary>
    <DispId(63)>
    Function SetSteelTee(ByVal Name As String, ByVal MatProp As String, ByVal T3 As Double, ByVal T2 As Double, ByVal Tf As Double, ByVal Tw As Double, ByVal r As Double, ByVal MirrorAbout3 As Boolean, Optional ByVal Color As Integer = -1, Optional ByVal Notes As String = "", Optional ByVal GUID As String = "") As Integer

    ''' <summary>
    ''' NumberNames comes back with eight arrays; the lowercase t3 to tfb names differ only in case
    ''' from the scalar getters.
    ''' </summary>
    <DispId(64)>
    Function GetAllFrameProperties(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropType() As eFramePropType, ByRef t3() As Double, ByRef t2() As Double, ByRef tf() As Double, ByRef tw() As Double, ByRef t2b() As Double, ByRef tfb() As Double) As Integer

    ''' <summary>
    ''' Same outputs as GetAllFrameProperties in the same order, with one more array, Area, at the
    ''' end.
    ''' </summary>
    <DispId(65)>
    Function GetAllFrameProperties_2(ByRef NumberNames As Integer, ByRef MyName() As String, ByRef PropType() As eFramePropType, ByRef t3() As Double, ByRef t2() As Double, ByRef tf() As Double, ByRef tw() As Double, ByRef t2b() As Double, ByRef tfb() As Double, ByRef Area() As Double) As Integer

    ''' <summary>
    ''' Returns GetRebarColumn's fourteen outputs in the same order, then LongitCornerRebarSize,
    ''' LongitRebarArea and LongitCornerRebarArea.
    ''' </summary>
    <DispId(66)>
    Function GetRebarColumn_1(ByVal Name As String, ByRef MatPropLong As String, ByRef MatPropConfine As String, ByRef Pattern As Integer, ByRef ConfineType As Integer, ByRef Cover As Double, ByRef NumberCBars As Integer, ByRef NumberR3Bars As Integer, ByRef NumberR2Bars As Integer, ByRef RebarSize As String, ByRef TieSize As String, ByRef TieSpacingLongit As Double, ByRef Number2DirTieBars As Integer, ByRef Number3DirTieBars As Integer, ByRef ToBeDesigned As Boolean, ByRef LongitCornerRebarSize As String, ByRef LongitRebarArea As Double, ByRef LongitCornerRebarArea As Double) As Integer

End Interface
