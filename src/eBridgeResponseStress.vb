' Selects which S11 stress point a bridge response reports, each value 0 to 25 being its DispId
' minus one. Shared member names carry other numbers than in eBridgeResponseDesignRating, e.g.
' S11_Longitudinal_Top_Envelope is 4 here and 3 there, so values do not carry over between the
' two.
Imports System.Runtime.InteropServices

<Guid("3D71592F-DC83-4249-8F00-87A96C9A7719")>
Public Enum eBridgeResponseStress As Integer
    <DispId(1)> S11_Longitudinal_Top_Left = 0
    <DispId(2)> S11_Longitudinal_Top_Center = 1
    <DispId(3)> S11_Longitudinal_Top_Right = 2
    <DispId(4)> S11_Longitudinal_Top_Beam_Center = 3
    <DispId(5)> S11_Longitudinal_Top_Envelope = 4
    ''' <summary>
    ''' ULeft, 5 to 8, and URight, 9 to 12, each have Left, Center, Right and Envelope, without the
    ''' Beam_Center point of the plain top group.
    ''' </summary>
    <DispId(6)> S11_Longitudinal_Top_ULeft_Left = 5
    <DispId(7)> S11_Longitudinal_Top_ULeft_Center = 6
    <DispId(8)> S11_Longitudinal_Top_ULeft_Right = 7
    <DispId(9)> S11_Longitudinal_Top_ULeft_Envelope = 8
    <DispId(10)> S11_Longitudinal_Top_URight_Left = 9
    <DispId(11)> S11_Longitudinal_Top_URight_Center = 10
    <DispId(12)> S11_Longitudinal_Top_URight_Right = 11
    <DispId(13)> S11_Longitudinal_Top_URight_Envelope = 12
    <DispId(14)> S11_Longitudinal_Bot_Left = 13
    <DispId(15)> S11_Longitudinal_Bot_Center = 14
    <DispId(16)> S11_Longitudinal_Bot_Right = 15
    <DispId(17)> S11_Longitudinal_Bot_Beam_Left = 16
    <DispId(18)> S11_Longitudinal_Bot_Beam_Right = 17
    <DispId(19)> S11_Longitudinal_Bot_Envelope = 18
    ''' <summary>
    ''' Top_Bot members 19 to 21 have no envelope entry.
    ''' </summary>
    <DispId(20)> S11_Longitudinal_Top_Bot_Left = 19
    <DispId(21)> S11_Longitudinal_Top_Bot_Center = 20
    <DispId(22)> S11_Longitudinal_Top_Bot_Right = 21
    ''' <summary>
    ''' Lateral bending members 22 to 25 give one entry for each of the three top groups and one for
    ''' the bottom.
    ''' </summary>
    <DispId(23)> S11_Lateral_Bending_Top = 22
    <DispId(24)> S11_Lateral_Bending_Top_ULeft = 23
    <DispId(25)> S11_Lateral_Bending_Top_URight = 24
    <DispId(26)> S11_Lateral_Bending_Bot = 25
End Enum
