' Draws a transparent-backed rectangle control whose border, corner rounding and fill are all set
' through properties. Each property setter stores its value and calls Refresh, so any change
' repaints at once. OnPaint insets the drawing rectangle by half the border width and turns the
' corner radius into an arc diameter. It then sends the work to one of six drawing routines,
' chosen by two things: whether rounding applies, and whether the border is flat, beveled
' (Inset/Outset) or double-bevel (Groove/Ridge). All six routines share the two Fill overloads and
' the rounded-path builder. OnResize re-applies CornerRadius so the radius stays clamped to the
' new size.
Imports System
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

<System.ComponentModel.LicenseProvider( _
   GetType(Renbeto.LicenseProviderForComponent.LicenseProvider)), _
   System.Drawing.ToolboxBitmap(GetType(RectangleShape), "Bitmap.RectangleShape.bmp")> _
Partial Public Class RectangleShape

#Region " メンバー "

    ''' <summary>
    ''' License returned by LicenseManager.Validate in the constructor; it is held so the Disposed
    ''' handler can release it.
    ''' </summary>
    Private _license As System.ComponentModel.License = Nothing

#End Region

#Region " コンストラクタ "

    Public Sub New()
        MyBase.New()

        ' SupportsTransparentBackColor has to be enabled before BackColor is set to Transparent
        ' below, because WinForms throws an ArgumentException when a control that lacks this style
        ' is given a transparent back color.
        Me.SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor, True)

        ' UserPaint, AllPaintingInWmPaint and DoubleBuffer together make OnPaint do all drawing
        ' into an off-screen buffer, which avoids flicker. ResizeRedraw invalidates the whole
        ' control on every size change, not just the newly exposed area.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        MyBase.BackColor = Color.Transparent

        InitializeComponent()

        ' Runs after InitializeComponent, so the component is fully built before validation. If
        ' validation fails, LicenseManager.Validate throws a LicenseException and construction is
        ' aborted.
        _license = System.ComponentModel.LicenseManager.Validate(GetType(Renbeto.FenneRex.RectangleShape), Me)

    End Sub

    ''' <summary>
    ''' Releases the license obtained in the constructor. The reference is cleared so a second
    ''' Disposed notification does nothing.
    ''' </summary>
    Private Sub RectangleShape_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not _license Is Nothing Then
            _license.Dispose()
            _license = Nothing
        End If
    End Sub

#End Region


