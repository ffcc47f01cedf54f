' Stand-in for the control suite that the parts import: the enums shared by its controls (namespace Dbi).
' Each enum holds every member name the parts use; Visual Basic ignores case, so each name stands once.

Namespace Dbi

    ''' <summary>
    ''' Declares the Dbi enums that the controls' border, fill, selection, arrow, check-box,
    ''' selection-type and today-marker properties take. The numbers are plain ordinals and carry no
    ''' drawing here. The month calendar in namespace Dbi.WinControl.Date passes BorderType,
    ''' DateBorder, ButtonBorderType and FillType on as names through ToString, so for those a
    ''' member's name matters more than its number.
    ''' </summary>
    Public Enum enumBorderType
        [All] = 0
        [Around] = 1
        [bdrPartial] = 2
        [bdrTotal] = 3
        [Bevel] = 4
        [BorderAll] = 5
        [BorderDefault] = 6
        [BorderFlat] = 7
        [BorderLowered] = 8
        [BorderLoweredThin] = 9
        [BorderNone] = 10
        [BorderRaised] = 11
        [BorderRaisedThin] = 12
        [BorderRegular] = 13
        [BorderRounded] = 14
        [BorderRoundedEdge] = 15
        [BorderScreen3D] = 16
        [BorderThinAll] = 17
        [Bottom] = 18
        [BT_Rectangle] = 19
        [BT_RoundedRectangle] = 20
        [btNone] = 21
        [btRoundedDown] = 22
        [Button] = 23
        [ButtonRaised] = 24
        [Circle] = 25
        [Container] = 26
        [Dark3d] = 27
        [dbiBorderFull] = 28
        [dbiBorderInset] = 29
        [dbiDefault] = 30
        [dbiLowered] = 31
        [dbiLoweredThin] = 32
        [dbiNone] = 33
        [dbiRaised] = 34
        [dbiRaisedThin] = 35
        [dbiRegular] = 36
        [dbiRoundEdge] = 37
        [dbiRoundRect] = 38
        [Double3D] = 39
        [DoubleBorder] = 40
        [DoubleRounded] = 41
        [eBottomRight] = 42
        [Etched] = 43
        [Flat] = 44
        [Flat3D] = 45
        [FlatFrame] = 46
        [FlatLine] = 47
        [FlatRaised] = 48
        [Groove] = 49
        [HorzLines] = 50
        [horzOutside] = 51
        [Inset] = 52
        [Left_Top_Right] = 53
        [Line] = 54
        [LineAll] = 55
        [lowered] = 56
        [loweredThin] = 57
        [NoBorder] = 58
        [none] = 59
        [notset] = 60
        [OneSided] = 61
        [OneSided_All] = 62
        [OneSided_BottomOnly] = 63
        [Outset] = 64
        [raised] = 65
        [RaisedDoubleRectangle] = 66
        [raisedThin] = 67
        [Rectangle] = 68
        [regular] = 69
        [Rounded] = 70
        [roundEdge] = 71
        [RoundedInset] = 72
        [RoundedRectangle] = 73
        [RoundFlat] = 74
        [Single] = 75
        [Single_TopXbottom] = 76
        [SingleInset] = 77
        [SingleNorth_SingleSouth] = 78
        [SingleRaised] = 79
        [Solid] = 80
        [Standard] = 81
        [Straight] = 82
        [Sunken] = 83
        [ThreeDe] = 84
        [Top] = 85
        [TwoD] = 86
    End Enum

    Public Enum enumFillType
        [BackwardDiagonalGradientFillType] = 13
        [Circle] = 14
        [CircleAboutCenter] = 15
        [dbiCircle] = 9
        [dbiDiagonal] = 3
        [dbiDiamond] = 7
        [dbiEllipse] = 10
        [dbiHorizontal] = 1
        [dbiHorizontalBump] = 5
        [dbiHorizontalEdge] = 11
        [dbiPyramid] = 8
        [dbiReverseDiagonal] = 4
        [dbiSolid] = 0
        [dbiVertical] = 2
        [dbiVerticalBump] = 6
        [dbiVerticalEdge] = 12
        [Diaginal] = 16
        [Diagonal] = 17
        [DiagonalLeftToRight] = 18
        [DiagonalReverse] = 19
        [DiagonalRightToLeft] = 20
        [Diamond] = 21
        [DiamondCenter] = 22
        [eft_Glass_Sphere] = 23
        [eft_Glow] = 24
        [eft_None] = 25
        [eft_Rectangle] = 26
        [eft_Studio] = 27
        [eft_Vertical] = 28
        [eft_VerticalCenter] = 29
        [Ellipse] = 30
        [EllipseAboutCenter] = 31
        [FillCircle] = 32
        [FillDiagonal] = 33
        [FillDiamond] = 34
        [FillEllipse] = 35
        [FillFlat] = 36
        [FillHorizontal] = 37
        [FillHorizontalBump] = 38
        [FillHorizontalEdge] = 39
        [FillPyramid] = 40
        [FillReverseDiagonal] = 41
        [FillSolid] = 42
        [FillStarBurst] = 43
        [FillVertical] = 44
        [FillVerticalBump] = 45
        [FillVerticalEdge] = 46
        [FillVerticalEdge2] = 47
        [ftForward] = 48
        [Gradient] = 49
        [Gradient_Horizontal] = 50
        [Gradient_Vertical] = 51
        [GradientHorizontal] = 52
        [GradientHorz] = 53
        [GradientLinear] = 54
        [HorGradiant] = 55
        [Horizontal] = 56
        [HorizontalBump] = 57
        [HorizontalCenter] = 58
        [HorizontalEdge] = 59
        [HorizontalLeftRightBump] = 60
        [LinearBlend270Percent] = 61
        [Pyramid] = 62
        [PyramidCenter] = 63
        [Radial] = 64
        [ReverseDiagonal] = 65
        [Rounded] = 66
        [Shade] = 67
        [ShiftDarkDown] = 68
        [Solid] = 69
        [TopToBottom] = 70
        [VerGradiant] = 71
        [Vertical] = 72
        [VerticalAboutCenterBump] = 73
        [VerticalBump] = 74
        [VerticalCenter] = 75
        [VerticalEdge] = 76
        [VerticalGradient] = 77
    End Enum

    Public Enum enumSelectedMode
        [NoSelection] = 0
        [Single] = 1
        [Multiple] = 2
        [Day] = 3
        [None] = 4
    End Enum

    Public Enum enumArrowDirection
        [dbiDown] = 1
        [dbiLeft] = 2
        [dbiRight] = 3
        [dbiUp] = 0
    End Enum

    Public Enum enumArrowType
        [arBarLeftRightRounded] = 8
        [arDown] = 9
        [ArrowDoubleDown] = 10
        [dbiLineTypeOne] = 2
        [dbiLineTypeTwo] = 3
        [dbiNone] = 0
        [dbiSolidArrow] = 1
        [Filled] = 7
    End Enum

    Public Enum enumCheckBox
        [Square] = 0
        [Toggle] = 1
        [y_n_Initcap_Val] = 2
    End Enum

    Public Enum enumSelectType
        [Date] = 0
        [Highlight] = 1
    End Enum

    Public Enum enumTodayFormat
        [Box] = 0
        [Text] = 1
        [tfBoldLineCircle] = 2
    End Enum

End Namespace
