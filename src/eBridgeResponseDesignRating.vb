' Picks which design or rating result a bridge response query reports, exposed to COM under a
' fixed Guid so callers see a stable type. The first 33 members select longitudinal S11 stress
' read at top or bottom points of the whole section, slab, beam or girder. The rest select shear,
' crack, principal stress, tendon, flexure, strength, fatigue and rating outputs, grouped by name
' prefix. Each S11 location group lists its individual points first and closes with an Envelope
' member. Because values and DispIds differ by one, code that maps between them cannot reuse a
' DispId as the value.
Imports System.Runtime.InteropServices

<Guid("95EF4882-9C10-4DD5-86D4-863B8917F841")>
Public Enum eBridgeResponseDesignRating As Integer
    ''' <summary>
    ''' Each value is its DispId minus one, so DispId 1 is 0 and DispId 30 is 29.
    ''' </summary>
    <DispId(1)> S11_Longitudinal_Top_Left = 0
    <DispId(2)> S11_Longitudinal_Top_Center = 1
    <DispId(3)> S11_Longitudinal_Top_Right = 2
    <DispId(4)> S11_Longitudinal_Top_Envelope = 3
    ''' <summary>
    ''' Slab top adds a Beam_Center point between Center and Right, so this group has five members,
    ''' 4 to 8, where the plain top group has four.
    ''' </summary>
    <DispId(5)> S11_Longitudinal_Slab_Top_Left = 4
    <DispId(6)> S11_Longitudinal_Slab_Top_Center = 5
    <DispId(7)> S11_Longitudinal_Slab_Top_Beam_Center = 6
    <DispId(8)> S11_Longitudinal_Slab_Top_Right = 7
    <DispId(9)> S11_Longitudinal_Slab_Top_Envelope = 8
    <DispId(10)> S11_Longitudinal_Beam_Top_Left = 9
    <DispId(11)> S11_Longitudinal_Beam_Top_Center = 10
    <DispId(12)> S11_Longitudinal_Beam_Top_Right = 11
    <DispId(13)> S11_Longitudinal_Beam_Top_Envelope = 12
    ''' <summary>
    ''' The plain bottom group adds Left_Corner and Right_Corner beside Left and Right, giving six
    ''' members, 13 to 18.
    ''' </summary>
    <DispId(14)> S11_Longitudinal_Bot_Left = 13
    <DispId(15)> S11_Longitudinal_Bot_Left_Corner = 14
    <DispId(16)> S11_Longitudinal_Bot_Center = 15
    <DispId(17)> S11_Longitudinal_Bot_Right = 16
    <DispId(18)> S11_Longitudinal_Bot_Right_Corner = 17
    <DispId(19)> S11_Longitudinal_Bot_Envelope = 18
    ''' <summary>
    ''' Girder bottom has only left and right points plus an envelope, values 19 to 21, with no
    ''' center member.
    ''' </summary>
    <DispId(20)> S11_Longitudinal_Girder_Bot_Left = 19
    <DispId(21)> S11_Longitudinal_Girder_Bot_Right = 20
    <DispId(22)> S11_Longitudinal_Girder_Bot_Envelope = 21
    ''' <summary>
    ''' Slab bottom has seven members, 22 to 28, with three beam points placed between its outer
    ''' left point and its center.
    ''' </summary>
    <DispId(23)> S11_Longitudinal_Slab_Bot_Left = 22
    <DispId(24)> S11_Longitudinal_Slab_Bot_Beam_Left = 23
    <DispId(25)> S11_Longitudinal_Slab_Bot_Beam_Center = 24
    <DispId(26)> S11_Longitudinal_Slab_Bot_Beam_Right = 25
    <DispId(27)> S11_Longitudinal_Slab_Bot_Center = 26
    <DispId(28)> S11_Longitudinal_Slab_Bot_Right = 27
    <DispId(29)> S11_Longitudinal_Slab_Bot_Envelope = 28
    ''' <summary>
    ''' Beam bottom, 29 to 32, closes the block of 33 S11 members.
    ''' </summary>
    <DispId(30)> S11_Longitudinal_Beam_Bot_Left = 29
    <DispId(31)> S11_Longitudinal_Beam_Bot_Center = 30
    <DispId(32)> S11_Longitudinal_Beam_Bot_Right = 31
    <DispId(33)> S11_Longitudinal_Beam_Bot_Envelope = 32
    ''' <summary>
    ''' From here to the end, each value is still its DispId minus one: DispId 34 is 33 and DispId
    ''' 94 is 93.
    ''' </summary>
    <DispId(34)> Design_Shear_Demand_Concrete_Shear_Capacity_Ratio = 33
    <DispId(35)> Design_Shear_Controlling_Shear_DC_Ratio = 34
    <DispId(36)> Design_Shear_Controlling_Torsion_DC_Ratio = 35
    <DispId(37)> Design_Shear_Required_Extra_Shear_Rebar_Area_PerL = 36
    <DispId(38)> Design_Shear_Required_Extra_Longit_Rebar_Area = 37
    <DispId(39)> Design_Shear_Required_Extra_Longit_Rebar_Area_For_Torsion = 38
    <DispId(40)> Design_Shear_Required_Extra_Longit_Rebar_Area_Bot_Slab = 39
    <DispId(41)> Design_Shear_Required_Extra_Longit_Rebar_Area_Top_Slab = 40
    <DispId(42)> Design_Shear_Required_Extra_Longit_Rebar_Area_Slab = 41
    <DispId(43)> Design_Shear_Required_Extra_Longit_Rebar_Area_Beam = 42
    <DispId(44)> Design_Shear_Controlling_DC_Ratio = 43
    <DispId(45)> Design_Shear_Rebar_Area_PerL = 44
    <DispId(46)> Design_Shear_Longit_Rebar_Area = 45
    <DispId(47)> Design_Shear_Longit_Rebar_Area_Bot_Slab = 46
    <DispId(48)> Design_Shear_Longit_Rebar_Area_Top_Slab = 47
    <DispId(49)> Design_Shear_Longit_Rebar_Area_Bot_Flange = 48
    <DispId(50)> Design_Shear_Longit_Rebar_Area_Slab = 49
    <DispId(51)> Design_Shear_Longit_Rebar_Area_Beam = 50
    <DispId(52)> Design_Shear_Longit_Torsional_Rebar_Area_PerL = 51
    <DispId(53)> Design_Shear_Torsion_Rebar_Area_PerL = 52
    <DispId(54)> Design_Shear_Torsion_Plus_Shear_Rebar_Area_PerL = 53
    ''' <summary>
    ''' Crack width members, 54 to 56, give the top width, the bottom width, or both widths in one
    ''' member.
    ''' </summary>
    <DispId(55)> Design_Crack_Top_Crack_Width = 54
    <DispId(56)> Design_Crack_Bot_Crack_Width = 55
    <DispId(57)> Design_Crack_Top_Bot_Crack_Widths = 56
    ''' <summary>
    ''' Principal stress lists its envelope first, at 57, before its five point members, unlike the
    ''' S11 groups where the envelope comes last.
    ''' </summary>
    <DispId(58)> Design_Principal_Stress_Envelope = 57
    <DispId(59)> Design_Principal_Stress_Web_Top = 58
    <DispId(60)> Design_Principal_Stress_Web_Bot = 59
    <DispId(61)> Design_Principal_Stress_Beam_Web_Top = 60
    <DispId(62)> Design_Principal_Stress_Beam_Web_Bot = 61
    <DispId(63)> Design_Principal_Stress_Neutral_Axis = 62
    <DispId(64)> Design_Tendon_Stress_Controlling_DC_Ratio = 63
    <DispId(65)> Design_Flexure_Moment_About_Horizontal_Axis_M3 = 64
    ''' <summary>
    ''' Strength members 65 to 71 come in positive and negative pairs for moment, net section
    ''' fracture and flexure-shear interaction, with a single shear ratio at 67; 72 is a total
    ''' nominal shear force.
    ''' </summary>
    <DispId(66)> Design_Strength_DC_Ratio_Positive_Moment = 65
    <DispId(67)> Design_Strength_DC_Ratio_Negative_Moment = 66
    <DispId(68)> Design_Strength_DC_Ratio_Shear = 67
    <DispId(69)> Design_Strength_DC_Ratio_Net_Section_Fracture_Pos = 68
    <DispId(70)> Design_Strength_DC_Ratio_Net_Section_Fracture_Neg = 69
    <DispId(71)> Design_Strength_DC_Ratio_FlexureShearInteract_Pos = 70
    <DispId(72)> Design_Strength_DC_Ratio_FlexureShearInteract_Neg = 71
    <DispId(73)> Design_Strength_Total_Nominal_Shear_Force_6_10_10_4_2 = 72
    ''' <summary>
    ''' Fatigue members 73 to 76 cover flange stress ranges and the web shear ratio.
    ''' </summary>
    <DispId(74)> Design_Fatigue_Top_Flange_Tensile_Stress_Range_Without_FLB = 73
    <DispId(75)> Design_Fatigue_Bot_Flange_Tensile_Stress_Range_Without_FLB = 74
    <DispId(76)> Design_Fatigue_Bot_Flange_Lateral_Bending_Stress_Range = 75
    <DispId(77)> Design_Fatigue_DC_Ratio_Web_Shear = 76
    ''' <summary>
    ''' Shear rating occupies 77 to 80 and flexure rating 81 to 84; each group opens with a bare
    ''' member, then two resistance members and a live load capacity factor.
    ''' </summary>
    <DispId(78)> Rating_Shear = 77
    <DispId(79)> Rating_Shear_Factored_Shear_Resistance = 78
    <DispId(80)> Rating_Shear_Factored_Shear_Resistance_UVr = 79
    <DispId(81)> Rating_Shear_Live_load_Capacity_Factor_F = 80
    <DispId(82)> Rating_Flexure = 81
    <DispId(83)> Rating_Flexure_Factored_Moment_Resistance = 82
    <DispId(84)> Rating_Flexure_Factored_Moment_Resistance_UMr = 83
    <DispId(85)> Rating_Flexure_Live_load_Capacity_Factor_F = 84
    ''' <summary>
    ''' Strength rating members 85 to 88 give shear and flexure ratings, then capacity factors for
    ''' M3 moment and V2 shear.
    ''' </summary>
    <DispId(86)> Rating_Strength_Shear_Rating = 85
    <DispId(87)> Rating_Strength_Flexure_Rating = 86
    <DispId(88)> Rating_Strength_Live_load_Capacity_Factor_F_Moment_M3 = 87
    <DispId(89)> Rating_Strength_Live_load_Capacity_Factor_F_Shear_V2 = 88
    <DispId(90)> Rating_Service_Flexure_Rating = 89
    ''' <summary>
    ''' Minimum rebar members come as a positive and negative pair, 90 and 91, followed by their
    ''' rating at 92.
    ''' </summary>
    <DispId(91)> Rating_MinRebar_Min_Of_Abs_1_2Mcr_And_Abs_1_33Mu_For_Pos = 90
    <DispId(92)> Rating_MinRebar_Min_Of_Abs_1_2Mcr_And_Abs_1_33Mu_For_Neg = 91
    <DispId(93)> Rating_MinRebar_Flexure_Rating = 92
    ''' <summary>
    ''' Rating_Service, value 93, is the last member; keeping the offset of one gives a following
    ''' member value 94 and DispId 95.
    ''' </summary>
    <DispId(94)> Rating_Service = 93
End Enum
