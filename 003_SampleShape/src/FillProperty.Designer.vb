<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FillProperty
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
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.grpFillStyle = New System.Windows.Forms.GroupBox()
        Me.RectangleShape55 = New Renbeto.FenneRex.RectangleShape()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.RectangleShape54 = New Renbeto.FenneRex.RectangleShape()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.RectangleShape53 = New Renbeto.FenneRex.RectangleShape()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.RectangleShape52 = New Renbeto.FenneRex.RectangleShape()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.RectangleShape51 = New Renbeto.FenneRex.RectangleShape()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.RectangleShape50 = New Renbeto.FenneRex.RectangleShape()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.RectangleShape49 = New Renbeto.FenneRex.RectangleShape()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.RectangleShape48 = New Renbeto.FenneRex.RectangleShape()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.RectangleShape47 = New Renbeto.FenneRex.RectangleShape()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.RectangleShape46 = New Renbeto.FenneRex.RectangleShape()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.RectangleShape45 = New Renbeto.FenneRex.RectangleShape()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.RectangleShape44 = New Renbeto.FenneRex.RectangleShape()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.RectangleShape43 = New Renbeto.FenneRex.RectangleShape()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.RectangleShape42 = New Renbeto.FenneRex.RectangleShape()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RectangleShape41 = New Renbeto.FenneRex.RectangleShape()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RectangleShape40 = New Renbeto.FenneRex.RectangleShape()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RectangleShape39 = New Renbeto.FenneRex.RectangleShape()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.RectangleShape38 = New Renbeto.FenneRex.RectangleShape()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RectangleShape37 = New Renbeto.FenneRex.RectangleShape()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.RectangleShape36 = New Renbeto.FenneRex.RectangleShape()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RectangleShape35 = New Renbeto.FenneRex.RectangleShape()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.RectangleShape34 = New Renbeto.FenneRex.RectangleShape()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RectangleShape33 = New Renbeto.FenneRex.RectangleShape()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RectangleShape32 = New Renbeto.FenneRex.RectangleShape()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RectangleShape31 = New Renbeto.FenneRex.RectangleShape()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RectangleShape30 = New Renbeto.FenneRex.RectangleShape()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RectangleShape29 = New Renbeto.FenneRex.RectangleShape()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.RectangleShape28 = New Renbeto.FenneRex.RectangleShape()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RectangleShape27 = New Renbeto.FenneRex.RectangleShape()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RectangleShape26 = New Renbeto.FenneRex.RectangleShape()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RectangleShape25 = New Renbeto.FenneRex.RectangleShape()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.RectangleShape24 = New Renbeto.FenneRex.RectangleShape()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RectangleShape23 = New Renbeto.FenneRex.RectangleShape()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RectangleShape22 = New Renbeto.FenneRex.RectangleShape()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RectangleShape21 = New Renbeto.FenneRex.RectangleShape()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.RectangleShape20 = New Renbeto.FenneRex.RectangleShape()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RectangleShape19 = New Renbeto.FenneRex.RectangleShape()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.RectangleShape18 = New Renbeto.FenneRex.RectangleShape()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RectangleShape17 = New Renbeto.FenneRex.RectangleShape()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RectangleShape16 = New Renbeto.FenneRex.RectangleShape()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RectangleShape15 = New Renbeto.FenneRex.RectangleShape()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.RectangleShape14 = New Renbeto.FenneRex.RectangleShape()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RectangleShape13 = New Renbeto.FenneRex.RectangleShape()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RectangleShape12 = New Renbeto.FenneRex.RectangleShape()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RectangleShape11 = New Renbeto.FenneRex.RectangleShape()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RectangleShape10 = New Renbeto.FenneRex.RectangleShape()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RectangleShape9 = New Renbeto.FenneRex.RectangleShape()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RectangleShape8 = New Renbeto.FenneRex.RectangleShape()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RectangleShape7 = New Renbeto.FenneRex.RectangleShape()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RectangleShape6 = New Renbeto.FenneRex.RectangleShape()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RectangleShape5 = New Renbeto.FenneRex.RectangleShape()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RectangleShape4 = New Renbeto.FenneRex.RectangleShape()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RectangleShape3 = New Renbeto.FenneRex.RectangleShape()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RectangleShape2 = New Renbeto.FenneRex.RectangleShape()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RectangleShape1 = New Renbeto.FenneRex.RectangleShape()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdFillColor1 = New System.Windows.Forms.Button()
        Me.cmdFillColor2 = New System.Windows.Forms.Button()
        Me.rspColorSample1 = New Renbeto.FenneRex.RectangleShape()
        Me.rspColorSample2 = New Renbeto.FenneRex.RectangleShape()
        Me.cmdChangeColor = New System.Windows.Forms.Button()
        Me.cmdInitColor = New System.Windows.Forms.Button()
        Me.grpFillColor = New System.Windows.Forms.GroupBox()
        Me.grpFillGradientStyle = New System.Windows.Forms.GroupBox()
        Me.RectangleShape56 = New Renbeto.FenneRex.RectangleShape()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RectangleShape57 = New Renbeto.FenneRex.RectangleShape()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.RectangleShape58 = New Renbeto.FenneRex.RectangleShape()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.RectangleShape59 = New Renbeto.FenneRex.RectangleShape()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.RectangleShape60 = New Renbeto.FenneRex.RectangleShape()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.grpFillStyle.SuspendLayout()
        Me.grpFillColor.SuspendLayout()
        Me.grpFillGradientStyle.SuspendLayout()
        Me.SuspendLayout()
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
        'grpFillStyle
        '
        Me.grpFillStyle.Controls.Add(Me.RectangleShape55)
        Me.grpFillStyle.Controls.Add(Me.Label55)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape54)
        Me.grpFillStyle.Controls.Add(Me.Label54)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape53)
        Me.grpFillStyle.Controls.Add(Me.Label53)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape52)
        Me.grpFillStyle.Controls.Add(Me.Label52)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape51)
        Me.grpFillStyle.Controls.Add(Me.Label51)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape50)
        Me.grpFillStyle.Controls.Add(Me.Label50)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape49)
        Me.grpFillStyle.Controls.Add(Me.Label49)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape48)
        Me.grpFillStyle.Controls.Add(Me.Label48)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape47)
        Me.grpFillStyle.Controls.Add(Me.Label47)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape46)
        Me.grpFillStyle.Controls.Add(Me.Label46)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape45)
        Me.grpFillStyle.Controls.Add(Me.Label45)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape44)
        Me.grpFillStyle.Controls.Add(Me.Label44)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape43)
        Me.grpFillStyle.Controls.Add(Me.Label43)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape42)
        Me.grpFillStyle.Controls.Add(Me.Label42)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape41)
        Me.grpFillStyle.Controls.Add(Me.Label41)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape40)
        Me.grpFillStyle.Controls.Add(Me.Label40)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape39)
        Me.grpFillStyle.Controls.Add(Me.Label39)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape38)
        Me.grpFillStyle.Controls.Add(Me.Label38)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape37)
        Me.grpFillStyle.Controls.Add(Me.Label37)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape36)
        Me.grpFillStyle.Controls.Add(Me.Label36)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape35)
        Me.grpFillStyle.Controls.Add(Me.Label35)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape34)
        Me.grpFillStyle.Controls.Add(Me.Label34)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape33)
        Me.grpFillStyle.Controls.Add(Me.Label33)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape32)
        Me.grpFillStyle.Controls.Add(Me.Label32)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape31)
        Me.grpFillStyle.Controls.Add(Me.Label31)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape30)
        Me.grpFillStyle.Controls.Add(Me.Label30)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape29)
        Me.grpFillStyle.Controls.Add(Me.Label29)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape28)
        Me.grpFillStyle.Controls.Add(Me.Label28)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape27)
        Me.grpFillStyle.Controls.Add(Me.Label27)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape26)
        Me.grpFillStyle.Controls.Add(Me.Label26)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape25)
        Me.grpFillStyle.Controls.Add(Me.Label25)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape24)
        Me.grpFillStyle.Controls.Add(Me.Label24)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape23)
        Me.grpFillStyle.Controls.Add(Me.Label23)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape22)
        Me.grpFillStyle.Controls.Add(Me.Label22)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape21)
        Me.grpFillStyle.Controls.Add(Me.Label21)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape20)
        Me.grpFillStyle.Controls.Add(Me.Label20)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape19)
        Me.grpFillStyle.Controls.Add(Me.Label19)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape18)
        Me.grpFillStyle.Controls.Add(Me.Label18)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape17)
        Me.grpFillStyle.Controls.Add(Me.Label17)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape16)
        Me.grpFillStyle.Controls.Add(Me.Label16)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape15)
        Me.grpFillStyle.Controls.Add(Me.Label15)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape14)
        Me.grpFillStyle.Controls.Add(Me.Label14)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape13)
        Me.grpFillStyle.Controls.Add(Me.Label13)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape12)
        Me.grpFillStyle.Controls.Add(Me.Label12)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape11)
        Me.grpFillStyle.Controls.Add(Me.Label11)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape10)
        Me.grpFillStyle.Controls.Add(Me.Label10)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape9)
        Me.grpFillStyle.Controls.Add(Me.Label9)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape8)
        Me.grpFillStyle.Controls.Add(Me.Label8)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape7)
        Me.grpFillStyle.Controls.Add(Me.Label7)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape6)
        Me.grpFillStyle.Controls.Add(Me.Label6)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape5)
        Me.grpFillStyle.Controls.Add(Me.Label5)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape4)
        Me.grpFillStyle.Controls.Add(Me.Label4)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape3)
        Me.grpFillStyle.Controls.Add(Me.Label3)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape2)
        Me.grpFillStyle.Controls.Add(Me.Label2)
        Me.grpFillStyle.Controls.Add(Me.RectangleShape1)
        Me.grpFillStyle.Controls.Add(Me.Label1)
        Me.grpFillStyle.Location = New System.Drawing.Point(12, 170)
        Me.grpFillStyle.Name = "grpFillStyle"
        Me.grpFillStyle.Size = New System.Drawing.Size(850, 460)
        Me.grpFillStyle.TabIndex = 4
        Me.grpFillStyle.TabStop = False
        Me.grpFillStyle.Text = "FillStyle"
        '
        'RectangleShape55
        '
        Me.RectangleShape55.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape55.BorderWidth = 1.0!
        Me.RectangleShape55.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape55.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape55.FillStyle = Renbeto.FenneRex.FillStyleType.SolidDiamond
        Me.RectangleShape55.Location = New System.Drawing.Point(650, 422)
        Me.RectangleShape55.Name = "RectangleShape55"
        Me.RectangleShape55.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape55.TabIndex = 109
        Me.RectangleShape55.TabStop = False
        Me.RectangleShape55.Text = "RectangleShape55"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(648, 408)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 12)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "SolidDiamond"
        '
        'RectangleShape54
        '
        Me.RectangleShape54.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape54.BorderWidth = 1.0!
        Me.RectangleShape54.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape54.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape54.FillStyle = Renbeto.FenneRex.FillStyleType.OutlinedDiamond
        Me.RectangleShape54.Location = New System.Drawing.Point(544, 422)
        Me.RectangleShape54.Name = "RectangleShape54"
        Me.RectangleShape54.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape54.TabIndex = 107
        Me.RectangleShape54.TabStop = False
        Me.RectangleShape54.Text = "RectangleShape54"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(542, 408)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 12)
        Me.Label54.TabIndex = 106
        Me.Label54.Text = "OutlinedDiamond"
        '
        'RectangleShape53
        '
        Me.RectangleShape53.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape53.BorderWidth = 1.0!
        Me.RectangleShape53.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape53.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape53.FillStyle = Renbeto.FenneRex.FillStyleType.LargeCheckerBoard
        Me.RectangleShape53.Location = New System.Drawing.Point(438, 422)
        Me.RectangleShape53.Name = "RectangleShape53"
        Me.RectangleShape53.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape53.TabIndex = 105
        Me.RectangleShape53.TabStop = False
        Me.RectangleShape53.Text = "RectangleShape53"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(436, 396)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 24)
        Me.Label53.TabIndex = 104
        Me.Label53.Text = "LargeChecker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Board"
        '
        'RectangleShape52
        '
        Me.RectangleShape52.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape52.BorderWidth = 1.0!
        Me.RectangleShape52.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape52.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape52.FillStyle = Renbeto.FenneRex.FillStyleType.SmallCheckerBoard
        Me.RectangleShape52.Location = New System.Drawing.Point(332, 422)
        Me.RectangleShape52.Name = "RectangleShape52"
        Me.RectangleShape52.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape52.TabIndex = 103
        Me.RectangleShape52.TabStop = False
        Me.RectangleShape52.Text = "RectangleShape52"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(330, 396)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 24)
        Me.Label52.TabIndex = 102
        Me.Label52.Text = "SmallChecker" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Board"
        '
        'RectangleShape51
        '
        Me.RectangleShape51.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape51.BorderWidth = 1.0!
        Me.RectangleShape51.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape51.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape51.FillStyle = Renbeto.FenneRex.FillStyleType.SmallGrid
        Me.RectangleShape51.Location = New System.Drawing.Point(226, 422)
        Me.RectangleShape51.Name = "RectangleShape51"
        Me.RectangleShape51.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape51.TabIndex = 101
        Me.RectangleShape51.TabStop = False
        Me.RectangleShape51.Text = "RectangleShape51"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(224, 408)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(54, 12)
        Me.Label51.TabIndex = 100
        Me.Label51.Text = "SmallGrid"
        '
        'RectangleShape50
        '
        Me.RectangleShape50.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape50.BorderWidth = 1.0!
        Me.RectangleShape50.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape50.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape50.FillStyle = Renbeto.FenneRex.FillStyleType.Sphere
        Me.RectangleShape50.Location = New System.Drawing.Point(120, 422)
        Me.RectangleShape50.Name = "RectangleShape50"
        Me.RectangleShape50.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape50.TabIndex = 99
        Me.RectangleShape50.TabStop = False
        Me.RectangleShape50.Text = "RectangleShape50"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(118, 408)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(40, 12)
        Me.Label50.TabIndex = 98
        Me.Label50.Text = "Sphere"
        '
        'RectangleShape49
        '
        Me.RectangleShape49.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape49.BorderWidth = 1.0!
        Me.RectangleShape49.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape49.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape49.FillStyle = Renbeto.FenneRex.FillStyleType.Trellis
        Me.RectangleShape49.Location = New System.Drawing.Point(14, 422)
        Me.RectangleShape49.Name = "RectangleShape49"
        Me.RectangleShape49.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape49.TabIndex = 97
        Me.RectangleShape49.TabStop = False
        Me.RectangleShape49.Text = "RectangleShape49"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(12, 408)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 12)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "Trellis"
        '
        'RectangleShape48
        '
        Me.RectangleShape48.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape48.BorderWidth = 1.0!
        Me.RectangleShape48.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape48.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape48.FillStyle = Renbeto.FenneRex.FillStyleType.Shingle
        Me.RectangleShape48.Location = New System.Drawing.Point(756, 358)
        Me.RectangleShape48.Name = "RectangleShape48"
        Me.RectangleShape48.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape48.TabIndex = 95
        Me.RectangleShape48.TabStop = False
        Me.RectangleShape48.Text = "RectangleShape48"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(754, 344)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 12)
        Me.Label48.TabIndex = 94
        Me.Label48.Text = "Shingle"
        '
        'RectangleShape47
        '
        Me.RectangleShape47.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape47.BorderWidth = 1.0!
        Me.RectangleShape47.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape47.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape47.FillStyle = Renbeto.FenneRex.FillStyleType.DottedDiamond
        Me.RectangleShape47.Location = New System.Drawing.Point(650, 358)
        Me.RectangleShape47.Name = "RectangleShape47"
        Me.RectangleShape47.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape47.TabIndex = 93
        Me.RectangleShape47.TabStop = False
        Me.RectangleShape47.Text = "RectangleShape47"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(648, 344)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 12)
        Me.Label47.TabIndex = 92
        Me.Label47.Text = "DottedDiamond"
        '
        'RectangleShape46
        '
        Me.RectangleShape46.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape46.BorderWidth = 1.0!
        Me.RectangleShape46.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape46.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape46.FillStyle = Renbeto.FenneRex.FillStyleType.DottedGrid
        Me.RectangleShape46.Location = New System.Drawing.Point(544, 358)
        Me.RectangleShape46.Name = "RectangleShape46"
        Me.RectangleShape46.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape46.TabIndex = 91
        Me.RectangleShape46.TabStop = False
        Me.RectangleShape46.Text = "RectangleShape46"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(542, 344)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 12)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "DottedGrid"
        '
        'RectangleShape45
        '
        Me.RectangleShape45.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape45.BorderWidth = 1.0!
        Me.RectangleShape45.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape45.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape45.FillStyle = Renbeto.FenneRex.FillStyleType.Divot
        Me.RectangleShape45.Location = New System.Drawing.Point(438, 358)
        Me.RectangleShape45.Name = "RectangleShape45"
        Me.RectangleShape45.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape45.TabIndex = 89
        Me.RectangleShape45.TabStop = False
        Me.RectangleShape45.Text = "RectangleShape45"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(436, 344)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 12)
        Me.Label45.TabIndex = 88
        Me.Label45.Text = "Divot"
        '
        'RectangleShape44
        '
        Me.RectangleShape44.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape44.BorderWidth = 1.0!
        Me.RectangleShape44.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape44.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape44.FillStyle = Renbeto.FenneRex.FillStyleType.Plaid
        Me.RectangleShape44.Location = New System.Drawing.Point(332, 358)
        Me.RectangleShape44.Name = "RectangleShape44"
        Me.RectangleShape44.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape44.TabIndex = 87
        Me.RectangleShape44.TabStop = False
        Me.RectangleShape44.Text = "RectangleShape44"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(330, 344)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(30, 12)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "Plaid"
        '
        'RectangleShape43
        '
        Me.RectangleShape43.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape43.BorderWidth = 1.0!
        Me.RectangleShape43.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape43.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape43.FillStyle = Renbeto.FenneRex.FillStyleType.Weave
        Me.RectangleShape43.Location = New System.Drawing.Point(226, 358)
        Me.RectangleShape43.Name = "RectangleShape43"
        Me.RectangleShape43.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape43.TabIndex = 85
        Me.RectangleShape43.TabStop = False
        Me.RectangleShape43.Text = "RectangleShape43"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(224, 344)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 12)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "Weave"
        '
        'RectangleShape42
        '
        Me.RectangleShape42.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape42.BorderWidth = 1.0!
        Me.RectangleShape42.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape42.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape42.FillStyle = Renbeto.FenneRex.FillStyleType.HorizontalBrick
        Me.RectangleShape42.Location = New System.Drawing.Point(120, 358)
        Me.RectangleShape42.Name = "RectangleShape42"
        Me.RectangleShape42.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape42.TabIndex = 83
        Me.RectangleShape42.TabStop = False
        Me.RectangleShape42.Text = "RectangleShape42"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(118, 344)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(83, 12)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "HorizontalBrick"
        '
        'RectangleShape41
        '
        Me.RectangleShape41.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape41.BorderWidth = 1.0!
        Me.RectangleShape41.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape41.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape41.FillStyle = Renbeto.FenneRex.FillStyleType.DiagonalBrick
        Me.RectangleShape41.Location = New System.Drawing.Point(14, 358)
        Me.RectangleShape41.Name = "RectangleShape41"
        Me.RectangleShape41.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape41.TabIndex = 81
        Me.RectangleShape41.TabStop = False
        Me.RectangleShape41.Text = "RectangleShape41"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 344)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 12)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "DiagonalBrick"
        '
        'RectangleShape40
        '
        Me.RectangleShape40.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape40.BorderWidth = 1.0!
        Me.RectangleShape40.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape40.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape40.FillStyle = Renbeto.FenneRex.FillStyleType.Wave
        Me.RectangleShape40.Location = New System.Drawing.Point(756, 294)
        Me.RectangleShape40.Name = "RectangleShape40"
        Me.RectangleShape40.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape40.TabIndex = 79
        Me.RectangleShape40.TabStop = False
        Me.RectangleShape40.Text = "RectangleShape40"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(754, 280)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 12)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "Wave"
        '
        'RectangleShape39
        '
        Me.RectangleShape39.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape39.BorderWidth = 1.0!
        Me.RectangleShape39.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape39.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape39.FillStyle = Renbeto.FenneRex.FillStyleType.ZigZag
        Me.RectangleShape39.Location = New System.Drawing.Point(650, 294)
        Me.RectangleShape39.Name = "RectangleShape39"
        Me.RectangleShape39.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape39.TabIndex = 77
        Me.RectangleShape39.TabStop = False
        Me.RectangleShape39.Text = "RectangleShape39"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(648, 280)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 12)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "ZigZag"
        '
        'RectangleShape38
        '
        Me.RectangleShape38.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape38.BorderWidth = 1.0!
        Me.RectangleShape38.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape38.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape38.FillStyle = Renbeto.FenneRex.FillStyleType.LargeConfetti
        Me.RectangleShape38.Location = New System.Drawing.Point(544, 294)
        Me.RectangleShape38.Name = "RectangleShape38"
        Me.RectangleShape38.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape38.TabIndex = 75
        Me.RectangleShape38.TabStop = False
        Me.RectangleShape38.Text = "RectangleShape38"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(542, 280)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 12)
        Me.Label38.TabIndex = 74
        Me.Label38.Text = "LargeConfetti"
        '
        'RectangleShape37
        '
        Me.RectangleShape37.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape37.BorderWidth = 1.0!
        Me.RectangleShape37.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape37.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape37.FillStyle = Renbeto.FenneRex.FillStyleType.SmallConfetti
        Me.RectangleShape37.Location = New System.Drawing.Point(438, 294)
        Me.RectangleShape37.Name = "RectangleShape37"
        Me.RectangleShape37.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape37.TabIndex = 73
        Me.RectangleShape37.TabStop = False
        Me.RectangleShape37.Text = "RectangleShape37"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(436, 280)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(74, 12)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "SmallConfetti"
        '
        'RectangleShape36
        '
        Me.RectangleShape36.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape36.BorderWidth = 1.0!
        Me.RectangleShape36.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape36.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape36.FillStyle = Renbeto.FenneRex.FillStyleType.DashedVertical
        Me.RectangleShape36.Location = New System.Drawing.Point(332, 294)
        Me.RectangleShape36.Name = "RectangleShape36"
        Me.RectangleShape36.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape36.TabIndex = 71
        Me.RectangleShape36.TabStop = False
        Me.RectangleShape36.Text = "RectangleShape36"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(330, 280)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 12)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "DashedVertical"
        '
        'RectangleShape35
        '
        Me.RectangleShape35.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape35.BorderWidth = 1.0!
        Me.RectangleShape35.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape35.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape35.FillStyle = Renbeto.FenneRex.FillStyleType.DashedHorizontal
        Me.RectangleShape35.Location = New System.Drawing.Point(226, 294)
        Me.RectangleShape35.Name = "RectangleShape35"
        Me.RectangleShape35.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape35.TabIndex = 69
        Me.RectangleShape35.TabStop = False
        Me.RectangleShape35.Text = "RectangleShape35"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(224, 280)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 12)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "DashedHorizontal"
        '
        'RectangleShape34
        '
        Me.RectangleShape34.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape34.BorderWidth = 1.0!
        Me.RectangleShape34.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape34.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape34.FillStyle = Renbeto.FenneRex.FillStyleType.DashedUpwardDiagonal
        Me.RectangleShape34.Location = New System.Drawing.Point(120, 294)
        Me.RectangleShape34.Name = "RectangleShape34"
        Me.RectangleShape34.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape34.TabIndex = 67
        Me.RectangleShape34.TabStop = False
        Me.RectangleShape34.Text = "RectangleShape34"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(118, 268)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 24)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "DashedUpward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape33
        '
        Me.RectangleShape33.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape33.BorderWidth = 1.0!
        Me.RectangleShape33.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape33.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape33.FillStyle = Renbeto.FenneRex.FillStyleType.DashedDownwardDiagonal
        Me.RectangleShape33.Location = New System.Drawing.Point(14, 294)
        Me.RectangleShape33.Name = "RectangleShape33"
        Me.RectangleShape33.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape33.TabIndex = 65
        Me.RectangleShape33.TabStop = False
        Me.RectangleShape33.Text = "RectangleShape33"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 268)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 24)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "DashedDownward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape32
        '
        Me.RectangleShape32.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape32.BorderWidth = 1.0!
        Me.RectangleShape32.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape32.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape32.FillStyle = Renbeto.FenneRex.FillStyleType.DarkHorizontal
        Me.RectangleShape32.Location = New System.Drawing.Point(756, 230)
        Me.RectangleShape32.Name = "RectangleShape32"
        Me.RectangleShape32.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape32.TabIndex = 63
        Me.RectangleShape32.TabStop = False
        Me.RectangleShape32.Text = "RectangleShape32"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(754, 216)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 12)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "DarkHorizontal"
        '
        'RectangleShape31
        '
        Me.RectangleShape31.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape31.BorderWidth = 1.0!
        Me.RectangleShape31.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape31.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape31.FillStyle = Renbeto.FenneRex.FillStyleType.DarkVertical
        Me.RectangleShape31.Location = New System.Drawing.Point(650, 230)
        Me.RectangleShape31.Name = "RectangleShape31"
        Me.RectangleShape31.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape31.TabIndex = 61
        Me.RectangleShape31.TabStop = False
        Me.RectangleShape31.Text = "RectangleShape31"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(648, 216)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 12)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "DarkVertical"
        '
        'RectangleShape30
        '
        Me.RectangleShape30.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape30.BorderWidth = 1.0!
        Me.RectangleShape30.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape30.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape30.FillStyle = Renbeto.FenneRex.FillStyleType.NarrowVertical
        Me.RectangleShape30.Location = New System.Drawing.Point(544, 230)
        Me.RectangleShape30.Name = "RectangleShape30"
        Me.RectangleShape30.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape30.TabIndex = 59
        Me.RectangleShape30.TabStop = False
        Me.RectangleShape30.Text = "RectangleShape30"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(542, 216)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(81, 12)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "NarrowVertical"
        '
        'RectangleShape29
        '
        Me.RectangleShape29.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape29.BorderWidth = 1.0!
        Me.RectangleShape29.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape29.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape29.FillStyle = Renbeto.FenneRex.FillStyleType.LightHorizontal
        Me.RectangleShape29.Location = New System.Drawing.Point(438, 230)
        Me.RectangleShape29.Name = "RectangleShape29"
        Me.RectangleShape29.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape29.TabIndex = 57
        Me.RectangleShape29.TabStop = False
        Me.RectangleShape29.Text = "RectangleShape29"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(436, 216)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(81, 12)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "LightHorizontal"
        '
        'RectangleShape28
        '
        Me.RectangleShape28.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape28.BorderWidth = 1.0!
        Me.RectangleShape28.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape28.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape28.FillStyle = Renbeto.FenneRex.FillStyleType.LightVertical
        Me.RectangleShape28.Location = New System.Drawing.Point(332, 230)
        Me.RectangleShape28.Name = "RectangleShape28"
        Me.RectangleShape28.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape28.TabIndex = 55
        Me.RectangleShape28.TabStop = False
        Me.RectangleShape28.Text = "RectangleShape28"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(330, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(70, 12)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "LightVertical"
        '
        'RectangleShape27
        '
        Me.RectangleShape27.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape27.BorderWidth = 1.0!
        Me.RectangleShape27.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape27.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape27.FillStyle = Renbeto.FenneRex.FillStyleType.WideUpwardDiagonal
        Me.RectangleShape27.Location = New System.Drawing.Point(226, 230)
        Me.RectangleShape27.Name = "RectangleShape27"
        Me.RectangleShape27.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape27.TabIndex = 53
        Me.RectangleShape27.TabStop = False
        Me.RectangleShape27.Text = "RectangleShape27"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(224, 204)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(67, 24)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "WideUpward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape26
        '
        Me.RectangleShape26.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape26.BorderWidth = 1.0!
        Me.RectangleShape26.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape26.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape26.FillStyle = Renbeto.FenneRex.FillStyleType.WideDownwardDiagonal
        Me.RectangleShape26.Location = New System.Drawing.Point(120, 230)
        Me.RectangleShape26.Name = "RectangleShape26"
        Me.RectangleShape26.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape26.TabIndex = 51
        Me.RectangleShape26.TabStop = False
        Me.RectangleShape26.Text = "RectangleShape26"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(118, 204)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 24)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "WideDownward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape25
        '
        Me.RectangleShape25.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape25.BorderWidth = 1.0!
        Me.RectangleShape25.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape25.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape25.FillStyle = Renbeto.FenneRex.FillStyleType.DarkUpwardDiagonal
        Me.RectangleShape25.Location = New System.Drawing.Point(14, 230)
        Me.RectangleShape25.Name = "RectangleShape25"
        Me.RectangleShape25.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape25.TabIndex = 49
        Me.RectangleShape25.TabStop = False
        Me.RectangleShape25.Text = "RectangleShape25"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 204)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 24)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "DarkUpward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape24
        '
        Me.RectangleShape24.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape24.BorderWidth = 1.0!
        Me.RectangleShape24.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape24.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape24.FillStyle = Renbeto.FenneRex.FillStyleType.DarkDownwardDiagonal
        Me.RectangleShape24.Location = New System.Drawing.Point(756, 166)
        Me.RectangleShape24.Name = "RectangleShape24"
        Me.RectangleShape24.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape24.TabIndex = 47
        Me.RectangleShape24.TabStop = False
        Me.RectangleShape24.Text = "RectangleShape24"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(754, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(81, 24)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "DarkDownward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape23
        '
        Me.RectangleShape23.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape23.BorderWidth = 1.0!
        Me.RectangleShape23.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape23.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape23.FillStyle = Renbeto.FenneRex.FillStyleType.LightUpwardDiagonal
        Me.RectangleShape23.Location = New System.Drawing.Point(650, 166)
        Me.RectangleShape23.Name = "RectangleShape23"
        Me.RectangleShape23.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape23.TabIndex = 45
        Me.RectangleShape23.TabStop = False
        Me.RectangleShape23.Text = "RectangleShape23"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(648, 140)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 24)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "LightUpward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape22
        '
        Me.RectangleShape22.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape22.BorderWidth = 1.0!
        Me.RectangleShape22.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape22.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape22.FillStyle = Renbeto.FenneRex.FillStyleType.LightDownwardDiagonal
        Me.RectangleShape22.Location = New System.Drawing.Point(544, 166)
        Me.RectangleShape22.Name = "RectangleShape22"
        Me.RectangleShape22.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape22.TabIndex = 43
        Me.RectangleShape22.TabStop = False
        Me.RectangleShape22.Text = "RectangleShape22"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(542, 140)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 24)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "LightDownward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagonal"
        '
        'RectangleShape21
        '
        Me.RectangleShape21.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape21.BorderWidth = 1.0!
        Me.RectangleShape21.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape21.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape21.FillStyle = Renbeto.FenneRex.FillStyleType.Percent90
        Me.RectangleShape21.Location = New System.Drawing.Point(438, 166)
        Me.RectangleShape21.Name = "RectangleShape21"
        Me.RectangleShape21.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape21.TabIndex = 41
        Me.RectangleShape21.TabStop = False
        Me.RectangleShape21.Text = "RectangleShape21"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(436, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 12)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Percent90"
        '
        'RectangleShape20
        '
        Me.RectangleShape20.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape20.BorderWidth = 1.0!
        Me.RectangleShape20.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape20.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape20.FillStyle = Renbeto.FenneRex.FillStyleType.Percent80
        Me.RectangleShape20.Location = New System.Drawing.Point(332, 166)
        Me.RectangleShape20.Name = "RectangleShape20"
        Me.RectangleShape20.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape20.TabIndex = 39
        Me.RectangleShape20.TabStop = False
        Me.RectangleShape20.Text = "RectangleShape20"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(330, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 12)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Percent80"
        '
        'RectangleShape19
        '
        Me.RectangleShape19.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape19.BorderWidth = 1.0!
        Me.RectangleShape19.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape19.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape19.FillStyle = Renbeto.FenneRex.FillStyleType.Percent75
        Me.RectangleShape19.Location = New System.Drawing.Point(226, 166)
        Me.RectangleShape19.Name = "RectangleShape19"
        Me.RectangleShape19.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape19.TabIndex = 37
        Me.RectangleShape19.TabStop = False
        Me.RectangleShape19.Text = "RectangleShape19"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(224, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 12)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Percent75"
        '
        'RectangleShape18
        '
        Me.RectangleShape18.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape18.BorderWidth = 1.0!
        Me.RectangleShape18.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape18.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape18.FillStyle = Renbeto.FenneRex.FillStyleType.Percent70
        Me.RectangleShape18.Location = New System.Drawing.Point(120, 166)
        Me.RectangleShape18.Name = "RectangleShape18"
        Me.RectangleShape18.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape18.TabIndex = 35
        Me.RectangleShape18.TabStop = False
        Me.RectangleShape18.Text = "RectangleShape18"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(118, 152)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 12)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Percent70"
        '
        'RectangleShape17
        '
        Me.RectangleShape17.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape17.BorderWidth = 1.0!
        Me.RectangleShape17.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape17.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape17.FillStyle = Renbeto.FenneRex.FillStyleType.Percent60
        Me.RectangleShape17.Location = New System.Drawing.Point(14, 166)
        Me.RectangleShape17.Name = "RectangleShape17"
        Me.RectangleShape17.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape17.TabIndex = 33
        Me.RectangleShape17.TabStop = False
        Me.RectangleShape17.Text = "RectangleShape17"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 152)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 12)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Percent60"
        '
        'RectangleShape16
        '
        Me.RectangleShape16.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape16.BorderWidth = 1.0!
        Me.RectangleShape16.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape16.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape16.FillStyle = Renbeto.FenneRex.FillStyleType.Percent50
        Me.RectangleShape16.Location = New System.Drawing.Point(756, 102)
        Me.RectangleShape16.Name = "RectangleShape16"
        Me.RectangleShape16.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape16.TabIndex = 31
        Me.RectangleShape16.TabStop = False
        Me.RectangleShape16.Text = "RectangleShape16"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(754, 88)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 12)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Percent50"
        '
        'RectangleShape15
        '
        Me.RectangleShape15.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape15.BorderWidth = 1.0!
        Me.RectangleShape15.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape15.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape15.FillStyle = Renbeto.FenneRex.FillStyleType.Percent40
        Me.RectangleShape15.Location = New System.Drawing.Point(650, 102)
        Me.RectangleShape15.Name = "RectangleShape15"
        Me.RectangleShape15.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape15.TabIndex = 29
        Me.RectangleShape15.TabStop = False
        Me.RectangleShape15.Text = "RectangleShape15"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(648, 88)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 12)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Percent40"
        '
        'RectangleShape14
        '
        Me.RectangleShape14.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape14.BorderWidth = 1.0!
        Me.RectangleShape14.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape14.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape14.FillStyle = Renbeto.FenneRex.FillStyleType.Percent30
        Me.RectangleShape14.Location = New System.Drawing.Point(544, 102)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape14.TabIndex = 27
        Me.RectangleShape14.TabStop = False
        Me.RectangleShape14.Text = "RectangleShape14"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(542, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 12)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Percent30"
        '
        'RectangleShape13
        '
        Me.RectangleShape13.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape13.BorderWidth = 1.0!
        Me.RectangleShape13.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape13.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape13.FillStyle = Renbeto.FenneRex.FillStyleType.Percent25
        Me.RectangleShape13.Location = New System.Drawing.Point(438, 102)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape13.TabIndex = 25
        Me.RectangleShape13.TabStop = False
        Me.RectangleShape13.Text = "RectangleShape13"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(436, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 12)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Percent25"
        '
        'RectangleShape12
        '
        Me.RectangleShape12.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape12.BorderWidth = 1.0!
        Me.RectangleShape12.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape12.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape12.FillStyle = Renbeto.FenneRex.FillStyleType.Percent20
        Me.RectangleShape12.Location = New System.Drawing.Point(332, 102)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape12.TabIndex = 23
        Me.RectangleShape12.TabStop = False
        Me.RectangleShape12.Text = "RectangleShape12"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(330, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Percent20"
        '
        'RectangleShape11
        '
        Me.RectangleShape11.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape11.BorderWidth = 1.0!
        Me.RectangleShape11.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape11.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape11.FillStyle = Renbeto.FenneRex.FillStyleType.Percent10
        Me.RectangleShape11.Location = New System.Drawing.Point(226, 102)
        Me.RectangleShape11.Name = "RectangleShape11"
        Me.RectangleShape11.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape11.TabIndex = 21
        Me.RectangleShape11.TabStop = False
        Me.RectangleShape11.Text = "RectangleShape11"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(224, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 12)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Percent10"
        '
        'RectangleShape10
        '
        Me.RectangleShape10.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape10.BorderWidth = 1.0!
        Me.RectangleShape10.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape10.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape10.FillStyle = Renbeto.FenneRex.FillStyleType.Percent05
        Me.RectangleShape10.Location = New System.Drawing.Point(120, 102)
        Me.RectangleShape10.Name = "RectangleShape10"
        Me.RectangleShape10.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape10.TabIndex = 19
        Me.RectangleShape10.TabStop = False
        Me.RectangleShape10.Text = "RectangleShape10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(118, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 12)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Percent05"
        '
        'RectangleShape9
        '
        Me.RectangleShape9.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape9.BorderWidth = 1.0!
        Me.RectangleShape9.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape9.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape9.FillStyle = Renbeto.FenneRex.FillStyleType.DiagonalCross
        Me.RectangleShape9.Location = New System.Drawing.Point(14, 102)
        Me.RectangleShape9.Name = "RectangleShape9"
        Me.RectangleShape9.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape9.TabIndex = 17
        Me.RectangleShape9.TabStop = False
        Me.RectangleShape9.Text = "RectangleShape9"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 12)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "DiagonalCross"
        '
        'RectangleShape8
        '
        Me.RectangleShape8.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape8.BorderWidth = 1.0!
        Me.RectangleShape8.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape8.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape8.FillStyle = Renbeto.FenneRex.FillStyleType.Cross
        Me.RectangleShape8.Location = New System.Drawing.Point(756, 38)
        Me.RectangleShape8.Name = "RectangleShape8"
        Me.RectangleShape8.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape8.TabIndex = 15
        Me.RectangleShape8.TabStop = False
        Me.RectangleShape8.Text = "RectangleShape8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(754, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 12)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Cross"
        '
        'RectangleShape7
        '
        Me.RectangleShape7.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape7.BorderWidth = 1.0!
        Me.RectangleShape7.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape7.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape7.FillStyle = Renbeto.FenneRex.FillStyleType.BackwardDiagonal
        Me.RectangleShape7.Location = New System.Drawing.Point(650, 38)
        Me.RectangleShape7.Name = "RectangleShape7"
        Me.RectangleShape7.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape7.TabIndex = 13
        Me.RectangleShape7.TabStop = False
        Me.RectangleShape7.Text = "RectangleShape7"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(648, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "BackwardDiagonal"
        '
        'RectangleShape6
        '
        Me.RectangleShape6.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape6.BorderWidth = 1.0!
        Me.RectangleShape6.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape6.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape6.FillStyle = Renbeto.FenneRex.FillStyleType.ForwardDiagonal
        Me.RectangleShape6.Location = New System.Drawing.Point(544, 38)
        Me.RectangleShape6.Name = "RectangleShape6"
        Me.RectangleShape6.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape6.TabIndex = 11
        Me.RectangleShape6.TabStop = False
        Me.RectangleShape6.Text = "RectangleShape6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(542, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "ForwardDiagonal"
        '
        'RectangleShape5
        '
        Me.RectangleShape5.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape5.BorderWidth = 1.0!
        Me.RectangleShape5.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape5.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape5.FillStyle = Renbeto.FenneRex.FillStyleType.Vertical
        Me.RectangleShape5.Location = New System.Drawing.Point(438, 38)
        Me.RectangleShape5.Name = "RectangleShape5"
        Me.RectangleShape5.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape5.TabIndex = 9
        Me.RectangleShape5.TabStop = False
        Me.RectangleShape5.Text = "RectangleShape5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(436, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Vertical"
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape4.BorderWidth = 1.0!
        Me.RectangleShape4.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape4.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape4.FillStyle = Renbeto.FenneRex.FillStyleType.Horizontal
        Me.RectangleShape4.Location = New System.Drawing.Point(332, 38)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape4.TabIndex = 7
        Me.RectangleShape4.TabStop = False
        Me.RectangleShape4.Text = "RectangleShape4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(330, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Horizontal"
        '
        'RectangleShape3
        '
        Me.RectangleShape3.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape3.BorderWidth = 1.0!
        Me.RectangleShape3.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape3.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape3.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape3.Location = New System.Drawing.Point(226, 38)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape3.TabIndex = 5
        Me.RectangleShape3.TabStop = False
        Me.RectangleShape3.Text = "RectangleShape3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(224, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Gradient"
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape2.BorderWidth = 1.0!
        Me.RectangleShape2.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape2.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape2.FillStyle = Renbeto.FenneRex.FillStyleType.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(120, 38)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape2.TabIndex = 3
        Me.RectangleShape2.TabStop = False
        Me.RectangleShape2.Text = "RectangleShape2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(118, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Solid"
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape1.BorderWidth = 1.0!
        Me.RectangleShape1.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape1.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape1.Location = New System.Drawing.Point(14, 38)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape1.TabIndex = 1
        Me.RectangleShape1.TabStop = False
        Me.RectangleShape1.Text = "RectangleShape1"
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
        'cmdFillColor1
        '
        Me.cmdFillColor1.Location = New System.Drawing.Point(48, 24)
        Me.cmdFillColor1.Name = "cmdFillColor1"
        Me.cmdFillColor1.Size = New System.Drawing.Size(80, 22)
        Me.cmdFillColor1.TabIndex = 0
        Me.cmdFillColor1.Text = "FillColor1"
        Me.cmdFillColor1.UseVisualStyleBackColor = True
        '
        'cmdFillColor2
        '
        Me.cmdFillColor2.Location = New System.Drawing.Point(48, 52)
        Me.cmdFillColor2.Name = "cmdFillColor2"
        Me.cmdFillColor2.Size = New System.Drawing.Size(80, 22)
        Me.cmdFillColor2.TabIndex = 2
        Me.cmdFillColor2.Text = "FillColor2"
        Me.cmdFillColor2.UseVisualStyleBackColor = True
        '
        'rspColorSample1
        '
        Me.rspColorSample1.BackColor = System.Drawing.Color.Transparent
        Me.rspColorSample1.BorderWidth = 1.0!
        Me.rspColorSample1.FillColor1 = System.Drawing.Color.Red
        Me.rspColorSample1.FillColor2 = System.Drawing.Color.White
        Me.rspColorSample1.FillStyle = Renbeto.FenneRex.FillStyleType.Solid
        Me.rspColorSample1.Location = New System.Drawing.Point(134, 24)
        Me.rspColorSample1.Name = "rspColorSample1"
        Me.rspColorSample1.Size = New System.Drawing.Size(76, 22)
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
        Me.rspColorSample2.FillStyle = Renbeto.FenneRex.FillStyleType.Solid
        Me.rspColorSample2.Location = New System.Drawing.Point(134, 52)
        Me.rspColorSample2.Name = "rspColorSample2"
        Me.rspColorSample2.Size = New System.Drawing.Size(76, 22)
        Me.rspColorSample2.TabIndex = 3
        Me.rspColorSample2.TabStop = False
        Me.rspColorSample2.Text = "RectangleShape57"
        '
        'cmdChangeColor
        '
        Me.cmdChangeColor.Location = New System.Drawing.Point(48, 80)
        Me.cmdChangeColor.Name = "cmdChangeColor"
        Me.cmdChangeColor.Size = New System.Drawing.Size(162, 26)
        Me.cmdChangeColor.TabIndex = 4
        Me.cmdChangeColor.Text = "色変更"
        Me.cmdChangeColor.UseVisualStyleBackColor = True
        '
        'cmdInitColor
        '
        Me.cmdInitColor.Location = New System.Drawing.Point(49, 112)
        Me.cmdInitColor.Name = "cmdInitColor"
        Me.cmdInitColor.Size = New System.Drawing.Size(161, 22)
        Me.cmdInitColor.TabIndex = 5
        Me.cmdInitColor.Text = "初期値に戻す"
        Me.cmdInitColor.UseVisualStyleBackColor = True
        '
        'grpFillColor
        '
        Me.grpFillColor.Controls.Add(Me.cmdFillColor1)
        Me.grpFillColor.Controls.Add(Me.cmdFillColor2)
        Me.grpFillColor.Controls.Add(Me.rspColorSample1)
        Me.grpFillColor.Controls.Add(Me.rspColorSample2)
        Me.grpFillColor.Controls.Add(Me.cmdChangeColor)
        Me.grpFillColor.Controls.Add(Me.cmdInitColor)
        Me.grpFillColor.Location = New System.Drawing.Point(604, 14)
        Me.grpFillColor.Name = "grpFillColor"
        Me.grpFillColor.Size = New System.Drawing.Size(258, 150)
        Me.grpFillColor.TabIndex = 3
        Me.grpFillColor.TabStop = False
        Me.grpFillColor.Text = "FillColor1 / FillColor2"
        '
        'grpFillGradientStyle
        '
        Me.grpFillGradientStyle.Controls.Add(Me.RectangleShape56)
        Me.grpFillGradientStyle.Controls.Add(Me.Label56)
        Me.grpFillGradientStyle.Controls.Add(Me.RectangleShape57)
        Me.grpFillGradientStyle.Controls.Add(Me.Label57)
        Me.grpFillGradientStyle.Controls.Add(Me.RectangleShape58)
        Me.grpFillGradientStyle.Controls.Add(Me.Label58)
        Me.grpFillGradientStyle.Controls.Add(Me.RectangleShape59)
        Me.grpFillGradientStyle.Controls.Add(Me.Label59)
        Me.grpFillGradientStyle.Controls.Add(Me.RectangleShape60)
        Me.grpFillGradientStyle.Controls.Add(Me.Label60)
        Me.grpFillGradientStyle.Location = New System.Drawing.Point(12, 82)
        Me.grpFillGradientStyle.Name = "grpFillGradientStyle"
        Me.grpFillGradientStyle.Size = New System.Drawing.Size(580, 82)
        Me.grpFillGradientStyle.TabIndex = 2
        Me.grpFillGradientStyle.TabStop = False
        Me.grpFillGradientStyle.Text = "FillGradientStyle"
        '
        'RectangleShape56
        '
        Me.RectangleShape56.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape56.BorderWidth = 1.0!
        Me.RectangleShape56.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape56.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape56.FillGradientStyle = Renbeto.FenneRex.GradientStyleType.Central
        Me.RectangleShape56.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape56.Location = New System.Drawing.Point(486, 42)
        Me.RectangleShape56.Name = "RectangleShape56"
        Me.RectangleShape56.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape56.TabIndex = 9
        Me.RectangleShape56.TabStop = False
        Me.RectangleShape56.Text = "RectangleShape56"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(484, 26)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(42, 12)
        Me.Label56.TabIndex = 8
        Me.Label56.Text = "Central"
        '
        'RectangleShape57
        '
        Me.RectangleShape57.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape57.BorderWidth = 1.0!
        Me.RectangleShape57.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape57.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape57.FillGradientStyle = Renbeto.FenneRex.GradientStyleType.BackwardDiagonal
        Me.RectangleShape57.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape57.Location = New System.Drawing.Point(368, 42)
        Me.RectangleShape57.Name = "RectangleShape57"
        Me.RectangleShape57.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape57.TabIndex = 7
        Me.RectangleShape57.TabStop = False
        Me.RectangleShape57.Text = "RectangleShape57"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(366, 26)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(99, 12)
        Me.Label57.TabIndex = 6
        Me.Label57.Text = "BackwardDiagonal"
        '
        'RectangleShape58
        '
        Me.RectangleShape58.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape58.BorderWidth = 1.0!
        Me.RectangleShape58.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape58.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape58.FillGradientStyle = Renbeto.FenneRex.GradientStyleType.ForwardDiagonal
        Me.RectangleShape58.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape58.Location = New System.Drawing.Point(250, 42)
        Me.RectangleShape58.Name = "RectangleShape58"
        Me.RectangleShape58.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape58.TabIndex = 5
        Me.RectangleShape58.TabStop = False
        Me.RectangleShape58.Text = "RectangleShape58"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(248, 26)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 12)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "ForwardDiagonal"
        '
        'RectangleShape59
        '
        Me.RectangleShape59.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape59.BorderWidth = 1.0!
        Me.RectangleShape59.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape59.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape59.FillGradientStyle = Renbeto.FenneRex.GradientStyleType.Vertical
        Me.RectangleShape59.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape59.Location = New System.Drawing.Point(132, 42)
        Me.RectangleShape59.Name = "RectangleShape59"
        Me.RectangleShape59.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape59.TabIndex = 3
        Me.RectangleShape59.TabStop = False
        Me.RectangleShape59.Text = "RectangleShape59"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(130, 26)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(45, 12)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Vertical"
        '
        'RectangleShape60
        '
        Me.RectangleShape60.BackColor = System.Drawing.Color.Transparent
        Me.RectangleShape60.BorderWidth = 1.0!
        Me.RectangleShape60.FillColor1 = System.Drawing.Color.Red
        Me.RectangleShape60.FillColor2 = System.Drawing.Color.White
        Me.RectangleShape60.FillStyle = Renbeto.FenneRex.FillStyleType.Gradient
        Me.RectangleShape60.Location = New System.Drawing.Point(14, 42)
        Me.RectangleShape60.Name = "RectangleShape60"
        Me.RectangleShape60.Size = New System.Drawing.Size(76, 22)
        Me.RectangleShape60.TabIndex = 1
        Me.RectangleShape60.TabStop = False
        Me.RectangleShape60.Text = "RectangleShape60"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 26)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(56, 12)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Horizontal"
        '
        'FillProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 642)
        Me.Controls.Add(Me.grpFillGradientStyle)
        Me.Controls.Add(Me.grpFillColor)
        Me.Controls.Add(Me.grpFillStyle)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "FillProperty"
        Me.Text = "塗りつぶしに関するプロパティ"
        Me.grpFillStyle.ResumeLayout(False)
        Me.grpFillStyle.PerformLayout()
        Me.grpFillColor.ResumeLayout(False)
        Me.grpFillGradientStyle.ResumeLayout(False)
        Me.grpFillGradientStyle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpFillStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RectangleShape2 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape5 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape4 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape3 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape6 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape7 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape9 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape8 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape11 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape10 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape17 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape16 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape15 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape14 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape13 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape12 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape21 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape20 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape19 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape18 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape22 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape30 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape29 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape28 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape27 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape26 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape25 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape24 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape23 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape32 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape31 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape40 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape39 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape38 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape37 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape36 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape35 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape34 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape33 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape44 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape43 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape42 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape41 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape47 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape46 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape45 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape48 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape55 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape54 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape53 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape52 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape51 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape50 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape49 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents cmdFillColor1 As System.Windows.Forms.Button
    Friend WithEvents cmdFillColor2 As System.Windows.Forms.Button
    Friend WithEvents rspColorSample1 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents rspColorSample2 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents cmdChangeColor As System.Windows.Forms.Button
    Friend WithEvents cmdInitColor As System.Windows.Forms.Button
    Friend WithEvents grpFillColor As System.Windows.Forms.GroupBox
    Friend WithEvents grpFillGradientStyle As System.Windows.Forms.GroupBox
    Friend WithEvents RectangleShape56 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape57 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape58 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape59 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape60 As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label60 As System.Windows.Forms.Label
End Class
