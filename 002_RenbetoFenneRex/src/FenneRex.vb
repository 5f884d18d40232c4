''' <summary>
''' Enumerations for line, border, fill, gradient and cap styles used when drawing and filling.
''' Several carry numbers that equal members of the System.Drawing.Drawing2D enums, so a value
''' converts by a plain integer cast with no lookup table. Styles with no counterpart get values
''' outside those ranges. Renumbering a member can change what is drawn even though its name stays
''' the same.
''' </summary>
Public Enum LineStyleType
    Solid
    Dash
    Dot
    DashDot
    DashDotDot
    [Double]
    Groove
    Ridge
    Gradient
End Enum

Public Enum LineDirectionType
    Horizontal
    Vertical
    DiagonalRightUp
    DiagonalRightDown
End Enum

''' <summary>
''' Solid through DashDotDot are cast to DashStyle when drawing, so their order and values must
''' stay.
''' </summary>
Public Enum BorderStyleType
    ''' <summary>
    ''' None is -1 so that Solid lands on 0, and Solid through DashDotDot then run 0 to 4, matching
    ''' DashStyle's members of the same names.
    ''' </summary>
    None = -1
    Solid
    Dash
    Dot
    DashDot
    DashDotDot
    [Double]
    Groove
    Ridge
    Inset
    Outset
End Enum

''' <summary>
''' None, Solid and Gradient are negative so they keep clear of the hatch values; every other
''' value is cast to HatchStyle when filling.
''' </summary>
Public Enum FillStyleType
    None = -1
    Solid = -2
    Gradient = -3
    ''' <summary>
    ''' Each hatch member takes its number from HatchStyle, so Horizontal is 0 and casts back to
    ''' HatchStyle.Horizontal; these numbers are all zero or positive.
    ''' </summary>
    Horizontal = Drawing2D.HatchStyle.Horizontal
    Vertical = Drawing2D.HatchStyle.Vertical
    ForwardDiagonal = Drawing2D.HatchStyle.ForwardDiagonal
    BackwardDiagonal = Drawing2D.HatchStyle.BackwardDiagonal
    Cross = Drawing2D.HatchStyle.Cross
    DiagonalCross = Drawing2D.HatchStyle.DiagonalCross
    Percent05 = Drawing2D.HatchStyle.Percent05
    Percent10 = Drawing2D.HatchStyle.Percent10
    Percent20 = Drawing2D.HatchStyle.Percent20
    Percent25 = Drawing2D.HatchStyle.Percent25
    Percent30 = Drawing2D.HatchStyle.Percent30
    Percent40 = Drawing2D.HatchStyle.Percent40
    Percent50 = Drawing2D.HatchStyle.Percent50
    Percent60 = Drawing2D.HatchStyle.Percent60
    Percent70 = Drawing2D.HatchStyle.Percent70
    Percent75 = Drawing2D.HatchStyle.Percent75
    Percent80 = Drawing2D.HatchStyle.Percent80
    Percent90 = Drawing2D.HatchStyle.Percent90
    LightDownwardDiagonal = Drawing2D.HatchStyle.LightDownwardDiagonal
    LightUpwardDiagonal = Drawing2D.HatchStyle.LightUpwardDiagonal
    DarkDownwardDiagonal = Drawing2D.HatchStyle.DarkDownwardDiagonal
    DarkUpwardDiagonal = Drawing2D.HatchStyle.DarkUpwardDiagonal
    WideDownwardDiagonal = Drawing2D.HatchStyle.WideDownwardDiagonal
    WideUpwardDiagonal = Drawing2D.HatchStyle.WideUpwardDiagonal
    LightVertical = Drawing2D.HatchStyle.LightVertical
    LightHorizontal = Drawing2D.HatchStyle.LightHorizontal
    NarrowVertical = Drawing2D.HatchStyle.NarrowVertical
    DarkVertical = Drawing2D.HatchStyle.DarkVertical
    DarkHorizontal = Drawing2D.HatchStyle.DarkHorizontal
    DashedDownwardDiagonal = Drawing2D.HatchStyle.DashedDownwardDiagonal
    DashedUpwardDiagonal = Drawing2D.HatchStyle.DashedUpwardDiagonal
    DashedHorizontal = Drawing2D.HatchStyle.DashedHorizontal
    DashedVertical = Drawing2D.HatchStyle.DashedVertical
    SmallConfetti = Drawing2D.HatchStyle.SmallConfetti
    LargeConfetti = Drawing2D.HatchStyle.LargeConfetti
    ZigZag = Drawing2D.HatchStyle.ZigZag
    Wave = Drawing2D.HatchStyle.Wave
    DiagonalBrick = Drawing2D.HatchStyle.DiagonalBrick
    HorizontalBrick = Drawing2D.HatchStyle.HorizontalBrick
    Weave = Drawing2D.HatchStyle.Weave
    Plaid = Drawing2D.HatchStyle.Plaid
    Divot = Drawing2D.HatchStyle.Divot
    DottedGrid = Drawing2D.HatchStyle.DottedGrid
    DottedDiamond = Drawing2D.HatchStyle.DottedDiamond
    Shingle = Drawing2D.HatchStyle.Shingle
    Trellis = Drawing2D.HatchStyle.Trellis
    Sphere = Drawing2D.HatchStyle.Sphere
    SmallGrid = Drawing2D.HatchStyle.SmallGrid
    SmallCheckerBoard = Drawing2D.HatchStyle.SmallCheckerBoard
    LargeCheckerBoard = Drawing2D.HatchStyle.LargeCheckerBoard
    OutlinedDiamond = Drawing2D.HatchStyle.OutlinedDiamond
    SolidDiamond = Drawing2D.HatchStyle.SolidDiamond
End Enum

''' <summary>
''' The first four values are cast to LinearGradientMode, and Central is handled separately.
''' </summary>
Public Enum GradientStyleType
    ''' <summary>
    ''' Horizontal through BackwardDiagonal number 0 to 3 implicitly, the same as
    ''' LinearGradientMode's members of those names.
    ''' </summary>
    Horizontal
    Vertical
    ForwardDiagonal
    BackwardDiagonal
    ''' <summary>
    ''' At 5, Central lies outside 0 to 3, so it equals no LinearGradientMode value.
    ''' </summary>
    Central = 5
End Enum

Public Enum CapLineStyleType
    ''' <summary>
    ''' The numbers mirror LineCap. NoAnchor is 16, and Round and Triangle follow Suare = 1 as 2 and
    ''' 3.
    ''' </summary>
    NoAnchor = 16
    Suare = 1
    Round
    Triangle
    ''' <summary>
    ''' RoundAnchor, DiamondAnchor and ArrowAnchor count on from 17 as 18, 19 and 20, like LineCap's
    ''' anchors.
    ''' </summary>
    SquareAnchor = 17
    RoundAnchor
    DiamondAnchor
    ArrowAnchor
End Enum

Public Enum CapDashStyle
    ''' <summary>
    ''' None is 0, the number of DashCap.Flat, and Round and Triangle are 2 and 3 as in DashCap.
    ''' </summary>
    None
    Round = 2
    Triangle
End Enum
