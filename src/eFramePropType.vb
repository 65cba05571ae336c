Imports System.Runtime.InteropServices

''' <summary>
''' The Guid fixes this enum's COM identity. Outside programs bind to it, so it must stay the same
''' once published.
''' </summary>
<Guid("C2D90F38-1CEB-433C-95BD-641442E78A98")>
Public Enum eFramePropType As Integer
    ''' <summary>
    ''' Values run from 1 to 47 and each matches its DispId. Callers store these integers, so a new
    ''' shape goes at the end with the next number. No member is 0, so a variable that is never set
    ''' holds no named shape.
    ''' </summary>
    <DispId(1)> [I] = 1
    <DispId(2)> Channel = 2
    <DispId(3)> T = 3
    <DispId(4)> Angle = 4
    <DispId(5)> DblAngle = 5
    <DispId(6)> Box = 6
    <DispId(7)> Pipe = 7
    <DispId(8)> Rectangular = 8
    <DispId(9)> Circle = 9
    <DispId(10)> General = 10
    <DispId(11)> DbChannel = 11
    <DispId(12)> Auto = 12
    <DispId(13)> SD = 13
    <DispId(14)> Variable = 14
    <DispId(15)> Joist = 15
    <DispId(16)> Bridge = 16
    <DispId(17)> Cold_C = 17
    <DispId(18)> Cold_2C = 18
    <DispId(19)> Cold_Z = 19
    <DispId(20)> Cold_L = 20
    <DispId(21)> Cold_2L = 21
    <DispId(22)> Cold_Hat = 22
    <DispId(23)> BuiltupICoverplate = 23
    <DispId(24)> PCCGirderI = 24
    <DispId(25)> PCCGirderU = 25
    <DispId(26)> BuiltupIHybrid = 26
    <DispId(27)> BuiltupUHybrid = 27
    <DispId(28)> Concrete_L = 28
    <DispId(29)> FilledTube = 29
    <DispId(30)> FilledPipe = 30
    <DispId(31)> EncasedRectangle = 31
    <DispId(32)> EncasedCircle = 32
    <DispId(33)> BucklingRestrainedBrace = 33
    <DispId(34)> CoreBrace_BRB = 34
    <DispId(35)> ConcreteTee = 35
    <DispId(36)> ConcreteBox = 36
    <DispId(37)> ConcretePipe = 37
    <DispId(38)> ConcreteCross = 38
    <DispId(39)> SteelPlate = 39
    <DispId(40)> SteelRod = 40
    <DispId(41)> PCCGirderSuperT = 41
    <DispId(42)> Cold_Box = 42
    <DispId(43)> Cold_I = 43
    <DispId(44)> Cold_Pipe = 44
    <DispId(45)> Cold_T = 45
    <DispId(46)> Trapezoidal = 46
    <DispId(47)> Generic = 47
End Enum
