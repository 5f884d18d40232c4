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
''' The first four values are cast to LinearGradientMode, and Central is handled separately.
''' </summary>
Public Enum GradientStyleType
    Horizontal
    Vertical
    ForwardDiagonal
    BackwardDiagonal
    Central = 5
End Enum

Public Enum CapLineStyleType
    NoAnchor = 16
    Suare = 1
    Round
    Triangle
    SquareAnchor = 17
    RoundAnchor
    DiamondAnchor
    ArrowAnchor
End Enum

Public Enum CapDashStyle
    None
    Round = 2
    Triangle
End Enum
