<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineShapeProperty
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.grpCapDash = New System.Windows.Forms.GroupBox
        Me.LineShape3 = New Renbeto.FenneRex.LineShape
        Me.Label3 = New System.Windows.Forms.Label
        Me.LineShape2 = New Renbeto.FenneRex.LineShape
        Me.Label2 = New System.Windows.Forms.Label
        Me.LineShape1 = New Renbeto.FenneRex.LineShape
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpCapLineStyle = New System.Windows.Forms.GroupBox
        Me.LineShape11 = New Renbeto.FenneRex.LineShape
        Me.Label11 = New System.Windows.Forms.Label
        Me.LineShape10 = New Renbeto.FenneRex.LineShape
        Me.Label10 = New System.Windows.Forms.Label
        Me.LineShape9 = New Renbeto.FenneRex.LineShape
        Me.Label9 = New System.Windows.Forms.Label
        Me.LineShape8 = New Renbeto.FenneRex.LineShape
        Me.Label8 = New System.Windows.Forms.Label
        Me.LineShape7 = New Renbeto.FenneRex.LineShape
        Me.Label7 = New System.Windows.Forms.Label
        Me.LineShape6 = New Renbeto.FenneRex.LineShape
        Me.Label6 = New System.Windows.Forms.Label
        Me.LineShape5 = New Renbeto.FenneRex.LineShape
        Me.Label5 = New System.Windows.Forms.Label
        Me.LineShape4 = New Renbeto.FenneRex.LineShape
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpGradientStyle = New System.Windows.Forms.GroupBox
        Me.LineShape16 = New Renbeto.FenneRex.LineShape
        Me.Label16 = New System.Windows.Forms.Label
        Me.LineShape14 = New Renbeto.FenneRex.LineShape
        Me.Label14 = New System.Windows.Forms.Label
        Me.LineShape15 = New Renbeto.FenneRex.LineShape
        Me.Label15 = New System.Windows.Forms.Label
        Me.LineShape13 = New Renbeto.FenneRex.LineShape
        Me.Label13 = New System.Windows.Forms.Label
        Me.LineShape12 = New Renbeto.FenneRex.LineShape
        Me.Label12 = New System.Windows.Forms.Label
        Me.grpLineDirection = New System.Windows.Forms.GroupBox
        Me.LineShape29 = New Renbeto.FenneRex.LineShape
        Me.Label29 = New System.Windows.Forms.Label
        Me.LineShape28 = New Renbeto.FenneRex.LineShape
        Me.Label28 = New System.Windows.Forms.Label
        Me.LineShape18 = New Renbeto.FenneRex.LineShape
        Me.Label18 = New System.Windows.Forms.Label
        Me.LineShape17 = New Renbeto.FenneRex.LineShape
        Me.Label17 = New System.Windows.Forms.Label
        Me.grpLineStyle = New System.Windows.Forms.GroupBox
        Me.LineShape27 = New Renbeto.FenneRex.LineShape
        Me.Label27 = New System.Windows.Forms.Label
        Me.LineShape26 = New Renbeto.FenneRex.LineShape
        Me.Label26 = New System.Windows.Forms.Label
        Me.LineShape25 = New Renbeto.FenneRex.LineShape
        Me.Label25 = New System.Windows.Forms.Label
        Me.LineShape24 = New Renbeto.FenneRex.LineShape
        Me.Label24 = New System.Windows.Forms.Label
        Me.LineShape23 = New Renbeto.FenneRex.LineShape
        Me.Label23 = New System.Windows.Forms.Label
        Me.LineShape22 = New Renbeto.FenneRex.LineShape
        Me.Label22 = New System.Windows.Forms.Label
        Me.LineShape21 = New Renbeto.FenneRex.LineShape
        Me.Label21 = New System.Windows.Forms.Label
        Me.LineShape20 = New Renbeto.FenneRex.LineShape
        Me.Label20 = New System.Windows.Forms.Label
        Me.LineShape19 = New Renbeto.FenneRex.LineShape
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.cmdInitColor = New System.Windows.Forms.Button
        Me.cmdChangeColor = New System.Windows.Forms.Button
        Me.rspColorSample2 = New Renbeto.FenneRex.RectangleShape
        Me.rspColorSample1 = New Renbeto.FenneRex.RectangleShape
        Me.cmdLineColorLight = New System.Windows.Forms.Button
        Me.cmdLineColorDark = New System.Windows.Forms.Button
        Me.grpLineColor = New System.Windows.Forms.GroupBox
        Me.grpLineWidth = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.lspLineWidth = New Renbeto.FenneRex.LineShape
        Me.nudLineWidth = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.grpCapDash.SuspendLayout()
        Me.grpCapLineStyle.SuspendLayout()
        Me.grpGradientStyle.SuspendLayout()
        Me.grpLineDirection.SuspendLayout()
        Me.grpLineStyle.SuspendLayout()
        Me.grpLineColor.SuspendLayout()
        Me.grpLineWidth.SuspendLayout()
        CType(Me.nudLineWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(42, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Title"
        '
        'grpCapDash
        '
        Me.grpCapDash.Controls.Add(Me.LineShape3)
        Me.grpCapDash.Controls.Add(Me.Label3)
        Me.grpCapDash.Controls.Add(Me.LineShape2)
        Me.grpCapDash.Controls.Add(Me.Label2)
        Me.grpCapDash.Controls.Add(Me.LineShape1)
        Me.grpCapDash.Controls.Add(Me.Label1)
        Me.grpCapDash.Location = New System.Drawing.Point(244, 78)
        Me.grpCapDash.Name = "grpCapDash"
        Me.grpCapDash.Size = New System.Drawing.Size(580, 52)
        Me.grpCapDash.TabIndex = 4
        Me.grpCapDash.TabStop = False
        Me.grpCapDash.Text = "CapDash"
        '
        'LineShape3
        '
        Me.LineShape3.CapDash = Renbeto.FenneRex.CapDashStyle.Triangle
        Me.LineShape3.LineStyle = Renbeto.FenneRex.LineStyleType.Dash
        Me.LineShape3.LineWidth = 5.0!
        Me.LineShape3.Location = New System.Drawing.Point(386, 18)
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.Size = New System.Drawing.Size(90, 23)
        Me.LineShape3.TabIndex = 5
        Me.LineShape3.TabStop = False
        Me.LineShape3.Text = "LineShape3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(334, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Triangle"
        '
        'LineShape2
        '
        Me.LineShape2.CapDash = Renbeto.FenneRex.CapDashStyle.Round
        Me.LineShape2.LineStyle = Renbeto.FenneRex.LineStyleType.Dash
        Me.LineShape2.LineWidth = 5.0!
        Me.LineShape2.Location = New System.Drawing.Point(214, 18)
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.Size = New System.Drawing.Size(90, 23)
        Me.LineShape2.TabIndex = 3
        Me.LineShape2.TabStop = False
        Me.LineShape2.Text = "LineShape2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Round"
        '
        'LineShape1
        '
        Me.LineShape1.LineStyle = Renbeto.FenneRex.LineStyleType.Dash
        Me.LineShape1.LineWidth = 5.0!
        Me.LineShape1.Location = New System.Drawing.Point(50, 18)
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.Size = New System.Drawing.Size(90, 23)
        Me.LineShape1.TabIndex = 1
        Me.LineShape1.TabStop = False
        Me.LineShape1.Text = "LineShape1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "None"
        '
        'grpCapLineStyle
        '
        Me.grpCapLineStyle.Controls.Add(Me.LineShape11)
        Me.grpCapLineStyle.Controls.Add(Me.Label11)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape10)
        Me.grpCapLineStyle.Controls.Add(Me.Label10)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape9)
        Me.grpCapLineStyle.Controls.Add(Me.Label9)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape8)
        Me.grpCapLineStyle.Controls.Add(Me.Label8)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape7)
        Me.grpCapLineStyle.Controls.Add(Me.Label7)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape6)
        Me.grpCapLineStyle.Controls.Add(Me.Label6)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape5)
        Me.grpCapLineStyle.Controls.Add(Me.Label5)
        Me.grpCapLineStyle.Controls.Add(Me.LineShape4)
        Me.grpCapLineStyle.Controls.Add(Me.Label4)
        Me.grpCapLineStyle.Location = New System.Drawing.Point(244, 136)
        Me.grpCapLineStyle.Name = "grpCapLineStyle"
        Me.grpCapLineStyle.Size = New System.Drawing.Size(580, 104)
        Me.grpCapLineStyle.TabIndex = 5
        Me.grpCapLineStyle.TabStop = False
        Me.grpCapLineStyle.Text = "CapLineStart / CapLineEnd "
        '
        'LineShape11
        '
        Me.LineShape11.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.ArrowAnchor
        Me.LineShape11.CapLineStart = Renbeto.FenneRex.CapLineStyleType.ArrowAnchor
        Me.LineShape11.LineWidth = 5.0!
        Me.LineShape11.Location = New System.Drawing.Point(478, 44)
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.Size = New System.Drawing.Size(90, 23)
        Me.LineShape11.TabIndex = 15
        Me.LineShape11.TabStop = False
        Me.LineShape11.Text = "LineShape11"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(386, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 12)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "ArrowAnchor"
        '
        'LineShape10
        '
        Me.LineShape10.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.DiamondAnchor
        Me.LineShape10.CapLineStart = Renbeto.FenneRex.CapLineStyleType.DiamondAnchor
        Me.LineShape10.LineWidth = 5.0!
        Me.LineShape10.Location = New System.Drawing.Point(478, 18)
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.Size = New System.Drawing.Size(90, 23)
        Me.LineShape10.TabIndex = 13
        Me.LineShape10.TabStop = False
        Me.LineShape10.Text = "LineShape10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(386, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 12)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "DiamondAnchor"
        '
        'LineShape9
        '
        Me.LineShape9.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.RoundAnchor
        Me.LineShape9.CapLineStart = Renbeto.FenneRex.CapLineStyleType.RoundAnchor
        Me.LineShape9.LineWidth = 5.0!
        Me.LineShape9.Location = New System.Drawing.Point(266, 70)
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.Size = New System.Drawing.Size(90, 23)
        Me.LineShape9.TabIndex = 11
        Me.LineShape9.TabStop = False
        Me.LineShape9.Text = "LineShape9"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(184, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 12)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "RoundAnchor"
        '
        'LineShape8
        '
        Me.LineShape8.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.SquareAnchor
        Me.LineShape8.CapLineStart = Renbeto.FenneRex.CapLineStyleType.SquareAnchor
        Me.LineShape8.LineWidth = 5.0!
        Me.LineShape8.Location = New System.Drawing.Point(266, 44)
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.Size = New System.Drawing.Size(90, 23)
        Me.LineShape8.TabIndex = 9
        Me.LineShape8.TabStop = False
        Me.LineShape8.Text = "LineShape8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(184, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "SquareAnchor"
        '
        'LineShape7
        '
        Me.LineShape7.LineWidth = 5.0!
        Me.LineShape7.Location = New System.Drawing.Point(266, 18)
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.Size = New System.Drawing.Size(90, 23)
        Me.LineShape7.TabIndex = 7
        Me.LineShape7.TabStop = False
        Me.LineShape7.Text = "LineShape7"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(184, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "NoAnchor"
        '
        'LineShape6
        '
        Me.LineShape6.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.Triangle
        Me.LineShape6.CapLineStart = Renbeto.FenneRex.CapLineStyleType.Triangle
        Me.LineShape6.LineWidth = 5.0!
        Me.LineShape6.Location = New System.Drawing.Point(64, 70)
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.Size = New System.Drawing.Size(90, 23)
        Me.LineShape6.TabIndex = 5
        Me.LineShape6.TabStop = False
        Me.LineShape6.Text = "LineShape6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Triangle"
        '
        'LineShape5
        '
        Me.LineShape5.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.Round
        Me.LineShape5.CapLineStart = Renbeto.FenneRex.CapLineStyleType.Round
        Me.LineShape5.LineWidth = 5.0!
        Me.LineShape5.Location = New System.Drawing.Point(64, 44)
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.Size = New System.Drawing.Size(90, 23)
        Me.LineShape5.TabIndex = 3
        Me.LineShape5.TabStop = False
        Me.LineShape5.Text = "LineShape5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Round"
        '
        'LineShape4
        '
        Me.LineShape4.CapLineEnd = Renbeto.FenneRex.CapLineStyleType.Suare
        Me.LineShape4.CapLineStart = Renbeto.FenneRex.CapLineStyleType.Suare
        Me.LineShape4.LineWidth = 5.0!
        Me.LineShape4.Location = New System.Drawing.Point(64, 18)
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.Size = New System.Drawing.Size(90, 23)
        Me.LineShape4.TabIndex = 1
        Me.LineShape4.TabStop = False
        Me.LineShape4.Text = "LineShape4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Suare"
        '
        'grpGradientStyle
        '
        Me.grpGradientStyle.Controls.Add(Me.LineShape16)
        Me.grpGradientStyle.Controls.Add(Me.Label16)
        Me.grpGradientStyle.Controls.Add(Me.LineShape14)
        Me.grpGradientStyle.Controls.Add(Me.Label14)
        Me.grpGradientStyle.Controls.Add(Me.LineShape15)
        Me.grpGradientStyle.Controls.Add(Me.Label15)
        Me.grpGradientStyle.Controls.Add(Me.LineShape13)
        Me.grpGradientStyle.Controls.Add(Me.Label13)
        Me.grpGradientStyle.Controls.Add(Me.LineShape12)
        Me.grpGradientStyle.Controls.Add(Me.Label12)
        Me.grpGradientStyle.Location = New System.Drawing.Point(244, 362)
        Me.grpGradientStyle.Name = "grpGradientStyle"
        Me.grpGradientStyle.Size = New System.Drawing.Size(580, 82)
        Me.grpGradientStyle.TabIndex = 7
        Me.grpGradientStyle.TabStop = False
        Me.grpGradientStyle.Text = "GradientStyle"
        '
        'LineShape16
        '
        Me.LineShape16.GradientStyle = Renbeto.FenneRex.GradientStyleType.Central
        Me.LineShape16.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape16.LineWidth = 20.0!
        Me.LineShape16.Location = New System.Drawing.Point(468, 18)
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.Size = New System.Drawing.Size(90, 22)
        Me.LineShape16.TabIndex = 9
        Me.LineShape16.TabStop = False
        Me.LineShape16.Text = "LineShape16"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(420, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 12)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Central"
        '
        'LineShape14
        '
        Me.LineShape14.GradientStyle = Renbeto.FenneRex.GradientStyleType.BackwardDiagonal
        Me.LineShape14.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape14.LineWidth = 20.0!
        Me.LineShape14.Location = New System.Drawing.Point(300, 48)
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.Size = New System.Drawing.Size(90, 22)
        Me.LineShape14.TabIndex = 7
        Me.LineShape14.TabStop = False
        Me.LineShape14.Text = "LineShape14"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(194, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 12)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "BackwardDiagonal"
        '
        'LineShape15
        '
        Me.LineShape15.GradientStyle = Renbeto.FenneRex.GradientStyleType.ForwardDiagonal
        Me.LineShape15.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape15.LineWidth = 20.0!
        Me.LineShape15.Location = New System.Drawing.Point(300, 18)
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.Size = New System.Drawing.Size(90, 22)
        Me.LineShape15.TabIndex = 5
        Me.LineShape15.TabStop = False
        Me.LineShape15.Text = "LineShape15"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(194, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 12)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "ForwardDiagonal"
        '
        'LineShape13
        '
        Me.LineShape13.GradientStyle = Renbeto.FenneRex.GradientStyleType.Vertical
        Me.LineShape13.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape13.LineWidth = 20.0!
        Me.LineShape13.Location = New System.Drawing.Point(74, 48)
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.Size = New System.Drawing.Size(90, 22)
        Me.LineShape13.TabIndex = 3
        Me.LineShape13.TabStop = False
        Me.LineShape13.Text = "LineShape13"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Vertical"
        '
        'LineShape12
        '
        Me.LineShape12.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape12.LineWidth = 20.0!
        Me.LineShape12.Location = New System.Drawing.Point(74, 18)
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.Size = New System.Drawing.Size(90, 22)
        Me.LineShape12.TabIndex = 1
        Me.LineShape12.TabStop = False
        Me.LineShape12.Text = "LineShape12"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Horizontal"
        '
        'grpLineDirection
        '
        Me.grpLineDirection.Controls.Add(Me.LineShape29)
        Me.grpLineDirection.Controls.Add(Me.Label29)
        Me.grpLineDirection.Controls.Add(Me.LineShape28)
        Me.grpLineDirection.Controls.Add(Me.Label28)
        Me.grpLineDirection.Controls.Add(Me.LineShape18)
        Me.grpLineDirection.Controls.Add(Me.Label18)
        Me.grpLineDirection.Controls.Add(Me.LineShape17)
        Me.grpLineDirection.Controls.Add(Me.Label17)
        Me.grpLineDirection.Location = New System.Drawing.Point(244, 246)
        Me.grpLineDirection.Name = "grpLineDirection"
        Me.grpLineDirection.Size = New System.Drawing.Size(580, 110)
        Me.grpLineDirection.TabIndex = 6
        Me.grpLineDirection.TabStop = False
        Me.grpLineDirection.Text = "LineDirection"
        '
        'LineShape29
        '
        Me.LineShape29.LineDirection = Renbeto.FenneRex.LineDirectionType.DiagonalRightDown
        Me.LineShape29.LineWidth = 1.0!
        Me.LineShape29.Location = New System.Drawing.Point(340, 44)
        Me.LineShape29.Name = "LineShape29"
        Me.LineShape29.Size = New System.Drawing.Size(76, 22)
        Me.LineShape29.TabIndex = 7
        Me.LineShape29.TabStop = False
        Me.LineShape29.Text = "LineShape29"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(340, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 12)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "DiagonalRightDown"
        '
        'LineShape28
        '
        Me.LineShape28.LineDirection = Renbeto.FenneRex.LineDirectionType.DiagonalRightUp
        Me.LineShape28.LineWidth = 1.0!
        Me.LineShape28.Location = New System.Drawing.Point(224, 44)
        Me.LineShape28.Name = "LineShape28"
        Me.LineShape28.Size = New System.Drawing.Size(76, 22)
        Me.LineShape28.TabIndex = 5
        Me.LineShape28.TabStop = False
        Me.LineShape28.Text = "LineShape28"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(220, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(90, 12)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "DiagonalRightUp"
        '
        'LineShape18
        '
        Me.LineShape18.LineDirection = Renbeto.FenneRex.LineDirectionType.Vertical
        Me.LineShape18.LineWidth = 1.0!
        Me.LineShape18.Location = New System.Drawing.Point(168, 22)
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.Size = New System.Drawing.Size(23, 76)
        Me.LineShape18.TabIndex = 3
        Me.LineShape18.TabStop = False
        Me.LineShape18.Text = "LineShape18"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(118, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Vertical"
        '
        'LineShape17
        '
        Me.LineShape17.LineWidth = 1.0!
        Me.LineShape17.Location = New System.Drawing.Point(12, 40)
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.Size = New System.Drawing.Size(76, 23)
        Me.LineShape17.TabIndex = 1
        Me.LineShape17.TabStop = False
        Me.LineShape17.Text = "LineShape17"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 12)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Horizontal"
        '
        'grpLineStyle
        '
        Me.grpLineStyle.Controls.Add(Me.LineShape27)
        Me.grpLineStyle.Controls.Add(Me.Label27)
        Me.grpLineStyle.Controls.Add(Me.LineShape26)
        Me.grpLineStyle.Controls.Add(Me.Label26)
        Me.grpLineStyle.Controls.Add(Me.LineShape25)
        Me.grpLineStyle.Controls.Add(Me.Label25)
        Me.grpLineStyle.Controls.Add(Me.LineShape24)
        Me.grpLineStyle.Controls.Add(Me.Label24)
        Me.grpLineStyle.Controls.Add(Me.LineShape23)
        Me.grpLineStyle.Controls.Add(Me.Label23)
        Me.grpLineStyle.Controls.Add(Me.LineShape22)
        Me.grpLineStyle.Controls.Add(Me.Label22)
        Me.grpLineStyle.Controls.Add(Me.LineShape21)
        Me.grpLineStyle.Controls.Add(Me.Label21)
        Me.grpLineStyle.Controls.Add(Me.LineShape20)
        Me.grpLineStyle.Controls.Add(Me.Label20)
        Me.grpLineStyle.Controls.Add(Me.LineShape19)
        Me.grpLineStyle.Controls.Add(Me.Label19)
        Me.grpLineStyle.Location = New System.Drawing.Point(244, 450)
        Me.grpLineStyle.Name = "grpLineStyle"
        Me.grpLineStyle.Size = New System.Drawing.Size(580, 104)
        Me.grpLineStyle.TabIndex = 8
        Me.grpLineStyle.TabStop = False
        Me.grpLineStyle.Text = "LineStyle"
        '
        'LineShape27
        '
        Me.LineShape27.LineStyle = Renbeto.FenneRex.LineStyleType.Gradient
        Me.LineShape27.LineWidth = 4.0!
        Me.LineShape27.Location = New System.Drawing.Point(418, 70)
        Me.LineShape27.Name = "LineShape27"
        Me.LineShape27.Size = New System.Drawing.Size(90, 22)
        Me.LineShape27.TabIndex = 17
        Me.LineShape27.TabStop = False
        Me.LineShape27.Text = "LineShape27"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(364, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 12)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "Gradient"
        '
        'LineShape26
        '
        Me.LineShape26.LineColorDark = System.Drawing.Color.Gray
        Me.LineShape26.LineStyle = Renbeto.FenneRex.LineStyleType.Ridge
        Me.LineShape26.LineWidth = 1.0!
        Me.LineShape26.Location = New System.Drawing.Point(418, 44)
        Me.LineShape26.Name = "LineShape26"
        Me.LineShape26.Size = New System.Drawing.Size(90, 22)
        Me.LineShape26.TabIndex = 15
        Me.LineShape26.TabStop = False
        Me.LineShape26.Text = "LineShape26"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(364, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 12)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Ridge"
        '
        'LineShape25
        '
        Me.LineShape25.LineColorDark = System.Drawing.Color.Gray
        Me.LineShape25.LineStyle = Renbeto.FenneRex.LineStyleType.Groove
        Me.LineShape25.LineWidth = 1.0!
        Me.LineShape25.Location = New System.Drawing.Point(418, 18)
        Me.LineShape25.Name = "LineShape25"
        Me.LineShape25.Size = New System.Drawing.Size(90, 22)
        Me.LineShape25.TabIndex = 13
        Me.LineShape25.TabStop = False
        Me.LineShape25.Text = "LineShape25"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(364, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 12)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "Groove"
        '
        'LineShape24
        '
        Me.LineShape24.LineStyle = Renbeto.FenneRex.LineStyleType.Double
        Me.LineShape24.LineWidth = 3.0!
        Me.LineShape24.Location = New System.Drawing.Point(244, 70)
        Me.LineShape24.Name = "LineShape24"
        Me.LineShape24.Size = New System.Drawing.Size(90, 23)
        Me.LineShape24.TabIndex = 11
        Me.LineShape24.TabStop = False
        Me.LineShape24.Text = "LineShape24"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(170, 76)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 12)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Double"
        '
        'LineShape23
        '
        Me.LineShape23.LineStyle = Renbeto.FenneRex.LineStyleType.DashDotDot
        Me.LineShape23.LineWidth = 2.0!
        Me.LineShape23.Location = New System.Drawing.Point(244, 44)
        Me.LineShape23.Name = "LineShape23"
        Me.LineShape23.Size = New System.Drawing.Size(90, 22)
        Me.LineShape23.TabIndex = 9
        Me.LineShape23.TabStop = False
        Me.LineShape23.Text = "LineShape23"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(170, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 12)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "DashDotDot"
        '
        'LineShape22
        '
        Me.LineShape22.LineStyle = Renbeto.FenneRex.LineStyleType.DashDot
        Me.LineShape22.LineWidth = 2.0!
        Me.LineShape22.Location = New System.Drawing.Point(244, 18)
        Me.LineShape22.Name = "LineShape22"
        Me.LineShape22.Size = New System.Drawing.Size(90, 22)
        Me.LineShape22.TabIndex = 7
        Me.LineShape22.TabStop = False
        Me.LineShape22.Text = "LineShape22"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(170, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 12)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "DashDot"
        '
        'LineShape21
        '
        Me.LineShape21.LineStyle = Renbeto.FenneRex.LineStyleType.Dot
        Me.LineShape21.LineWidth = 2.0!
        Me.LineShape21.Location = New System.Drawing.Point(50, 70)
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.Size = New System.Drawing.Size(90, 22)
        Me.LineShape21.TabIndex = 5
        Me.LineShape21.TabStop = False
        Me.LineShape21.Text = "LineShape21"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 76)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 12)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Dot"
        '
        'LineShape20
        '
        Me.LineShape20.LineStyle = Renbeto.FenneRex.LineStyleType.Dash
        Me.LineShape20.LineWidth = 2.0!
        Me.LineShape20.Location = New System.Drawing.Point(50, 44)
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.Size = New System.Drawing.Size(90, 22)
        Me.LineShape20.TabIndex = 3
        Me.LineShape20.TabStop = False
        Me.LineShape20.Text = "LineShape20"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Dash"
        '
        'LineShape19
        '
        Me.LineShape19.LineWidth = 1.0!
        Me.LineShape19.Location = New System.Drawing.Point(50, 18)
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.Size = New System.Drawing.Size(90, 23)
        Me.LineShape19.TabIndex = 1
        Me.LineShape19.TabStop = False
        Me.LineShape19.Text = "LineShape19"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 12)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Solid"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(12, 46)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(75, 12)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "lblDescription"
        '
        'cmdInitColor
        '
        Me.cmdInitColor.Location = New System.Drawing.Point(24, 112)
        Me.cmdInitColor.Name = "cmdInitColor"
        Me.cmdInitColor.Size = New System.Drawing.Size(168, 22)
        Me.cmdInitColor.TabIndex = 5
        Me.cmdInitColor.Text = "初期値に戻す"
        Me.cmdInitColor.UseVisualStyleBackColor = True
        '
        'cmdChangeColor
        '
        Me.cmdChangeColor.Location = New System.Drawing.Point(24, 80)
        Me.cmdChangeColor.Name = "cmdChangeColor"
        Me.cmdChangeColor.Size = New System.Drawing.Size(168, 26)
        Me.cmdChangeColor.TabIndex = 4
        Me.cmdChangeColor.Text = "色変更"
        Me.cmdChangeColor.UseVisualStyleBackColor = True
        '
        'rspColorSample2
        '
        Me.rspColorSample2.BackColor = System.Drawing.Color.Transparent
        Me.rspColorSample2.BorderWidth = 1.0!
        Me.rspColorSample2.FillColor1 = System.Drawing.Color.White
        Me.rspColorSample2.FillColor2 = System.Drawing.Color.White
        Me.rspColorSample2.FillStyle = Renbeto.FenneRex.FillStyleType.Solid
        Me.rspColorSample2.Location = New System.Drawing.Point(145, 52)
        Me.rspColorSample2.Name = "rspColorSample2"
        Me.rspColorSample2.Size = New System.Drawing.Size(47, 22)
        Me.rspColorSample2.TabIndex = 3
        Me.rspColorSample2.TabStop = False
        Me.rspColorSample2.Text = "ColorSample2"
        '
        'rspColorSample1
        '
        Me.rspColorSample1.BackColor = System.Drawing.Color.Transparent
        Me.rspColorSample1.BorderWidth = 1.0!
        Me.rspColorSample1.FillColor1 = System.Drawing.Color.Black
        Me.rspColorSample1.FillColor2 = System.Drawing.Color.White
        Me.rspColorSample1.FillStyle = Renbeto.FenneRex.FillStyleType.Solid
        Me.rspColorSample1.Location = New System.Drawing.Point(145, 24)
        Me.rspColorSample1.Name = "rspColorSample1"
        Me.rspColorSample1.Size = New System.Drawing.Size(47, 22)
        Me.rspColorSample1.TabIndex = 1
        Me.rspColorSample1.TabStop = False
        Me.rspColorSample1.Text = "RectangleShape56"
        '
        'cmdLineColorLight
        '
        Me.cmdLineColorLight.Location = New System.Drawing.Point(24, 52)
        Me.cmdLineColorLight.Name = "cmdLineColorLight"
        Me.cmdLineColorLight.Size = New System.Drawing.Size(115, 22)
        Me.cmdLineColorLight.TabIndex = 2
        Me.cmdLineColorLight.Text = "LineColorLight"
        Me.cmdLineColorLight.UseVisualStyleBackColor = True
        '
        'cmdLineColorDark
        '
        Me.cmdLineColorDark.Location = New System.Drawing.Point(24, 24)
        Me.cmdLineColorDark.Name = "cmdLineColorDark"
        Me.cmdLineColorDark.Size = New System.Drawing.Size(115, 22)
        Me.cmdLineColorDark.TabIndex = 0
        Me.cmdLineColorDark.Text = "LineColorDark"
        Me.cmdLineColorDark.UseVisualStyleBackColor = True
        '
        'grpLineColor
        '
        Me.grpLineColor.Controls.Add(Me.cmdLineColorDark)
        Me.grpLineColor.Controls.Add(Me.cmdLineColorLight)
        Me.grpLineColor.Controls.Add(Me.rspColorSample1)
        Me.grpLineColor.Controls.Add(Me.cmdInitColor)
        Me.grpLineColor.Controls.Add(Me.rspColorSample2)
        Me.grpLineColor.Controls.Add(Me.cmdChangeColor)
        Me.grpLineColor.Location = New System.Drawing.Point(12, 78)
        Me.grpLineColor.Name = "grpLineColor"
        Me.grpLineColor.Size = New System.Drawing.Size(220, 150)
        Me.grpLineColor.TabIndex = 2
        Me.grpLineColor.TabStop = False
        Me.grpLineColor.Text = "LineColorDark / LineColorLight"
        '
        'grpLineWidth
        '
        Me.grpLineWidth.Controls.Add(Me.Label31)
        Me.grpLineWidth.Controls.Add(Me.lspLineWidth)
        Me.grpLineWidth.Controls.Add(Me.nudLineWidth)
        Me.grpLineWidth.Controls.Add(Me.Label30)
        Me.grpLineWidth.Location = New System.Drawing.Point(12, 234)
        Me.grpLineWidth.Name = "grpLineWidth"
        Me.grpLineWidth.Size = New System.Drawing.Size(220, 122)
        Me.grpLineWidth.TabIndex = 3
        Me.grpLineWidth.TabStop = False
        Me.grpLineWidth.Text = "LineWidth"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(110, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 12)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "(1～31まで)"
        '
        'lspLineWidth
        '
        Me.lspLineWidth.LineWidth = 1.0!
        Me.lspLineWidth.Location = New System.Drawing.Point(14, 60)
        Me.lspLineWidth.Name = "lspLineWidth"
        Me.lspLineWidth.Size = New System.Drawing.Size(192, 33)
        Me.lspLineWidth.TabIndex = 3
        Me.lspLineWidth.TabStop = False
        Me.lspLineWidth.Text = "LineShape30"
        '
        'nudLineWidth
        '
        Me.nudLineWidth.Location = New System.Drawing.Point(48, 20)
        Me.nudLineWidth.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nudLineWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudLineWidth.Name = "nudLineWidth"
        Me.nudLineWidth.Size = New System.Drawing.Size(60, 19)
        Me.nudLineWidth.TabIndex = 1
        Me.nudLineWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 12)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "線幅："
        '
        'LineShapeProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 566)
        Me.Controls.Add(Me.grpLineWidth)
        Me.Controls.Add(Me.grpLineColor)
        Me.Controls.Add(Me.grpCapDash)
        Me.Controls.Add(Me.grpCapLineStyle)
        Me.Controls.Add(Me.grpGradientStyle)
        Me.Controls.Add(Me.grpLineDirection)
        Me.Controls.Add(Me.grpLineStyle)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "LineShapeProperty"
        Me.Text = "LineShapeコントロールのプロパティ"
        Me.grpCapDash.ResumeLayout(False)
        Me.grpCapDash.PerformLayout()
        Me.grpCapLineStyle.ResumeLayout(False)
        Me.grpCapLineStyle.PerformLayout()
        Me.grpGradientStyle.ResumeLayout(False)
        Me.grpGradientStyle.PerformLayout()
        Me.grpLineDirection.ResumeLayout(False)
        Me.grpLineDirection.PerformLayout()
        Me.grpLineStyle.ResumeLayout(False)
        Me.grpLineStyle.PerformLayout()
        Me.grpLineColor.ResumeLayout(False)
        Me.grpLineWidth.ResumeLayout(False)
        Me.grpLineWidth.PerformLayout()
        CType(Me.nudLineWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpCapDash As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Renbeto.FenneRex.LineShape
    Friend WithEvents LineShape2 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LineShape3 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpCapLineStyle As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LineShape4 As Renbeto.FenneRex.LineShape
    Friend WithEvents LineShape5 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LineShape6 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LineShape8 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LineShape7 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LineShape10 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LineShape9 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LineShape11 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents grpGradientStyle As System.Windows.Forms.GroupBox
    Friend WithEvents LineShape12 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LineShape13 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LineShape14 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LineShape15 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LineShape16 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents grpLineDirection As System.Windows.Forms.GroupBox
    Friend WithEvents LineShape18 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LineShape17 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grpLineStyle As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LineShape19 As Renbeto.FenneRex.LineShape
    Friend WithEvents LineShape20 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LineShape21 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LineShape23 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LineShape22 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LineShape24 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LineShape25 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LineShape26 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LineShape27 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents cmdInitColor As System.Windows.Forms.Button
    Friend WithEvents cmdChangeColor As System.Windows.Forms.Button
    Friend WithEvents rspColorSample2 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents rspColorSample1 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents cmdLineColorLight As System.Windows.Forms.Button
    Friend WithEvents cmdLineColorDark As System.Windows.Forms.Button
    Friend WithEvents LineShape29 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LineShape28 As Renbeto.FenneRex.LineShape
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents grpLineColor As System.Windows.Forms.GroupBox
    Friend WithEvents grpLineWidth As System.Windows.Forms.GroupBox
    Friend WithEvents lspLineWidth As Renbeto.FenneRex.LineShape
    Friend WithEvents nudLineWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
End Class
