' Paints a single line across the control's area, horizontally, vertically or along either
' diagonal, in one of several styles. Each property setter stores its value and calls Refresh, so
' OnPaint redraws at once and dispatches on LineStyle. DrawLine strokes a pen between computed
' endpoints, DrawLine_3D fills two adjacent strips in the dark and light colors, and
' DrawLine_Gradient fills one band with a linear or path gradient. Only DrawLine uses the cap
' properties, shifting its endpoints by the amounts GetGapLineCapStyle returns. A license is
' validated in the constructor and released when the control is disposed.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' LicenseManager.Validate in the constructor consults the provider named here, and the bitmap
''' resource supplies the toolbox icon.
''' </summary>
<ToolboxBitmap(GetType(LineShape), "Bitmap.LineShape.bmp"), _
System.ComponentModel.LicenseProviderAttribute(GetType(Renbeto.LicenseProviderForComponent.LicenseProvider))> Public Class LineShape
    Inherits System.Windows.Forms.Control

    'Member variable'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private _license As System.ComponentModel.License = Nothing           'ライセンス情報

    'Line properties.
    Private _LineDirection As LineDirectionType = LineDirectionType.Horizontal
    ''' <summary>
    ''' Each field's initial value matches the DefaultValue attribute on its property; keep the two
    ''' in step, since the designer skips serializing a property whose value equals its
    ''' DefaultValue.
    ''' </summary>
    Private _LineColorDark As Color = Color.Black
    Private _LineColorLight As Color = Color.White
    Private _LineWidth As Single = 1
    Private _LineStyle As LineStyleType = LineStyleType.Solid
    Private _GradientStyle As GradientStyleType = GradientStyleType.Horizontal
    Private _CapLineStart As CapLineStyleType = CapLineStyleType.NoAnchor
    Private _CapLineEnd As CapLineStyleType = CapLineStyleType.NoAnchor
    ''' <summary>
    ''' Any value other than None also pushes DrawLine's start point in by half the line width for
    ''' horizontal and vertical lines.
    ''' </summary>
    Private _CapDash As CapDashStyle = CapDashStyle.None

    'CONSTRUCTER''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'コンストラクタ
    Public Sub New()
        MyBase.New()

        'Required by the Windows Form Designer
        InitializeComponent()

        'ライセンスキーを検証する
        _license = LicenseManager.Validate(GetType(LineShape), Me)
    End Sub

    'Event Method''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub LineShape_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        'ライセンスキーを解放する
        If Not (_license Is Nothing) Then
            _license.Dispose()
            ' Clearing the field makes a second Disposed notification a no-op.
            _license = Nothing
        End If
    End Sub

    'Property''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '"LineDirection"プロパティの設定/解除
    <Description("線の描画方向を取得および設定します。既定値はLineDirectionType.Horizontalです。"), _
    Browsable(True), DefaultValue(GetType(LineDirectionType), "Horizontal")> _
    Property LineDirection() As LineDirectionType
        'Getメソッド
        Get
            Return _LineDirection
        End Get

        'Setメソッド
        Set(ByVal Value As LineDirectionType)
            _LineDirection = Value
            ' Refresh invalidates and repaints immediately; every setter below follows the same
            ' store-then-Refresh pattern so OnPaint sees the new value.
            Me.Refresh()
        End Set
    End Property

    '"LineColorDark"プロパティの設定/解除
    <Description("線の暗い色を取得および設定します。既定値はColor.Blackです。"), _
    Browsable(True), DefaultValue(GetType(System.Drawing.Color), "Black")> _
    Property LineColorDark() As Color
        'Getメソッド
        Get
            Return _LineColorDark
        End Get

        'Setメソッド
        Set(ByVal Value As Color)
            _LineColorDark = Value
            Me.Refresh()
        End Set
    End Property

    '"LineColorLight"プロパティの設定/解除
    <Description("線の明るい色を取得および設定します。既定値はColor.Whiteです。"), _
    Browsable(True), DefaultValue(GetType(System.Drawing.Color), "White")> _
    Property LineColorLight() As Color
        'Getメソッド
        Get
            Return _LineColorLight
        End Get

        'Setメソッド
        Set(ByVal Value As Color)
            _LineColorLight = Value
            Me.Refresh()
        End Set
    End Property

    '"LineWidth"プロパティの設定/解除
    <Description("線の太さを取得および設定します。既定値は1です。"), _
    Browsable(True), DefaultValue(1.0F)> _
    Property LineWidth() As Single
        'Getメソッド
        Get
            Return _LineWidth
        End Get

        'Setメソッド
        Set(ByVal Value As Single)
            '0以下は1とする
            If Value <= 0 Then
                ' Zero and negative widths are coerced to 1: assigning 0 or -3 stores 1, which
                ' keeps pen widths and polygon offsets from collapsing or flipping.
                Value = 1
            End If

            _LineWidth = Value
            Me.Refresh()
        End Set
    End Property

    '"LineStyle"プロパティの設定/解除
    <Description("線の種類を取得および設定します。既定値はLineStyleType.Solidです。"), _
    Browsable(True), DefaultValue(GetType(LineStyleType), "Solid")> _
    Property LineStyle() As LineStyleType
        'Getメソッド
        Get
            Return _LineStyle
        End Get

        'Setメソッド
        Set(ByVal Value As LineStyleType)
            _LineStyle = Value
            Me.Refresh()
        End Set
    End Property

    '"GradientStyle"プロパティの設定/解除
    <Description("グラデーションの方向を取得および設定します。既定値はDrawing2D.LinearGradientMode.Horizontalです。"), _
    Browsable(True), DefaultValue(GetType(GradientStyleType), "Horizontal")> _
    Property GradientStyle() As GradientStyleType
        'Getメソッド
        Get
            Return _GradientStyle
        End Get

        'Setメソッド
        Set(ByVal Value As GradientStyleType)
            _GradientStyle = Value
            Me.Refresh()
        End Set
    End Property

    '"CapLineStart"プロパティの設定/解除
    <Description("線の始点で使用するキャップを取得および設定します。既定値はCapStyleType.NoAnchorです。LineStyleプロパティがGroove、Ridge、Gradientの場合、このプロパティは無視されます。"), _
    Browsable(True), DefaultValue(GetType(CapLineStyleType), "NoAnchor")> _
    Property CapLineStart() As CapLineStyleType
        'Getメソッド
        Get
            Return _CapLineStart
        End Get

        'Setメソッド
        Set(ByVal Value As CapLineStyleType)
            _CapLineStart = Value
            Me.Refresh()
        End Set
    End Property

    '"CapLineEnd"プロパティの設定/解除
    <Description("線の終点で使用するキャップを取得および設定します。既定値はCapStyleType.NoAnchorです。LineStyleプロパティがGroove、Ridge、Gradientの場合、このプロパティは無視されます。"), _
    Browsable(True), DefaultValue(GetType(CapLineStyleType), "NoAnchor")> _
    Property CapLineEnd() As CapLineStyleType
        'Getメソッド
        Get
            Return _CapLineEnd
        End Get

        'Setメソッド
        Set(ByVal Value As CapLineStyleType)
            _CapLineEnd = Value
            Me.Refresh()
        End Set
    End Property

    '"CapDash"プロパティの設定/解除
    <Description("破線の各ダッシュの両端に使用するキャップを取得および設定します。"), _
    Browsable(True), DefaultValue(GetType(CapDashStyle), "None")> _
    Property CapDash() As CapDashStyle
        'Getメソッド
        Get
            Return _CapDash
        End Get

        'Setメソッド
        Set(ByVal Value As CapDashStyle)
            _CapDash = Value
            Me.Refresh()
        End Set
    End Property

    'OnPaint''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'OnPaintイベント
    Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
        '基本クラスのイベントの呼び出し
        MyBase.OnPaint(pe)

        Try
            ' Groove and Ridge go to the two-strip painter and Gradient to the gradient painter,
            ' while every other style, including Solid and Double, goes to the pen-based DrawLine.
            Select Case _LineStyle
                Case LineStyleType.Groove, LineStyleType.Ridge
                    DrawLine_3D(pe.Graphics)
                Case LineStyleType.Gradient
                    DrawLine_Gradient(pe.Graphics)
                Case Else
                    '上記以外
                    DrawLine(pe.Graphics)
            End Select

        Catch ex As Exception
            Throw
        End Try
    End Sub

    'Private Method''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '線の描画
    Private Sub DrawLine(ByVal g As Graphics)
        Dim numGapStart As Single       'ギャップ量
        Dim numGapEnd As Single         'ギャップ量
        Dim numDash As Single           'ギャップ量

        Dim ptsLine As New PointF
        Dim pteLine As New PointF

        ' Gaps are inward shifts of each endpoint. NoAnchor yields a negative gap, so with
        ' LineWidth 2 a horizontal line starts at x = -4 and ends at Width + 4, pushing the flat
        ' ends outside the control so the line looks edge to edge.
        numGapStart = Me.GetGapLineCapStyle(_CapLineStart)
        numGapEnd = Me.GetGapLineCapStyle(_CapLineEnd)
        numDash = 0
        ' With a dash cap the start shifts a further half width, e.g. 2 for LineWidth 4; the
        ' diagonal cases ignore this shift.
        If _CapDash <> CapDashStyle.None Then
            numDash = _LineWidth / 2
        End If

        Select Case _LineDirection
            'LineDirectionType.Horizontalの場合の処理
            Case LineDirectionType.Horizontal
                ' The line runs along the vertical center; with Height 20 it sits at y = 10 and
                ' runs from x = gapStart + dash to Width - gapEnd.
                ptsLine = New PointF(0 + numGapStart + numDash, CSng(Me.Height / 2))
                pteLine = New PointF(Me.Width - numGapEnd, CSng(Me.Height / 2))
            Case LineDirectionType.Vertical
                'LineDirectionType.Verticalの場合の処理
                ptsLine = New PointF(CSng(Me.Width / 2), 0 + numGapStart + numDash)
                pteLine = New PointF(CSng(Me.Width / 2), Me.Height - numGapEnd)
            Case LineDirectionType.DiagonalRightUp
                'LineDirectionType.DiagonalRightUpの場合の処理
                Dim numDaigonalWidth As Single = _LineWidth / 2

                '端点の同士を直線でつなげる
                ptsLine = New PointF(0 + numDaigonalWidth + numGapStart, Me.Height - numDaigonalWidth - numGapStart)
                pteLine = New PointF(Me.Width - numDaigonalWidth - numGapEnd, 0 + numDaigonalWidth + numGapEnd)
            Case LineDirectionType.DiagonalRightDown
                'LineDirectionType.DiagonalRightDownの場合の処理
                Dim numDaigonalWidth As Single = _LineWidth / 2

                '端点の同士を直線でつなげる
                ptsLine = New PointF(0 + numDaigonalWidth + numGapStart, 0 + numDaigonalWidth + numGapStart)
                pteLine = New PointF(Me.Width - numDaigonalWidth - numGapEnd, Me.Height - numDaigonalWidth - numGapEnd)
        End Select

        ' Anti-aliasing with a half-pixel offset smooths diagonal and fractional edges; each
        ' painter sets the same two modes.
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.PixelOffsetMode = PixelOffsetMode.HighQuality

        '線描画の処理
        Using peLine As Pen = New Pen(Me._LineColorDark, Me._LineWidth)
            ' These CType casts convert by underlying numeric value, so CapLineStyleType,
            ' LineStyleType and CapDashStyle members must keep the same numbers as LineCap,
            ' DashStyle and DashCap.
            peLine.StartCap = CType(_CapLineStart, Drawing2D.LineCap)
            peLine.EndCap = CType(_CapLineEnd, Drawing2D.LineCap)
            ' Double is drawn as a compound pen instead of a dash pattern. DOUBLE_COMPOUND keeps
            ' bands 0-0.35 and 0.65-1 of the width, so LineWidth 10 gives two 3.5-wide stripes
            ' with a 3-wide gap.
            If _LineStyle <> LineStyleType.Double Then
                peLine.DashStyle = CType(_LineStyle, Drawing2D.DashStyle)
            Else
                peLine.CompoundArray = Constant.DOUBLE_COMPOUND
            End If
            peLine.DashCap = CType(_CapDash, System.Drawing.Drawing2D.DashCap)

            'ラインの描画
            g.DrawLine(peLine, ptsLine, pteLine)
        End Using
    End Sub

    '3D線の描画
    Private Sub DrawLine_3D(ByVal g As Graphics)
        ' Two strips, each LineWidth thick, lie on either side of the center line, the first above
        ' or left of it and the second below or right of it. With Height 20 and LineWidth 2 the
        ' horizontal strips span y 8-10 and 10-12.
        Dim arrPoints1 As New List(Of PointF)
        Dim arrPoints2 As New List(Of PointF)

        Select Case _LineDirection
            'LineDirectionType.Horizontalの場合の処理
            Case LineDirectionType.Horizontal
                arrPoints1.Add(New PointF(0, CSng(Me.Height / 2)))
                arrPoints1.Add(New PointF(Me.Width, CSng(Me.Height / 2)))
                arrPoints1.Add(New PointF(Me.Width, CSng(Me.Height / 2) - Me.LineWidth))
                arrPoints1.Add(New PointF(0, CSng(Me.Height / 2) - Me.LineWidth))

                arrPoints2.Add(New PointF(0, CSng(Me.Height / 2)))
                arrPoints2.Add(New PointF(Me.Width, CSng(Me.Height / 2)))
                arrPoints2.Add(New PointF(Me.Width, CSng(Me.Height / 2) + Me.LineWidth))
                arrPoints2.Add(New PointF(0, CSng(Me.Height / 2) + Me.LineWidth))
            Case LineDirectionType.Vertical
                'LineDirectionType.Verticalの場合の処理
                arrPoints1.Add(New PointF(CSng(Me.Width / 2) - Me._LineWidth, 0))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2) - Me._LineWidth, Me.Height))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2), Me.Height))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2), 0))

                arrPoints2.Add(New PointF(CSng(Me.Width / 2) + Me._LineWidth, 0))
                arrPoints2.Add(New PointF(CSng(Me.Width / 2) + Me._LineWidth, Me.Height))
                arrPoints2.Add(New PointF(CSng(Me.Width / 2), Me.Height))
                arrPoints2.Add(New PointF(CSng(Me.Width / 2), 0))
            ' For diagonals the strips are parallelograms between the corner-to-corner line and
            ' copies of it shifted LineWidth to the left (first) or right (second); corners
            ' falling outside the control are clipped.
            Case LineDirectionType.DiagonalRightUp
                'LineDirectionType.DiagonalRightUpの場合の処理
                '端点の同士を直線でつなげる
                arrPoints1.Add(New PointF(-Me._LineWidth, Me.Height))
                arrPoints1.Add(New PointF(Me.Width - Me._LineWidth, 0))
                arrPoints1.Add(New PointF(Me.Width, 0))
                arrPoints1.Add(New PointF(0, Me.Height))

                arrPoints2.Add(New PointF(0 + Me._LineWidth, Me.Height))
                arrPoints2.Add(New PointF(Me.Width + Me._LineWidth, 0))
                arrPoints2.Add(New PointF(Me.Width, 0))
                arrPoints2.Add(New PointF(0, Me.Height))
            Case LineDirectionType.DiagonalRightDown
                'LineDirectionType.DiagonalRightDownの場合の処理
                '端点の同士を直線でつなげる
                arrPoints1.Add(New PointF(-Me._LineWidth, 0))
                arrPoints1.Add(New PointF(Me.Width - Me._LineWidth, Me.Height))
                arrPoints1.Add(New PointF(Me.Width, Me.Height))
                arrPoints1.Add(New PointF(0, 0))

                arrPoints2.Add(New PointF(0 + Me._LineWidth, 0))
                arrPoints2.Add(New PointF(Me.Width + Me._LineWidth, Me.Height))
                arrPoints2.Add(New PointF(Me.Width, Me.Height))
                arrPoints2.Add(New PointF(0, 0))
        End Select

        g.SmoothingMode = SmoothingMode.AntiAlias
        g.PixelOffsetMode = PixelOffsetMode.HighQuality

        Using brushDark As New SolidBrush(_LineColorDark), brushLight As New SolidBrush(_LineColorLight)
            ' Groove paints the first strip dark and the second light, and Ridge swaps them,
            ' reversing the apparent relief; OnPaint calls this only for these two styles.
            If _LineStyle = LineStyleType.Groove Then
                g.FillPolygon(brushDark, arrPoints1.ToArray)
                g.FillPolygon(brushLight, arrPoints2.ToArray)
            ElseIf _LineStyle = LineStyleType.Ridge Then
                g.FillPolygon(brushLight, arrPoints1.ToArray)
                g.FillPolygon(brushDark, arrPoints2.ToArray)
            End If
        End Using
    End Sub

    'Gradationの描画
    Private Sub DrawLine_Gradient(ByVal g As Graphics)
        ' For horizontal and vertical lines the band is LineWidth thick and centered on the
        ' middle, e.g. y 8 to 12 for Height 20 and LineWidth 4. Diagonal bands extend LineWidth
        ' horizontally on each side of the corner-to-corner line, so they are 2 × LineWidth wide
        ' horizontally.
        Dim arrPoints1 As New List(Of PointF)

        Select Case _LineDirection
            'LineDirectionType.Horizontalの場合の処理
            Case LineDirectionType.Horizontal
                arrPoints1.Add(New PointF(0, CSng(Me.Height / 2 + Me._LineWidth / 2)))
                arrPoints1.Add(New PointF(Me.Width, CSng(Me.Height / 2 + Me._LineWidth / 2)))
                arrPoints1.Add(New PointF(Me.Width, CSng(Me.Height / 2 - Me._LineWidth / 2)))
                arrPoints1.Add(New PointF(0, CSng(Me.Height / 2 - Me._LineWidth / 2)))
            Case LineDirectionType.Vertical
                'LineDirectionType.Verticalの場合の処理
                arrPoints1.Add(New PointF(CSng(Me.Width / 2 - Me._LineWidth / 2), 0))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2 + Me._LineWidth / 2), 0))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2 + Me._LineWidth / 2), Me.Height))
                arrPoints1.Add(New PointF(CSng(Me.Width / 2 - Me._LineWidth / 2), Me.Height))
            Case LineDirectionType.DiagonalRightUp
                'LineDirectionType.DiagonalRightUpの場合の処理
                '端点の同士を直線でつなげる
                arrPoints1.Add(New PointF(Me.Width - Me._LineWidth, 0))
                arrPoints1.Add(New PointF(Me.Width + Me._LineWidth, 0))
                arrPoints1.Add(New PointF(0 + Me._LineWidth, Me.Height))
                arrPoints1.Add(New PointF(0 - Me._LineWidth, Me.Height))
            Case LineDirectionType.DiagonalRightDown
                'LineDirectionType.DiagonalRightDownの場合の処理
                '端点の同士を直線でつなげる
                arrPoints1.Add(New PointF(0 - Me._LineWidth, 0))
                arrPoints1.Add(New PointF(0 + Me._LineWidth, 0))
                arrPoints1.Add(New PointF(Me.Width + Me._LineWidth, Me.Height))
                arrPoints1.Add(New PointF(Me.Width - Me._LineWidth, Me.Height))
        End Select

        g.SmoothingMode = SmoothingMode.AntiAlias
        g.PixelOffsetMode = PixelOffsetMode.HighQuality
        ' Central uses a path gradient, light at the band's center and fading to dark at its
        ' edges. Any other value is cast by number to LinearGradientMode, and that brush spans the
        ' whole ClientRectangle, so the band shows only the slice of the dark-to-light ramp that
        ' lies under it.
        If _GradientStyle = GradientStyleType.Central Then
            'グラデーション描画
            Using peGradient As New PathGradientBrush(arrPoints1.ToArray)
                peGradient.CenterColor = _LineColorLight
                ' A single surround color is applied to every vertex of the band.
                peGradient.SurroundColors = New Color() {_LineColorDark}
                'ラインの描画
                g.FillPolygon(peGradient, arrPoints1.ToArray, FillMode.Winding)
            End Using
        Else
            'グラデーション描画
            Using peGradient As New LinearGradientBrush(Me.ClientRectangle, _LineColorDark, _LineColorLight, CType(_GradientStyle, System.Drawing.Drawing2D.LinearGradientMode))
                ' Gamma correction evens out the perceived brightness across the blend.
                peGradient.GammaCorrection = True

                'ラインの描画
                g.FillPolygon(peGradient, arrPoints1.ToArray, FillMode.Winding)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Returns how far DrawLine moves an endpoint toward the line's middle for a given cap, with
    ''' negative values moving it outward. With LineWidth 4, NoAnchor gives -8 and ArrowAnchor 0.
    ''' Suare, Round and Triangle give 2, about how far these caps reach past the endpoint, and any
    ''' other cap gives 4.
    ''' </summary>
    Private Function GetGapLineCapStyle(ByVal style As CapLineStyleType) As Single
        Select Case style
            Case CapLineStyleType.NoAnchor
                Return -_LineWidth * 2
            Case CapLineStyleType.ArrowAnchor
                Return 0
            Case CapLineStyleType.Suare, CapLineStyleType.Round, CapLineStyleType.Triangle
                Return _LineWidth * 0.5
            Case Else
                Return _LineWidth
        End Select
    End Function
End Class
