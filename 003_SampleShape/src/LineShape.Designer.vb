<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LineShape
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
        Me.lblLineWidth = New System.Windows.Forms.Label
        Me.lblLineStyle = New System.Windows.Forms.Label
        Me.lblLineDirection = New System.Windows.Forms.Label
        Me.lblLineColorLight = New System.Windows.Forms.Label
        Me.lblLineColorDark = New System.Windows.Forms.Label
        Me.lblGradientStyle = New System.Windows.Forms.Label
        Me.lblCapLineStart = New System.Windows.Forms.Label
        Me.lblCapLineEnd = New System.Windows.Forms.Label
        Me.lblCapDash = New System.Windows.Forms.Label
        Me.linkLineWidth = New System.Windows.Forms.LinkLabel
        Me.linkLineStyle = New System.Windows.Forms.LinkLabel
        Me.linkLineDirection = New System.Windows.Forms.LinkLabel
        Me.linkLineColorLight = New System.Windows.Forms.LinkLabel
        Me.linkLineColorDark = New System.Windows.Forms.LinkLabel
        Me.linkGradientStyle = New System.Windows.Forms.LinkLabel
        Me.linkCapLineStart = New System.Windows.Forms.LinkLabel
        Me.linkCapLineEnd = New System.Windows.Forms.LinkLabel
        Me.linkCapDash = New System.Windows.Forms.LinkLabel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblCaution = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblLineWidth
        '
        Me.lblLineWidth.AutoSize = True
        Me.lblLineWidth.Location = New System.Drawing.Point(176, 440)
        Me.lblLineWidth.Name = "lblLineWidth"
        Me.lblLineWidth.Size = New System.Drawing.Size(38, 12)
        Me.lblLineWidth.TabIndex = 18
        Me.lblLineWidth.Text = "Label9"
        '
        'lblLineStyle
        '
        Me.lblLineStyle.AutoSize = True
        Me.lblLineStyle.Location = New System.Drawing.Point(176, 400)
        Me.lblLineStyle.Name = "lblLineStyle"
        Me.lblLineStyle.Size = New System.Drawing.Size(38, 12)
        Me.lblLineStyle.TabIndex = 16
        Me.lblLineStyle.Text = "Label8"
        '
        'lblLineDirection
        '
        Me.lblLineDirection.AutoSize = True
        Me.lblLineDirection.Location = New System.Drawing.Point(176, 360)
        Me.lblLineDirection.Name = "lblLineDirection"
        Me.lblLineDirection.Size = New System.Drawing.Size(38, 12)
        Me.lblLineDirection.TabIndex = 14
        Me.lblLineDirection.Text = "Label7"
        '
        'lblLineColorLight
        '
        Me.lblLineColorLight.AutoSize = True
        Me.lblLineColorLight.Location = New System.Drawing.Point(176, 308)
        Me.lblLineColorLight.Name = "lblLineColorLight"
        Me.lblLineColorLight.Size = New System.Drawing.Size(38, 12)
        Me.lblLineColorLight.TabIndex = 12
        Me.lblLineColorLight.Text = "Label6"
        '
        'lblLineColorDark
        '
        Me.lblLineColorDark.AutoSize = True
        Me.lblLineColorDark.Location = New System.Drawing.Point(176, 268)
        Me.lblLineColorDark.Name = "lblLineColorDark"
        Me.lblLineColorDark.Size = New System.Drawing.Size(38, 12)
        Me.lblLineColorDark.TabIndex = 10
        Me.lblLineColorDark.Text = "Label5"
        '
        'lblGradientStyle
        '
        Me.lblGradientStyle.AutoSize = True
        Me.lblGradientStyle.Location = New System.Drawing.Point(176, 202)
        Me.lblGradientStyle.Name = "lblGradientStyle"
        Me.lblGradientStyle.Size = New System.Drawing.Size(38, 48)
        Me.lblGradientStyle.TabIndex = 8
        Me.lblGradientStyle.Text = "Label4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n" &
            "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        '
        'lblCapLineStart
        '
        Me.lblCapLineStart.AutoSize = True
        Me.lblCapLineStart.Location = New System.Drawing.Point(176, 152)
        Me.lblCapLineStart.Name = "lblCapLineStart"
        Me.lblCapLineStart.Size = New System.Drawing.Size(38, 12)
        Me.lblCapLineStart.TabIndex = 6
        Me.lblCapLineStart.Text = "Label3"
        '
        'lblCapLineEnd
        '
        Me.lblCapLineEnd.AutoSize = True
        Me.lblCapLineEnd.Location = New System.Drawing.Point(176, 102)
        Me.lblCapLineEnd.Name = "lblCapLineEnd"
        Me.lblCapLineEnd.Size = New System.Drawing.Size(38, 12)
        Me.lblCapLineEnd.TabIndex = 4
        Me.lblCapLineEnd.Text = "Label2"
        '
        'lblCapDash
        '
        Me.lblCapDash.AutoSize = True
        Me.lblCapDash.Location = New System.Drawing.Point(176, 62)
        Me.lblCapDash.Name = "lblCapDash"
        Me.lblCapDash.Size = New System.Drawing.Size(38, 12)
        Me.lblCapDash.TabIndex = 2
        Me.lblCapDash.Text = "Label1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'linkLineWidth
        '
        Me.linkLineWidth.AutoSize = True
        Me.linkLineWidth.Location = New System.Drawing.Point(23, 440)
        Me.linkLineWidth.Name = "linkLineWidth"
        Me.linkLineWidth.Size = New System.Drawing.Size(98, 12)
        Me.linkLineWidth.TabIndex = 17
        Me.linkLineWidth.TabStop = True
        Me.linkLineWidth.Text = "LineWidthプロパティ"
        '
        'linkLineStyle
        '
        Me.linkLineStyle.AutoSize = True
        Me.linkLineStyle.Location = New System.Drawing.Point(24, 400)
        Me.linkLineStyle.Name = "linkLineStyle"
        Me.linkLineStyle.Size = New System.Drawing.Size(96, 12)
        Me.linkLineStyle.TabIndex = 15
        Me.linkLineStyle.TabStop = True
        Me.linkLineStyle.Text = "LineStyleプロパティ"
        '
        'linkLineDirection
        '
        Me.linkLineDirection.AutoSize = True
        Me.linkLineDirection.Location = New System.Drawing.Point(24, 360)
        Me.linkLineDirection.Name = "linkLineDirection"
        Me.linkLineDirection.Size = New System.Drawing.Size(116, 12)
        Me.linkLineDirection.TabIndex = 13
        Me.linkLineDirection.TabStop = True
        Me.linkLineDirection.Text = "LineDirectionプロパティ"
        '
        'linkLineColorLight
        '
        Me.linkLineColorLight.AutoSize = True
        Me.linkLineColorLight.Location = New System.Drawing.Point(24, 308)
        Me.linkLineColorLight.Name = "linkLineColorLight"
        Me.linkLineColorLight.Size = New System.Drawing.Size(122, 12)
        Me.linkLineColorLight.TabIndex = 11
        Me.linkLineColorLight.TabStop = True
        Me.linkLineColorLight.Text = "LineColorLightプロパティ"
        '
        'linkLineColorDark
        '
        Me.linkLineColorDark.AutoSize = True
        Me.linkLineColorDark.Location = New System.Drawing.Point(24, 268)
        Me.linkLineColorDark.Name = "linkLineColorDark"
        Me.linkLineColorDark.Size = New System.Drawing.Size(121, 12)
        Me.linkLineColorDark.TabIndex = 9
        Me.linkLineColorDark.TabStop = True
        Me.linkLineColorDark.Text = "LineColorDarkプロパティ"
        '
        'linkGradientStyle
        '
        Me.linkGradientStyle.AutoSize = True
        Me.linkGradientStyle.Location = New System.Drawing.Point(24, 202)
        Me.linkGradientStyle.Name = "linkGradientStyle"
        Me.linkGradientStyle.Size = New System.Drawing.Size(118, 12)
        Me.linkGradientStyle.TabIndex = 7
        Me.linkGradientStyle.TabStop = True
        Me.linkGradientStyle.Text = "GradientStyleプロパティ"
        '
        'linkCapLineStart
        '
        Me.linkCapLineStart.AutoSize = True
        Me.linkCapLineStart.Location = New System.Drawing.Point(24, 152)
        Me.linkCapLineStart.Name = "linkCapLineStart"
        Me.linkCapLineStart.Size = New System.Drawing.Size(115, 12)
        Me.linkCapLineStart.TabIndex = 5
        Me.linkCapLineStart.TabStop = True
        Me.linkCapLineStart.Text = "CapLineStartプロパティ"
        '
        'linkCapLineEnd
        '
        Me.linkCapLineEnd.AutoSize = True
        Me.linkCapLineEnd.Location = New System.Drawing.Point(24, 102)
        Me.linkCapLineEnd.Name = "linkCapLineEnd"
        Me.linkCapLineEnd.Size = New System.Drawing.Size(109, 12)
        Me.linkCapLineEnd.TabIndex = 3
        Me.linkCapLineEnd.TabStop = True
        Me.linkCapLineEnd.Text = "CapLineEndプロパティ"
        '
        'linkCapDash
        '
        Me.linkCapDash.AutoSize = True
        Me.linkCapDash.Location = New System.Drawing.Point(24, 62)
        Me.linkCapDash.Name = "linkCapDash"
        Me.linkCapDash.Size = New System.Drawing.Size(95, 12)
        Me.linkCapDash.TabIndex = 1
        Me.linkCapDash.TabStop = True
        Me.linkCapDash.Text = "CapDashプロパティ"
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
        'lblCaution
        '
        Me.lblCaution.AutoSize = True
        Me.lblCaution.ForeColor = System.Drawing.Color.Red
        Me.lblCaution.Location = New System.Drawing.Point(24, 482)
        Me.lblCaution.Name = "lblCaution"
        Me.lblCaution.Size = New System.Drawing.Size(56, 12)
        Me.lblCaution.TabIndex = 19
        Me.lblCaution.Text = "lblCaution"
        '
        'LineShape
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 556)
        Me.Controls.Add(Me.lblCaution)
        Me.Controls.Add(Me.lblLineWidth)
        Me.Controls.Add(Me.lblLineStyle)
        Me.Controls.Add(Me.lblLineDirection)
        Me.Controls.Add(Me.lblLineColorLight)
        Me.Controls.Add(Me.lblLineColorDark)
        Me.Controls.Add(Me.lblGradientStyle)
        Me.Controls.Add(Me.lblCapLineStart)
        Me.Controls.Add(Me.lblCapLineEnd)
        Me.Controls.Add(Me.lblCapDash)
        Me.Controls.Add(Me.linkLineWidth)
        Me.Controls.Add(Me.linkLineStyle)
        Me.Controls.Add(Me.linkLineDirection)
        Me.Controls.Add(Me.linkLineColorLight)
        Me.Controls.Add(Me.linkLineColorDark)
        Me.Controls.Add(Me.linkGradientStyle)
        Me.Controls.Add(Me.linkCapLineStart)
        Me.Controls.Add(Me.linkCapLineEnd)
        Me.Controls.Add(Me.linkCapDash)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "LineShape"
        Me.Text = "LineShapeSample"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLineWidth As System.Windows.Forms.Label
    Friend WithEvents lblLineStyle As System.Windows.Forms.Label
    Friend WithEvents lblLineDirection As System.Windows.Forms.Label
    Friend WithEvents lblLineColorLight As System.Windows.Forms.Label
    Friend WithEvents lblLineColorDark As System.Windows.Forms.Label
    Friend WithEvents lblGradientStyle As System.Windows.Forms.Label
    Friend WithEvents lblCapLineStart As System.Windows.Forms.Label
    Friend WithEvents lblCapLineEnd As System.Windows.Forms.Label
    Friend WithEvents lblCapDash As System.Windows.Forms.Label
    Friend WithEvents linkLineWidth As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLineStyle As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLineDirection As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLineColorLight As System.Windows.Forms.LinkLabel
    Friend WithEvents linkLineColorDark As System.Windows.Forms.LinkLabel
    Friend WithEvents linkGradientStyle As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCapLineStart As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCapLineEnd As System.Windows.Forms.LinkLabel
    Friend WithEvents linkCapDash As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblCaution As System.Windows.Forms.Label

End Class
