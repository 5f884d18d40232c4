<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RectangleShape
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
        Me.linkBorderColorDark = New System.Windows.Forms.LinkLabel
        Me.linkBorderColorLight = New System.Windows.Forms.LinkLabel
        Me.linkBorderStyle = New System.Windows.Forms.LinkLabel
        Me.linkBorderWidth = New System.Windows.Forms.LinkLabel
        Me.linkCornerRadius = New System.Windows.Forms.LinkLabel
        Me.linkFillColor1 = New System.Windows.Forms.LinkLabel
        Me.linkFillColor2 = New System.Windows.Forms.LinkLabel
        Me.linkFillGradientStyle = New System.Windows.Forms.LinkLabel
        Me.linkFillStyle = New System.Windows.Forms.LinkLabel
        Me.lblBorderColorDark = New System.Windows.Forms.Label
        Me.lblBorderColorLight = New System.Windows.Forms.Label
        Me.lblBorderStyle = New System.Windows.Forms.Label
        Me.lblBorderWidth = New System.Windows.Forms.Label
        Me.lblCornerRadius = New System.Windows.Forms.Label
        Me.lblFillColor1 = New System.Windows.Forms.Label
        Me.lblFillColor2 = New System.Windows.Forms.Label
        Me.lblFillGradientStyle = New System.Windows.Forms.Label
        Me.lblFillStyle = New System.Windows.Forms.Label
        Me.lblCaution = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(24, 14)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(42, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Title"
        '
        'linkBorderColorDark
        '
        Me.linkBorderColorDark.AutoSize = True
        Me.linkBorderColorDark.Location = New System.Drawing.Point(24, 62)
        Me.linkBorderColorDark.Name = "linkBorderColorDark"
        Me.linkBorderColorDark.Size = New System.Drawing.Size(134, 12)
        Me.linkBorderColorDark.TabIndex = 1
        Me.linkBorderColorDark.TabStop = True
        Me.linkBorderColorDark.Text = "BorderColorDarkプロパティ"
        '
        'linkBorderColorLight
        '
        Me.linkBorderColorLight.AutoSize = True
        Me.linkBorderColorLight.Location = New System.Drawing.Point(24, 112)
        Me.linkBorderColorLight.Name = "linkBorderColorLight"
        Me.linkBorderColorLight.Size = New System.Drawing.Size(135, 12)
        Me.linkBorderColorLight.TabIndex = 2
        Me.linkBorderColorLight.TabStop = True
        Me.linkBorderColorLight.Text = "BorderColorLightプロパティ"
        '
        'linkBorderStyle
        '
        Me.linkBorderStyle.AutoSize = True
        Me.linkBorderStyle.Location = New System.Drawing.Point(24, 164)
        Me.linkBorderStyle.Name = "linkBorderStyle"
        Me.linkBorderStyle.Size = New System.Drawing.Size(109, 12)
        Me.linkBorderStyle.TabIndex = 3
        Me.linkBorderStyle.TabStop = True
        Me.linkBorderStyle.Text = "BorderStyleプロパティ"
        '
        'linkBorderWidth
        '
        Me.linkBorderWidth.AutoSize = True
        Me.linkBorderWidth.Location = New System.Drawing.Point(24, 204)
        Me.linkBorderWidth.Name = "linkBorderWidth"
        Me.linkBorderWidth.Size = New System.Drawing.Size(111, 12)
        Me.linkBorderWidth.TabIndex = 4
        Me.linkBorderWidth.TabStop = True
        Me.linkBorderWidth.Text = "BorderWidthプロパティ"
        '
        'linkCornerRadius
        '
        Me.linkCornerRadius.AutoSize = True
        Me.linkCornerRadius.Location = New System.Drawing.Point(24, 244)
        Me.linkCornerRadius.Name = "linkCornerRadius"
        Me.linkCornerRadius.Size = New System.Drawing.Size(118, 12)
        Me.linkCornerRadius.TabIndex = 5
        Me.linkCornerRadius.TabStop = True
        Me.linkCornerRadius.Text = "CornerRadiusプロパティ"
        '
        'linkFillColor1
        '
        Me.linkFillColor1.AutoSize = True
        Me.linkFillColor1.Location = New System.Drawing.Point(24, 284)
        Me.linkFillColor1.Name = "linkFillColor1"
        Me.linkFillColor1.Size = New System.Drawing.Size(98, 12)
        Me.linkFillColor1.TabIndex = 6
        Me.linkFillColor1.TabStop = True
        Me.linkFillColor1.Text = "FillColor1プロパティ"
        '
        'linkFillColor2
        '
        Me.linkFillColor2.AutoSize = True
        Me.linkFillColor2.Location = New System.Drawing.Point(24, 336)
        Me.linkFillColor2.Name = "linkFillColor2"
        Me.linkFillColor2.Size = New System.Drawing.Size(98, 12)
        Me.linkFillColor2.TabIndex = 7
        Me.linkFillColor2.TabStop = True
        Me.linkFillColor2.Text = "FillColor2プロパティ"
        '
        'linkFillGradientStyle
        '
        Me.linkFillGradientStyle.AutoSize = True
        Me.linkFillGradientStyle.Location = New System.Drawing.Point(24, 388)
        Me.linkFillGradientStyle.Name = "linkFillGradientStyle"
        Me.linkFillGradientStyle.Size = New System.Drawing.Size(134, 12)
        Me.linkFillGradientStyle.TabIndex = 8
        Me.linkFillGradientStyle.TabStop = True
        Me.linkFillGradientStyle.Text = "FillGradientStyleプロパティ"
        '
        'linkFillStyle
        '
        Me.linkFillStyle.AutoSize = True
        Me.linkFillStyle.Location = New System.Drawing.Point(24, 450)
        Me.linkFillStyle.Name = "linkFillStyle"
        Me.linkFillStyle.Size = New System.Drawing.Size(91, 12)
        Me.linkFillStyle.TabIndex = 9
        Me.linkFillStyle.TabStop = True
        Me.linkFillStyle.Text = "FillStyleプロパティ"
        '
        'lblBorderColorDark
        '
        Me.lblBorderColorDark.AutoSize = True
        Me.lblBorderColorDark.Location = New System.Drawing.Point(190, 62)
        Me.lblBorderColorDark.Name = "lblBorderColorDark"
        Me.lblBorderColorDark.Size = New System.Drawing.Size(38, 36)
        Me.lblBorderColorDark.TabIndex = 10
        Me.lblBorderColorDark.Text = "Label1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        '
        'lblBorderColorLight
        '
        Me.lblBorderColorLight.AutoSize = True
        Me.lblBorderColorLight.Location = New System.Drawing.Point(190, 112)
        Me.lblBorderColorLight.Name = "lblBorderColorLight"
        Me.lblBorderColorLight.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderColorLight.TabIndex = 11
        Me.lblBorderColorLight.Text = "Label2"
        '
        'lblBorderStyle
        '
        Me.lblBorderStyle.AutoSize = True
        Me.lblBorderStyle.Location = New System.Drawing.Point(190, 164)
        Me.lblBorderStyle.Name = "lblBorderStyle"
        Me.lblBorderStyle.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderStyle.TabIndex = 12
        Me.lblBorderStyle.Text = "Label3"
        '
        'lblBorderWidth
        '
        Me.lblBorderWidth.AutoSize = True
        Me.lblBorderWidth.Location = New System.Drawing.Point(190, 204)
        Me.lblBorderWidth.Name = "lblBorderWidth"
        Me.lblBorderWidth.Size = New System.Drawing.Size(38, 12)
        Me.lblBorderWidth.TabIndex = 13
        Me.lblBorderWidth.Text = "Label4"
        '
        'lblCornerRadius
        '
        Me.lblCornerRadius.AutoSize = True
        Me.lblCornerRadius.Location = New System.Drawing.Point(190, 244)
        Me.lblCornerRadius.Name = "lblCornerRadius"
        Me.lblCornerRadius.Size = New System.Drawing.Size(38, 12)
        Me.lblCornerRadius.TabIndex = 14
        Me.lblCornerRadius.Text = "Label5"
        '
        'lblFillColor1
        '
        Me.lblFillColor1.AutoSize = True
        Me.lblFillColor1.Location = New System.Drawing.Point(190, 284)
        Me.lblFillColor1.Name = "lblFillColor1"
        Me.lblFillColor1.Size = New System.Drawing.Size(38, 12)
        Me.lblFillColor1.TabIndex = 15
        Me.lblFillColor1.Text = "Label6"
        '
        'lblFillColor2
        '
        Me.lblFillColor2.AutoSize = True
        Me.lblFillColor2.Location = New System.Drawing.Point(190, 336)
        Me.lblFillColor2.Name = "lblFillColor2"
        Me.lblFillColor2.Size = New System.Drawing.Size(38, 12)
        Me.lblFillColor2.TabIndex = 16
        Me.lblFillColor2.Text = "Label7"
        '
        'lblFillGradientStyle
        '
        Me.lblFillGradientStyle.AutoSize = True
        Me.lblFillGradientStyle.Location = New System.Drawing.Point(190, 388)
        Me.lblFillGradientStyle.Name = "lblFillGradientStyle"
        Me.lblFillGradientStyle.Size = New System.Drawing.Size(38, 48)
        Me.lblFillGradientStyle.TabIndex = 17
        Me.lblFillGradientStyle.Text = "Label8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        '
        'lblFillStyle
        '
        Me.lblFillStyle.AutoSize = True
        Me.lblFillStyle.Location = New System.Drawing.Point(190, 450)
        Me.lblFillStyle.Name = "lblFillStyle"
        Me.lblFillStyle.Size = New System.Drawing.Size(38, 24)
        Me.lblFillStyle.TabIndex = 18
        Me.lblFillStyle.Text = "Label9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        '
        'lblCaution
        '
        Me.lblCaution.AutoSize = True
        Me.lblCaution.ForeColor = System.Drawing.Color.Red
        Me.lblCaution.Location = New System.Drawing.Point(24, 492)
        Me.lblCaution.Name = "lblCaution"
        Me.lblCaution.Size = New System.Drawing.Size(56, 12)
        Me.lblCaution.TabIndex = 19
        Me.lblCaution.Text = "lblCaution"
        '
        'RectangleShape
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 566)
        Me.Controls.Add(Me.lblCaution)
        Me.Controls.Add(Me.lblFillStyle)
        Me.Controls.Add(Me.lblFillGradientStyle)
        Me.Controls.Add(Me.lblFillColor2)
        Me.Controls.Add(Me.lblFillColor1)
        Me.Controls.Add(Me.lblCornerRadius)
        Me.Controls.Add(Me.lblBorderWidth)
        Me.Controls.Add(Me.lblBorderStyle)
        Me.Controls.Add(Me.lblBorderColorLight)
        Me.Controls.Add(Me.lblBorderColorDark)
        Me.Controls.Add(Me.linkFillStyle)
        Me.Controls.Add(Me.linkFillGradientStyle)
        Me.Controls.Add(Me.linkFillColor2)
        Me.Controls.Add(Me.linkFillColor1)
        Me.Controls.Add(Me.linkCornerRadius)
        Me.Controls.Add(Me.linkBorderWidth)
        Me.Controls.Add(Me.linkBorderStyle)
        Me.Controls.Add(Me.linkBorderColorLight)
        Me.Controls.Add(Me.linkBorderColorDark)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "RectangleShape"
        Me.Text = "RectangleShapeSample"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents linkBorderColorDark As System.Windows.Forms.LinkLabel
    Friend WithEvents linkBorderColorLight As System.Windows.Forms.LinkLabel
    Friend WithEvents linkBorderStyle As System.Windows.Forms.LinkLabel
    Friend WithEvents linkBorderWidth As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCornerRadius As System.Windows.Forms.LinkLabel
    Friend WithEvents linkFillColor1 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkFillColor2 As System.Windows.Forms.LinkLabel
    Friend WithEvents linkFillGradientStyle As System.Windows.Forms.LinkLabel
    Friend WithEvents linkFillStyle As System.Windows.Forms.LinkLabel
    Friend WithEvents lblBorderColorDark As System.Windows.Forms.Label
    Friend WithEvents lblBorderColorLight As System.Windows.Forms.Label
    Friend WithEvents lblBorderStyle As System.Windows.Forms.Label
    Friend WithEvents lblBorderWidth As System.Windows.Forms.Label
    Friend WithEvents lblCornerRadius As System.Windows.Forms.Label
    Friend WithEvents lblFillColor1 As System.Windows.Forms.Label
    Friend WithEvents lblFillColor2 As System.Windows.Forms.Label
    Friend WithEvents lblFillGradientStyle As System.Windows.Forms.Label
    Friend WithEvents lblFillStyle As System.Windows.Forms.Label
    Friend WithEvents lblCaution As System.Windows.Forms.Label
End Class
