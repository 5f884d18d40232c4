<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BorderProperty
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.grpBorderColor = New System.Windows.Forms.GroupBox
        Me.cmdBorderColorDark = New System.Windows.Forms.Button
        Me.cmdInitColor = New System.Windows.Forms.Button
        Me.cmdBorderColorLight = New System.Windows.Forms.Button
        Me.cmdChangeColor = New System.Windows.Forms.Button
        Me.rspColorSample1 = New Renbeto.FenneRex.RectangleShape
        Me.rspColorSample2 = New Renbeto.FenneRex.RectangleShape
        Me.grpBorderStyle = New System.Windows.Forms.GroupBox
        Me.RectangleShape11 = New Renbeto.FenneRex.RectangleShape
        Me.Label11 = New System.Windows.Forms.Label
        Me.RectangleShape10 = New Renbeto.FenneRex.RectangleShape
        Me.Label10 = New System.Windows.Forms.Label
        Me.RectangleShape9 = New Renbeto.FenneRex.RectangleShape
        Me.Label9 = New System.Windows.Forms.Label
        Me.RectangleShape8 = New Renbeto.FenneRex.RectangleShape
        Me.Label8 = New System.Windows.Forms.Label
        Me.RectangleShape7 = New Renbeto.FenneRex.RectangleShape
        Me.Label7 = New System.Windows.Forms.Label
        Me.RectangleShape6 = New Renbeto.FenneRex.RectangleShape
        Me.Label6 = New System.Windows.Forms.Label
        Me.RectangleShape5 = New Renbeto.FenneRex.RectangleShape
        Me.Label5 = New System.Windows.Forms.Label
        Me.RectangleShape4 = New Renbeto.FenneRex.RectangleShape
        Me.Label4 = New System.Windows.Forms.Label
        Me.RectangleShape3 = New Renbeto.FenneRex.RectangleShape
        Me.Label3 = New System.Windows.Forms.Label
        Me.RectangleShape2 = New Renbeto.FenneRex.RectangleShape
        Me.Label2 = New System.Windows.Forms.Label
        Me.RectangleShape1 = New Renbeto.FenneRex.RectangleShape
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpBorderWidth = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.nudBorderWidth = New System.Windows.Forms.NumericUpDown
        Me.rspSampleBorder = New Renbeto.FenneRex.RectangleShape
        Me.lblBorderWidth = New System.Windows.Forms.Label
        Me.lblBorderStyle = New System.Windows.Forms.Label
        Me.lblBorderColorLight = New System.Windows.Forms.Label
        Me.lblBorderColorDark = New System.Windows.Forms.Label
        Me.lblPropertyName1 = New System.Windows.Forms.Label
        Me.lblPropertyName2 = New System.Windows.Forms.Label
        Me.lblPropertyName3 = New System.Windows.Forms.Label
        Me.lblPropertyName4 = New System.Windows.Forms.Label
        Me.grpBorderColor.SuspendLayout()
        Me.grpBorderStyle.SuspendLayout()
        Me.grpBorderWidth.SuspendLayout()
        CType(Me.nudBorderWidth, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'grpBorderColor
        '
        Me.grpBorderColor.Controls.Add(Me.cmdBorderColorDark)
        Me.grpBorderColor.Controls.Add(Me.cmdInitColor)
        Me.grpBorderColor.Controls.Add(Me.cmdBorderColorLight)
        Me.grpBorderColor.Controls.Add(Me.cmdChangeColor)
        Me.grpBorderColor.Controls.Add(Me.rspColorSample1)
        Me.grpBorderColor.Controls.Add(Me.rspColorSample2)
        Me.grpBorderColor.Location = New System.Drawing.Point(12, 296)
        Me.grpBorderColor.Name = "grpBorderColor"
        Me.grpBorderColor.Size = New System.Drawing.Size(226, 150)
        Me.grpBorderColor.TabIndex = 9
        Me.grpBorderColor.TabStop = False
        Me.grpBorderColor.Text = "BorderColorDark / BorderColorLight"
        '
        'cmdBorderColorDark
        '
        Me.cmdBorderColorDark.Location = New System.Drawing.Point(28, 24)
        Me.cmdBorderColorDark.Name = "cmdBorderColorDark"
        Me.cmdBorderColorDark.Size = New System.Drawing.Size(115, 22)
        Me.cmdBorderColorDark.TabIndex = 0
        Me.cmdBorderColorDark.Text = "BorderColorDark"
        Me.cmdBorderColorDark.UseVisualStyleBackColor = True
        '
        'cmdInitColor
        '
        Me.cmdInitColor.Location = New System.Drawing.Point(28, 112)
        Me.cmdInitColor.Name = "cmdInitColor"
        Me.cmdInitColor.Size = New System.Drawing.Size(168, 22)
        Me.cmdInitColor.TabIndex = 5
        Me.cmdInitColor.Text = "初期値に戻す"
        Me.cmdInitColor.UseVisualStyleBackColor = True
        '
        'cmdBorderColorLight
        '
        Me.cmdBorderColorLight.Location = New System.Drawing.Point(28, 52)
        Me.cmdBorderColorLight.Name = "cmdBorderColorLight"
        Me.cmdBorderColorLight.Size = New System.Drawing.Size(115, 22)
        Me.cmdBorderColorLight.TabIndex = 2
        Me.cmdBorderColorLight.Text = "BorderColorLight"
        Me.cmdBorderColorLight.UseVisualStyleBackColor = True
        '
        'cmdChangeColor
        '
        Me.cmdChangeColor.Location = New System.Drawing.Point(28, 80)
        Me.cmdChangeColor.Name = "cmdChangeColor"
        Me.cmdChangeColor.Size = New System.Drawing.Size(168, 26)
        Me.cmdChangeColor.TabIndex = 4
        Me.cmdChangeColor.Text = "色変更"
        Me.cmdChangeColor.UseVisualStyleBackColor = True
        '
        'rspColorSample1
        '
        Me.rspColorSample1.BackColor = System.Drawing.Color.Transparent
        Me.rspColorSample1.BorderWidth = 1.0!
        Me.rspColorSample1.FillColor1 = System.Drawing.Color.Black
        Me.rspColorSample1.FillColor2 = System.Drawing.Color.White
        Me.rspColorSample1.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.rspColorSample1.Location = New System.Drawing.Point(149, 24)
        Me.rspColorSample1.Name = "rspColorSample1"
        Me.rspColorSample1.Size = New System.Drawing.Size(47, 22)
        Me.rspColorSample1.TabIndex = 1
        Me.rspColorSample1.TabStop = False
        Me.rspColorSample1.Text = "RectangleShape56"
        '
        'rspColorSample2
        '
        Me.rspColorSample2.BackColor = System.Drawing.Color.Transparent
        Me.rspColorSample2.BorderWidth = 1.0!
        Me.rspColorSample2.FillColor1 = System.Drawing.Color.White
        Me.rspColorSample2.FillColor2 = System.Drawing.Color.White
        Me.rspColorSample2.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.rspColorSample2.Location = New System.Drawing.Point(149, 52)
        Me.rspColorSample2.Name = "rspColorSample2"
        Me.rspColorSample2.Size = New System.Drawing.Size(47, 22)
        Me.rspColorSample2.TabIndex = 3
        Me.rspColorSample2.TabStop = False
        Me.rspColorSample2.Text = "RectangleShape57"
        '
        'grpBorderStyle
        '
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape11)
        Me.grpBorderStyle.Controls.Add(Me.Label11)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape10)
        Me.grpBorderStyle.Controls.Add(Me.Label10)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape9)
        Me.grpBorderStyle.Controls.Add(Me.Label9)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape8)
        Me.grpBorderStyle.Controls.Add(Me.Label8)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape7)
        Me.grpBorderStyle.Controls.Add(Me.Label7)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape6)
        Me.grpBorderStyle.Controls.Add(Me.Label6)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape5)
        Me.grpBorderStyle.Controls.Add(Me.Label5)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape4)
        Me.grpBorderStyle.Controls.Add(Me.Label4)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape3)
        Me.grpBorderStyle.Controls.Add(Me.Label3)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape2)
        Me.grpBorderStyle.Controls.Add(Me.Label2)
        Me.grpBorderStyle.Controls.Add(Me.RectangleShape1)
        Me.grpBorderStyle.Controls.Add(Me.Label1)
        Me.grpBorderStyle.Location = New System.Drawing.Point(12, 452)
        Me.grpBorderStyle.Name = "grpBorderStyle"
        Me.grpBorderStyle.Size = New System.Drawing.Size(494, 146)
        Me.grpBorderStyle.TabIndex = 11
        Me.grpBorderStyle.TabStop = False
        Me.grpBorderStyle.Text = "BorderStyle"
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape11.BorderStyle = CType(9, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape11.BorderWidth = 2.0!
        Me.RectangleShape11.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape11.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape11.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape11.Location = New System.Drawing.Point(402, 76)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape11.TabIndex = 21
        Me.RectangleShape11.TabStop = False
        Me.RectangleShape11.Text = "RectangleShape11"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(354, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 12)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Outset"
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape10.BorderStyle = CType(8, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape10.BorderWidth = 2.0!
        Me.RectangleShape10.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape10.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape10.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape10.Location = New System.Drawing.Point(402, 48)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape10.TabIndex = 19
        Me.RectangleShape10.TabStop = False
        Me.RectangleShape10.Text = "RectangleShape10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(354, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 12)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Inset"
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape9.BorderStyle = CType(7, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape9.BorderWidth = 2.0!
        Me.RectangleShape9.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape9.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape9.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape9.Location = New System.Drawing.Point(402, 20)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape9.TabIndex = 17
        Me.RectangleShape9.TabStop = False
        Me.RectangleShape9.Text = "RectangleShape9"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(354, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 12)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Ridge"
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape8.BorderStyle = CType(6, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape8.BorderWidth = 2.0!
        Me.RectangleShape8.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape8.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape8.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape8.Location = New System.Drawing.Point(242, 108)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape8.TabIndex = 15
        Me.RectangleShape8.TabStop = False
        Me.RectangleShape8.Text = "RectangleShape8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(168, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 12)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Groove"
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape7.BorderStyle = CType(5, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape7.BorderWidth = 3.0!
        Me.RectangleShape7.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape7.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape7.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape7.Location = New System.Drawing.Point(242, 80)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape7.TabIndex = 13
        Me.RectangleShape7.TabStop = False
        Me.RectangleShape7.Text = "RectangleShape7"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(168, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Double"
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape6.BorderStyle = CType(4, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape6.BorderWidth = 2.0!
        Me.RectangleShape6.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape6.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape6.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape6.Location = New System.Drawing.Point(242, 52)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape6.TabIndex = 11
        Me.RectangleShape6.TabStop = False
        Me.RectangleShape6.Text = "RectangleShape6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(168, 58)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "DashDotDot"
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape5.BorderStyle = CType(3, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape5.BorderWidth = 2.0!
        Me.RectangleShape5.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape5.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape5.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape5.Location = New System.Drawing.Point(242, 24)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape5.TabIndex = 9
        Me.RectangleShape5.TabStop = False
        Me.RectangleShape5.Text = "RectangleShape5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(168, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "DashDot"
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape4.BorderStyle = CType(2, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape4.BorderWidth = 2.0!
        Me.RectangleShape4.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape4.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape4.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape4.Location = New System.Drawing.Point(56, 108)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape4.TabIndex = 7
        Me.RectangleShape4.TabStop = False
        Me.RectangleShape4.Text = "RectangleShape4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Dot"
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape3.BorderStyle = CType(1, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape3.BorderWidth = 2.0!
        Me.RectangleShape3.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape3.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape3.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape3.Location = New System.Drawing.Point(56, 80)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape3.TabIndex = 5
        Me.RectangleShape3.TabStop = False
        Me.RectangleShape3.Text = "RectangleShape3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Dash"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderWidth = 1.0!
        Me.RectangleShape2.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape2.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape2.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape2.Location = New System.Drawing.Point(56, 52)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape2.TabIndex = 3
        Me.RectangleShape2.TabStop = False
        Me.RectangleShape2.Text = "RectangleShape2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Solid"
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.BorderStyle = CType(-1, Renbeto.FenneRex.BorderStyleType)
        Me.RectangleShape1.BorderWidth = 1.0!
        Me.RectangleShape1.FillColor1 = System.Drawing.Color.Orange
        Me.RectangleShape1.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape1.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.RectangleShape1.Location = New System.Drawing.Point(56, 24)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape1.TabIndex = 1
        Me.RectangleShape1.TabStop = False
        Me.RectangleShape1.Text = "RectangleShape1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "None"
        '
        'grpBorderWidth
        '
        Me.grpBorderWidth.Controls.Add(Me.Label13)
        Me.grpBorderWidth.Controls.Add(Me.Label12)
        Me.grpBorderWidth.Controls.Add(Me.nudBorderWidth)
        Me.grpBorderWidth.Controls.Add(Me.rspSampleBorder)
        Me.grpBorderWidth.Location = New System.Drawing.Point(250, 296)
        Me.grpBorderWidth.Name = "grpBorderWidth"
        Me.grpBorderWidth.Size = New System.Drawing.Size(256, 150)
        Me.grpBorderWidth.TabIndex = 10
        Me.grpBorderWidth.TabStop = False
        Me.grpBorderWidth.Text = "BorderWidth"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(160, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "(1.0～20.0まで)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(65, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "枠線の太さ："
        '
        'nudBorderWidth
        '
        Me.nudBorderWidth.DecimalPlaces = 1
        Me.nudBorderWidth.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.nudBorderWidth.Location = New System.Drawing.Point(86, 20)
        Me.nudBorderWidth.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudBorderWidth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBorderWidth.Name = "nudBorderWidth"
        Me.nudBorderWidth.Size = New System.Drawing.Size(72, 19)
        Me.nudBorderWidth.TabIndex = 1
        Me.nudBorderWidth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rspSampleBorder
        '
        Me.rspSampleBorder.BackColor = System.Drawing.Color.Transparent
        Me.rspSampleBorder.BorderWidth = 1.0!
        Me.rspSampleBorder.FillColor1 = System.Drawing.Color.Orange
        Me.rspSampleBorder.FillColor2 = System.Drawing.Color.White
        Me.rspSampleBorder.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.rspSampleBorder.Location = New System.Drawing.Point(26, 50)
        Me.rspSampleBorder.Name = "rspSampleBorder"
        Me.rspSampleBorder.Size = New System.Drawing.Size(200, 84)
        Me.rspSampleBorder.TabIndex = 3
        Me.rspSampleBorder.TabStop = False
        Me.rspSampleBorder.Text = "RectangleShape17"
        '
        'lblBorderWidth
        '
        Me.lblBorderWidth.AutoSize = True
        Me.lblBorderWidth.Location = New System.Drawing.Point(12, 254)
        Me.lblBorderWidth.Name = "lblBorderWidth"
        Me.lblBorderWidth.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderWidth.TabIndex = 8
        Me.lblBorderWidth.Text = "Label4"
        '
        'lblBorderStyle
        '
        Me.lblBorderStyle.AutoSize = True
        Me.lblBorderStyle.Location = New System.Drawing.Point(12, 198)
        Me.lblBorderStyle.Name = "lblBorderStyle"
        Me.lblBorderStyle.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderStyle.TabIndex = 6
        Me.lblBorderStyle.Text = "Label3"
        '
        'lblBorderColorLight
        '
        Me.lblBorderColorLight.AutoSize = True
        Me.lblBorderColorLight.Location = New System.Drawing.Point(12, 130)
        Me.lblBorderColorLight.Name = "lblBorderColorLight"
        Me.lblBorderColorLight.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderColorLight.TabIndex = 4
        Me.lblBorderColorLight.Text = "Label2"
        '
        'lblBorderColorDark
        '
        Me.lblBorderColorDark.AutoSize = True
        Me.lblBorderColorDark.Location = New System.Drawing.Point(12, 62)
        Me.lblBorderColorDark.Name = "lblBorderColorDark"
        Me.lblBorderColorDark.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderColorDark.TabIndex = 2
        Me.lblBorderColorDark.Text = "Label1"
        '
        'lblPropertyName1
        '
        Me.lblPropertyName1.AutoSize = True
        Me.lblPropertyName1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPropertyName1.Location = New System.Drawing.Point(12, 46)
        Me.lblPropertyName1.Name = "lblPropertyName1"
        Me.lblPropertyName1.Size = New System.Drawing.Size(96, 12)
        Me.lblPropertyName1.TabIndex = 1
        Me.lblPropertyName1.Text = "PropertyName1"
        '
        'lblPropertyName2
        '
        Me.lblPropertyName2.AutoSize = True
        Me.lblPropertyName2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPropertyName2.Location = New System.Drawing.Point(12, 114)
        Me.lblPropertyName2.Name = "lblPropertyName2"
        Me.lblPropertyName2.Size = New System.Drawing.Size(96, 12)
        Me.lblPropertyName2.TabIndex = 3
        Me.lblPropertyName2.Text = "PropertyName2"
        '
        'lblPropertyName3
        '
        Me.lblPropertyName3.AutoSize = True
        Me.lblPropertyName3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPropertyName3.Location = New System.Drawing.Point(12, 182)
        Me.lblPropertyName3.Name = "lblPropertyName3"
        Me.lblPropertyName3.Size = New System.Drawing.Size(96, 12)
        Me.lblPropertyName3.TabIndex = 5
        Me.lblPropertyName3.Text = "PropertyName3"
        '
        'lblPropertyName4
        '
        Me.lblPropertyName4.AutoSize = True
        Me.lblPropertyName4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPropertyName4.Location = New System.Drawing.Point(10, 238)
        Me.lblPropertyName4.Name = "lblPropertyName4"
        Me.lblPropertyName4.Size = New System.Drawing.Size(96, 12)
        Me.lblPropertyName4.TabIndex = 7
        Me.lblPropertyName4.Text = "PropertyName4"
        '
        'BorderProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 610)
        Me.Controls.Add(Me.lblPropertyName4)
        Me.Controls.Add(Me.lblPropertyName3)
        Me.Controls.Add(Me.lblPropertyName2)
        Me.Controls.Add(Me.lblPropertyName1)
        Me.Controls.Add(Me.lblBorderWidth)
        Me.Controls.Add(Me.lblBorderStyle)
        Me.Controls.Add(Me.lblBorderColorLight)
        Me.Controls.Add(Me.lblBorderColorDark)
        Me.Controls.Add(Me.grpBorderWidth)
        Me.Controls.Add(Me.grpBorderColor)
        Me.Controls.Add(Me.grpBorderStyle)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "BorderProperty"
        Me.Text = "枠線に関するプロパティ"
        Me.grpBorderColor.ResumeLayout(False)
        Me.grpBorderStyle.ResumeLayout(False)
        Me.grpBorderStyle.PerformLayout()
        Me.grpBorderWidth.ResumeLayout(False)
        Me.grpBorderWidth.PerformLayout()
        CType(Me.nudBorderWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpBorderColor As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBorderColorDark As System.Windows.Forms.Button
    Friend WithEvents cmdInitColor As System.Windows.Forms.Button
    Friend WithEvents cmdBorderColorLight As System.Windows.Forms.Button
    Friend WithEvents cmdChangeColor As System.Windows.Forms.Button
    Friend WithEvents rspColorSample1 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents rspColorSample2 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents grpBorderStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RectangleShape11 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape10 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape9 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape8 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape7 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape6 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape5 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape2 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpBorderWidth As System.Windows.Forms.GroupBox
    Friend WithEvents nudBorderWidth As System.Windows.Forms.NumericUpDown
    Friend WithEvents rspSampleBorder As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblBorderWidth As System.Windows.Forms.Label
    Friend WithEvents lblBorderStyle As System.Windows.Forms.Label
    Friend WithEvents lblBorderColorLight As System.Windows.Forms.Label
    Friend WithEvents lblBorderColorDark As System.Windows.Forms.Label
    Friend WithEvents lblPropertyName1 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyName2 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyName3 As System.Windows.Forms.Label
    Friend WithEvents lblPropertyName4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