#Region " プロパティ - BorderColorDark "

    Private _BorderColorDark As Color = Color.Black
    <System.ComponentModel.Description("枠線の濃い色を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(Color), "Black")> _
     Public Property BorderColorDark() As Color
        Get
            Return _BorderColorDark
        End Get
        Set(ByVal Value As Color)
            _BorderColorDark = Value
            ' Refresh invalidates the control and repaints it synchronously, so the new color
            ' shows at once.
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - BorderColorLight "

    Private _BorderColorLight As Color = Color.White
    <System.ComponentModel.Description("枠線の明るい色を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(Color), "White")> _
     Public Property BorderColorLight() As Color
        Get
            Return _BorderColorLight
        End Get
        Set(ByVal Value As Color)
            _BorderColorLight = Value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - BorderWidth "

    Private _BorderWidth As Single = 1.0F
    <System.ComponentModel.Description("枠線の太さい色を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
    System.ComponentModel.DefaultValue(1.0F)> _
    Public Property BorderWidth() As Single
        Get
            Return _BorderWidth
        End Get
        Set(ByVal Value As Single)
            ' The width is floored at 1. Both OnPaint's half-width inset and the bevel polygons
            ' assume a border at least one unit thick.
            If Value < 1.0F Then Value = 1.0F
            _BorderWidth = Value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - BorderStyle "

    Private _BorderStyle As BorderStyleType = BorderStyleType.Solid
    <System.ComponentModel.Description("枠線の種類を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(BorderStyleType), "Solid")> _
     Public Property BorderStyle() As BorderStyleType
        Get
            Return _BorderStyle
        End Get
        Set(ByVal Value As BorderStyleType)
            ' The chosen style decides in OnPaint which drawing routine runs: Groove/Ridge,
            ' Inset/Outset, or everything else (pen-drawn).
            _BorderStyle = Value
            Me.Refresh()
        End Set
    End Property

#End Region


#Region " プロパティ - CornerRadius "

    Private _CornerRadius As Integer = 0
    <System.ComponentModel.Description("コーナーを丸める領域の半径を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(0)> _
     Public Property CornerRadius() As Integer
        Get
            Return _CornerRadius
        End Get
        Set(ByVal Value As Integer)
            ' Negative radii become 0. The radius is then capped at half the shorter side, so
            ' opposite corners cannot overlap. Example: Width 100 and Height 40 give w = 20, so a
            ' requested 30 is stored as 20.
            If Value < 0 Then Value = 0

            Dim w As Integer
            If Width < Height Then
                ' CType rounds half to even. Width 43 gives 21.5, which becomes 22; a height of 41
                ' gives 20.5, which becomes 20.
                w = CType(Width / 2, Integer)
            Else
                w = CType(Height / 2, Integer)
            End If
            ' When the control has no size yet (w = 0), the requested value is kept unclamped.
            ' OnResize clamps it later.
            If w > 0 AndAlso w < Value Then
                Value = w
            End If

            ' The clamped value is what gets stored. Shrinking the control therefore lowers the
            ' radius permanently, and growing it again does not bring back the larger value.
            _CornerRadius = Value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - FillColor1 "

    ''' <summary>
    ''' Used as the solid color, as the gradient start (or the outer color for a central gradient),
    ''' and as the hatch foreground.
    ''' </summary>
    Private _FillColor1 As Color = Color.Transparent
    <System.ComponentModel.Description("塗りつぶしの色を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(Color), "Transparent")> _
     Public Property FillColor1() As Color
        Get
            Return _FillColor1
        End Get
        Set(ByVal Value As Color)
            _FillColor1 = Value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - FillColor2 "

    ''' <summary>
    ''' Used as the gradient end (or the center color for a central gradient) and as the hatch
    ''' background.
    ''' </summary>
    Private _FillColor2 As Color = Color.White
    <System.ComponentModel.Description("塗りつぶしの色を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(Color), "White")> _
     Public Property FillColor2() As Color
        Get
            Return _FillColor2
        End Get
        Set(ByVal Value As Color)
            _FillColor2 = Value
            Me.Refresh()
        End Set
    End Property

#End Region

#Region " プロパティ - FillStyle "

    ''' <summary>
    ''' None skips the fill. Solid and Gradient have their own brushes, and any other value is read
    ''' as a hatch pattern in Fill.
    ''' </summary>
    Private _FillStyle As FillStyleType = FillStyleType.None
    <System.ComponentModel.Description("塗りつぶしの種類を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(FillStyleType), "None")> _
     Public Property FillStyle() As FillStyleType
        Get
            Return _FillStyle
        End Get
        Set(ByVal Value As FillStyleType)
            _FillStyle = Value
            Me.Refresh()
        End Set
    End Property

#End Region


#Region " プロパティ - FillGradientStyle "

    ''' <summary>
    ''' Central selects a path gradient. Every other value is cast numerically to a
    ''' LinearGradientMode in Fill.
    ''' </summary>
    Private _FillGradientStyle As GradientStyleType = GradientStyleType.Horizontal
    <System.ComponentModel.Description("塗りつぶしのグラデーションの種類を取得および設定します。"), _
     System.ComponentModel.Browsable(True), _
     System.ComponentModel.DefaultValue(GetType(GradientStyleType), "Horizontal")> _
     Public Property FillGradientStyle() As GradientStyleType
        Get
            Return _FillGradientStyle
        End Get
        Set(ByVal Value As GradientStyleType)
            _FillGradientStyle = Value
            Me.Refresh()
        End Set
    End Property

#End Region


#Region " オーバーライド "

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        ' Assigning the stored radius back to itself runs the setter's clamping against the new
        ' Width and Height, and the setter also repaints.
        Me.CornerRadius = _CornerRadius
    End Sub


    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Any exception raised while drawing is caught and discarded, so whatever was drawn before
        ' it stays on screen and painting ends normally.
        Try
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.PixelOffsetMode = PixelOffsetMode.HighQuality

            ' A pen draws centered on its path, so the rectangle is inset by half the border width
            ' to keep the whole stroke inside the control. Example: a border of 4 on a 100x50
            ' control gives rc = (2, 2, 96, 46).
            Dim p As Single = _BorderWidth / 2
            Dim rc As New RectangleF(p, p, Me.Width - p * 2, Me.Height - p * 2)
            ' The radius measured to the center of the stroke is doubled to get the arc's
            ' bounding-box size, which is the value AddArc expects. Example: radius 10 with border
            ' 4 gives (10 - 2) * 2 = 16.
            Dim corner As Single = (_CornerRadius - p) * 2

            ' Radii of 0 or 1, and radii too small to round the inside of the border, use the
            ' square-cornered drawing.
            If _CornerRadius <= 1 OrElse corner <= 0 Then
                ' Groove and Ridge get the two-band bevel, Inset and Outset get the one-band
                ' bevel, and every other style is drawn with a single pen.
                Select Case _BorderStyle
                    Case BorderStyleType.Groove, BorderStyleType.Ridge
                        CreateRectangle3DLine(g, rc)

                    Case BorderStyleType.Inset, BorderStyleType.Outset
                        CreateRectangle3D(g, rc)

                    Case Else
                        CreateRectangle(g, rc)
                End Select
            Else
                Select Case _BorderStyle
                    Case BorderStyleType.Groove, BorderStyleType.Ridge
                        CreateRoundRectangle3DLine(g, rc, corner)

                    Case BorderStyleType.Inset, BorderStyleType.Outset
                        CreateRoundRectangle3D(g, rc, corner)

                    Case Else
                        CreateRoundRectangle(g, rc, corner)
                End Select
            End If
        Catch ex As Exception
        End Try
    End Sub


    '  /*
    '   * 　長方形
    '   */
    Private Sub CreateRectangle(ByVal g As Graphics, ByVal rect As RectangleF)

        ' // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            ' The fill covers the inset rectangle, so it sits under the center line of the border
            ' stroke.
            Me.Fill(g, rect)
        End If

        ' // 枠線を描画
        If _BorderStyle <> BorderStyleType.None Then
            Using pen As New Pen(_BorderColorDark, _BorderWidth)
                If _BorderStyle = BorderStyleType.Double Then
                    ' Double uses the compound array defined in Constant to split the single pen
                    ' stroke into parallel lines.
                    pen.CompoundArray = Constant.DOUBLE_COMPOUND
                Else
                    ' Any other style is converted by its numeric value into a DashStyle, so solid
                    ' and dashed looks come straight from GDI+.
                    pen.DashStyle = CType(_BorderStyle, DashStyle)
                End If
                ' The float overload of DrawRectangle keeps the half-unit inset exact.
                g.DrawRectangle(pen, rect.X, rect.Y, rect.Width, rect.Height)

            End Using
        End If
    End Sub

    '  /*
    '   * 　３Ｄ長方形
    '   */
    Private Sub CreateRectangle3D(ByVal g As Graphics, ByVal rect As RectangleF)
        '   // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            ' Only the fill uses rect. The bevel polygons below are measured from the control's
            ' full Width and Height.
            Me.Fill(g, rect)
        End If

        ' // 枠線を描画
        If _BorderStyle <> BorderStyleType.None Then
            Dim points As New System.Collections.Generic.List(Of PointF)
            Dim solidBrushDark, solidBrushLight As SolidBrush
            solidBrushDark = Nothing
            solidBrushLight = Nothing

            Try
                ' Inset puts the dark color on the top and left edges and the light color on the
                ' bottom and right edges. Outset swaps the two brushes, which makes the surface
                ' look raised.
                Select Case _BorderStyle
                    Case BorderStyleType.Inset
                        solidBrushDark = New SolidBrush(_BorderColorDark)
                        solidBrushLight = New SolidBrush(_BorderColorLight)

                    Case BorderStyleType.Outset
                        solidBrushDark = New SolidBrush(_BorderColorLight)
                        solidBrushLight = New SolidBrush(_BorderColorDark)

                End Select

                '  // 左側／上
                points.Add(New PointF(0, 0))
                ' Each edge is a trapezoid one border width thick. Its inner end is cut at 45
                ' degrees, so neighboring edges meet in a mitre at the corners. Example: with
                ' width 3 and height 20, the left band is (0,0), (3,0), (3,17), (0,20).
                points.Add(New PointF(_BorderWidth, 0))
                points.Add(New PointF(_BorderWidth, Me.Height - _BorderWidth))
                points.Add(New PointF(0, Me.Height))
                g.FillPolygon(solidBrushDark, points.ToArray)
                points.Clear()

                ' The top band is drawn after the left band with the same brush, so where they
                ' overlap at the top-left corner there is no visible seam.
                points.Add(New PointF(0, 0))
                points.Add(New PointF(Me.Width, 0))
                points.Add(New PointF(Me.Width - _BorderWidth, _BorderWidth))
                points.Add(New PointF(0, _BorderWidth))
                g.FillPolygon(solidBrushDark, points.ToArray)
                points.Clear()

                ' // 右側／下
                points.Add(New PointF(0, Me.Height))
                ' The bottom and right bands use the other brush. Their outer corners at (0,H) and
                ' (W,0) are where the diagonal split between the two colors falls.
                points.Add(New PointF(Me.Width, Me.Height))
                points.Add(New PointF(Me.Width, Me.Height - _BorderWidth))
                points.Add(New PointF(0 + _BorderWidth, Me.Height - _BorderWidth))
                g.FillPolygon(solidBrushLight, points.ToArray)
                points.Clear()

                points.Add(New PointF(Me.Width, 0))
                points.Add(New PointF(Me.Width, Me.Height))
                points.Add(New PointF(Me.Width - _BorderWidth, Me.Height))
                points.Add(New PointF(Me.Width - _BorderWidth, 0 + _BorderWidth))
                g.FillPolygon(solidBrushLight, points.ToArray)

            Finally
                solidBrushDark.Dispose()
                solidBrushLight.Dispose()

            End Try
        End If
    End Sub

    '  /*
    '   * 　３Ｄ(直線)長方形
    '   */
    Private Sub CreateRectangle3DLine(ByVal g As Graphics, ByVal rect As RectangleF)
        '   // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            Me.Fill(g, rect)
        End If

        ' // 枠線を描画
        If _BorderStyle <> BorderStyleType.None Then
            Dim points As New System.Collections.Generic.List(Of PointF)
            Dim solidBrushDark, solidBrushLight As SolidBrush
            solidBrushDark = Nothing
            solidBrushLight = Nothing

            Try
                ' Ridge swaps the colors compared with Groove. The outer band of the top and left
                ' edges then takes the light color, which makes the frame look raised instead of
                ' cut in.
                Select Case _BorderStyle
                    Case BorderStyleType.Ridge
                        solidBrushDark = New SolidBrush(_BorderColorLight)
                        solidBrushLight = New SolidBrush(_BorderColorDark)

                    Case BorderStyleType.Groove
                        solidBrushDark = New SolidBrush(_BorderColorDark)
                        solidBrushLight = New SolidBrush(_BorderColorLight)

                End Select

                '  // 左側／上
                points.Add(New PointF(0, 0))
                ' Two bands are drawn on each edge, each one border width thick. The outer band
                ' and the inner band use opposite brushes, and that contrast gives the groove or
                ' ridge look. The inner band's corners are cut by a second border width.
                points.Add(New PointF(_BorderWidth, 0))
                points.Add(New PointF(_BorderWidth, Me.Height - _BorderWidth))
                points.Add(New PointF(0, Me.Height))
                g.FillPolygon(solidBrushDark, points.ToArray)
                points.Clear()

                points.Add(New PointF(0 + _BorderWidth, 0))
                ' The inner left band runs from x = bw to x = 2·bw. Example: with width 2 it
                ' covers x from 2 to 4, and its lower end stops 4 units above the bottom.
                points.Add(New PointF(_BorderWidth * 2, 0))
                points.Add(New PointF(_BorderWidth * 2, Me.Height - _BorderWidth * 2))
                points.Add(New PointF(0 + _BorderWidth, Me.Height - _BorderWidth))
                g.FillPolygon(solidBrushLight, points.ToArray)
                points.Clear()

                ' // 左側／上
                points.Add(New PointF(0, 0))
                points.Add(New PointF(Me.Width, 0))
                points.Add(New PointF(Me.Width - _BorderWidth, _BorderWidth))
                points.Add(New PointF(0, _BorderWidth))
                g.FillPolygon(solidBrushDark, points.ToArray)
                points.Clear()

                ' The inner top band is cut at both ends, so it fits inside the inner left and
                ' right bands.
                points.Add(New PointF(_BorderWidth, _BorderWidth))
                points.Add(New PointF(Me.Width - _BorderWidth, _BorderWidth))
                points.Add(New PointF(Me.Width - _BorderWidth * 2, _BorderWidth * 2))
                points.Add(New PointF(_BorderWidth, _BorderWidth * 2))
                g.FillPolygon(solidBrushLight, points.ToArray)
                points.Clear()

                ' // 右側／下
                points.Add(New PointF(0, Me.Height))
                points.Add(New PointF(Me.Width, Me.Height))
                points.Add(New PointF(Me.Width, Me.Height - _BorderWidth))
                points.Add(New PointF(0 + _BorderWidth, Me.Height - _BorderWidth))
                g.FillPolygon(solidBrushLight, points.ToArray)
                points.Clear()

                ' The inner bottom band uses the dark brush. That is the opposite of its outer
                ' band, so the lower-right side mirrors the upper-left.
                points.Add(New PointF(0 + _BorderWidth, Me.Height - BorderWidth))
                points.Add(New PointF(Me.Width - BorderWidth, Me.Height - BorderWidth))
                points.Add(New PointF(Me.Width - BorderWidth, Me.Height - _BorderWidth * 2))
                points.Add(New PointF(0 + _BorderWidth * 2, Me.Height - _BorderWidth * 2))
                g.FillPolygon(solidBrushDark, points.ToArray)
                points.Clear()

                points.Add(New PointF(Me.Width, 0))
                points.Add(New PointF(Me.Width, Me.Height))
                points.Add(New PointF(Me.Width - _BorderWidth, Me.Height))
                points.Add(New PointF(Me.Width - _BorderWidth, 0 + _BorderWidth))
                g.FillPolygon(solidBrushLight, points.ToArray)
                points.Clear()

                ' The inner right band is drawn last, so it sits over the right end of the inner
                ' bottom band.
                points.Add(New PointF(Me.Width - _BorderWidth, _BorderWidth))
                points.Add(New PointF(Me.Width - _BorderWidth, Me.Height - _BorderWidth))
                points.Add(New PointF(Me.Width - _BorderWidth * 2, Me.Height - _BorderWidth))
                points.Add(New PointF(Me.Width - _BorderWidth * 2, _BorderWidth * 2))
                g.FillPolygon(solidBrushDark, points.ToArray)

            Finally
                solidBrushDark.Dispose()
                solidBrushLight.Dispose()

            End Try

        End If
    End Sub

    '  /*
    '   * 　角丸長方形
    '   */
    Private Sub CreateRoundRectangle(ByVal g As Graphics, ByVal rect As RectangleF, ByVal corner As Single)

        ' One path is used for both the fill and the border, so the two line up exactly along the
        ' rounded outline.
        Dim gpath As GraphicsPath = CreateRoundRectanglePath(rect, corner)

        ' // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            Me.Fill(g, gpath)
        End If

        '   // 枠線を描画
        If _BorderStyle <> BorderStyleType.None Then
            Using pen As New Pen(_BorderColorDark, _BorderWidth)
                If _BorderStyle = BorderStyleType.Double Then
                    ' Same pen setup as the square-cornered routine: Double uses the compound
                    ' array, and every other style is mapped by number to a DashStyle.
                    pen.CompoundArray = Constant.DOUBLE_COMPOUND
                Else
                    pen.DashStyle = CType(_BorderStyle, DashStyle)
                End If
                g.DrawPath(pen, gpath)
            End Using
        End If
        ' The path is disposed here because it was not created in a Using block.
        gpath.Dispose()
    End Sub

    '   /*
    '   * 　角丸長方形
    '   */
    Private Sub CreateRoundRectangle3D(ByVal g As Graphics, ByVal rect As RectangleF, ByVal corner As Single)

        ' // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            ' The rounded path is built here only for the fill. The border below is drawn as two
            ' separate open paths.
            Dim gpath As GraphicsPath = CreateRoundRectanglePath(rect, corner)

            Me.Fill(g, gpath)
            gpath.Dispose()
        End If

        If _BorderStyle <> BorderStyleType.None Then
            Dim gpath1 As New GraphicsPath
            Dim gpath2 As New GraphicsPath

            ' // 左側／上
            gpath1.AddArc(rect.Left, rect.Bottom - corner, corner, corner, 135, 45)
            gpath1.AddArc(rect.Left, rect.Top, corner, corner, 180, 90)
            gpath1.AddArc(rect.Right - corner, rect.Top, corner, corner, 270, 45)

            ' // 右側／下
            gpath2.AddArc(rect.Right - corner, rect.Top, corner, corner, 315, 45)
            gpath2.AddArc(rect.Right - corner, rect.Bottom - corner, corner, corner, 0, 90)
            gpath2.AddArc(rect.Left, rect.Bottom - corner, corner, corner, 90, 45)

            ' // 枠線を描画
            Dim penDark, penLight As Pen
            penDark = Nothing
            penLight = Nothing
            Try
                ' Inset draws the upper-left half in the dark color and the lower-right half in
                ' the light color. Outset assigns the two pens with their colors swapped.
                Select Case _BorderStyle
                    Case BorderStyleType.Inset
                        penDark = New Pen(_BorderColorDark, _BorderWidth)
                        penLight = New Pen(_BorderColorLight, _BorderWidth)

                    Case BorderStyleType.Outset
                        penDark = New Pen(_BorderColorLight, _BorderWidth)
                        penLight = New Pen(_BorderColorDark, _BorderWidth)
                End Select

                g.DrawPath(penDark, gpath1)
                g.DrawPath(penLight, gpath2)

            Finally
                penDark.Dispose()
                penLight.Dispose()
                gpath1.Dispose()
                gpath2.Dispose()
            End Try
        End If
    End Sub


    '   /*
    '   * 　角丸長方形
    '   */
    Private Sub CreateRoundRectangle3DLine(ByVal g As Graphics, ByVal rect As RectangleF, ByVal corner As Single)
        ' The arc diameter shrinks by one border width, so the doubled strokes still fit inside
        ' their corners. Example: 16 with border 4 becomes 12. If nothing is left, the
        ' square-cornered two-band bevel is drawn instead.
        corner -= _BorderWidth
        If corner <= 0 Then
            CreateRectangle3DLine(g, rect)
            Return
        End If

        Dim rect2 As RectangleF = rect
        ' Two equal rounded outlines are made, and the second is shifted right and down by one
        ' border width. The diagonal offset between them produces the two-tone edge.
        rect2.Width -= _BorderWidth
        rect2.Height -= _BorderWidth
        Dim gpath1 As GraphicsPath = CreateRoundRectanglePath(rect2, corner)
        Dim rect3 As RectangleF = rect2
        rect3.X += _BorderWidth
        rect3.Y += _BorderWidth
        Dim gpath2 As GraphicsPath = CreateRoundRectanglePath(rect3, corner)

        ' // 塗りつぶしを描画
        If _FillStyle <> FillStyleType.None Then
            ' The fill uses the offset path, so it lines up with the inner outline.
            Me.Fill(g, gpath2)
        End If

        '  // 枠線を描画
        Dim penDark As New Pen(_BorderColorDark, _BorderWidth)
        Dim penLight As New Pen(_BorderColorLight, _BorderWidth)
        Try
            Select Case _BorderStyle
                Case BorderStyleType.Groove
                    ' Groove draws the offset outline in light first, then the original outline in
                    ' dark over it. Dark ends up on the top and left, with light showing on the
                    ' bottom and right. Ridge reverses both the colors and the drawing order.
                    g.DrawPath(penLight, gpath2)
                    g.DrawPath(penDark, gpath1)

                Case BorderStyleType.Ridge
                    g.DrawPath(penLight, gpath1)
                    g.DrawPath(penDark, gpath2)
            End Select

        Finally
            penDark.Dispose()
            penLight.Dispose()
            gpath1.Dispose()
            gpath2.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Wraps the rectangle in a path, so rectangular and rounded shapes share a single filling
    ''' routine.
    ''' </summary>
    Private Sub Fill(ByVal g As Graphics, ByVal rect As RectangleF)
        Using gpath As New GraphicsPath
            gpath.AddRectangle(rect)
            Fill(g, gpath)
        End Using
    End Sub

    Private Sub Fill(ByVal g As Graphics, ByVal gpath As GraphicsPath)
        Select Case _FillStyle
            Case FillStyleType.Solid
                Using br As New SolidBrush(_FillColor1)
                    g.FillPath(br, gpath)
                End Using

            Case FillStyleType.Gradient
                ' Central uses a path gradient: FillColor2 at the path's center, blending out to
                ' FillColor1 along the outline.
                If _FillGradientStyle = GradientStyleType.Central Then
                    Using br As New PathGradientBrush(gpath)
                        br.CenterColor = _FillColor2
                        br.SurroundColors = New Color() {_FillColor1}
                        g.FillPath(br, gpath)
                    End Using
                Else
                    ' The linear gradient spans the whole client area, not just the path, so the
                    ' color range does not depend on the border inset. An empty client rectangle
                    ' makes this constructor throw, and OnPaint's Catch absorbs the exception.
                    Using br As New LinearGradientBrush(Me.ClientRectangle, _FillColor1, _FillColor2, CType(_FillGradientStyle, LinearGradientMode))
                        ' Gamma correction makes the blend between the two colors look more even
                        ' in brightness.
                        br.GammaCorrection = True
                        g.FillPath(br, gpath)
                    End Using
                End If

            Case Else
                ' Any remaining fill style is converted by its numeric value to a HatchStyle, with
                ' FillColor1 as the pattern color and FillColor2 as the background.
                Using br As New HatchBrush(CType(_FillStyle, HatchStyle), _FillColor1, _FillColor2)
                    g.FillPath(br, gpath)
                End Using
        End Select
    End Sub

    ''' <summary>
    ''' corner is the size of each arc's bounding square, that is, twice the radius. The four
    ''' 90-degree arcs run clockwise from the top-left, and GraphicsPath adds the straight sides
    ''' between them.
    ''' </summary>
    Private Function CreateRoundRectanglePath(ByVal rect As RectangleF, ByVal corner As Single) As GraphicsPath
        Dim gpath As New GraphicsPath

        gpath.AddArc(rect.Left, rect.Top, corner, corner, 180, 90)
        gpath.AddArc(rect.Right - corner, rect.Top, corner, corner, 270, 90)
        gpath.AddArc(rect.Right - corner, rect.Bottom - corner, corner, corner, 0, 90)
        gpath.AddArc(rect.Left, rect.Bottom - corner, corner, corner, 90, 90)
        ' A final 1-degree arc at the top-left start adds the connecting line for the left side,
        ' so the outline comes back to where it started without calling CloseFigure.
        gpath.AddArc(rect.Left, rect.Top, corner, corner, 180, 1)

        Return gpath
    End Function

#End Region

End Class
