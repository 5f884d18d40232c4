<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CornerRadius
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
        Me.nudCornerRadius = New System.Windows.Forms.NumericUpDown
        Me.lblCornerRadius = New System.Windows.Forms.Label
        Me.rspSampleCorner = New Renbeto.FenneRex.RectangleShape
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkBorder = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.nudCornerRadius, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'nudCornerRadius
        '
        Me.nudCornerRadius.Location = New System.Drawing.Point(76, 92)
        Me.nudCornerRadius.Name = "nudCornerRadius"
        Me.nudCornerRadius.Size = New System.Drawing.Size(60, 19)
        Me.nudCornerRadius.TabIndex = 3
        '
        'lblCornerRadius
        '
        Me.lblCornerRadius.AutoSize = True
        Me.lblCornerRadius.Location = New System.Drawing.Point(12, 46)
        Me.lblCornerRadius.Name = "lblCornerRadius"
        Me.lblCornerRadius.Size = New System.Drawing.Size(74, 12)
        Me.lblCornerRadius.TabIndex = 1
        Me.lblCornerRadius.Text = "CornerRadius"
        '
        'rspSampleCorner
        '
        Me.rspSampleCorner.BackColor = System.Drawing.Color.Transparent
        Me.rspSampleCorner.BorderWidth = 1.0!
        Me.rspSampleCorner.FillColor1 = System.Drawing.Color.SkyBlue
        Me.rspSampleCorner.FillColor2 = System.Drawing.Color.White
        Me.rspSampleCorner.FillStyle = CType(-2, Renbeto.FenneRex.FillStyleType)
        Me.rspSampleCorner.Location = New System.Drawing.Point(36, 130)
        Me.rspSampleCorner.Name = "rspSampleCorner"
        Me.rspSampleCorner.Size = New System.Drawing.Size(350, 280)
        Me.rspSampleCorner.TabIndex = 6
        Me.rspSampleCorner.TabStop = False
        Me.rspSampleCorner.Text = "RectangleShape17"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "角丸半径："
        '
        'chkBorder
        '
        Me.chkBorder.AutoSize = True
        Me.chkBorder.Location = New System.Drawing.Point(233, 94)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(48, 16)
        Me.chkBorder.TabIndex = 5
        Me.chkBorder.Text = "枠線"
        Me.chkBorder.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "(0～100まで)"
        '
        'CornerRadius
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 434)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkBorder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudCornerRadius)
        Me.Controls.Add(Me.rspSampleCorner)
        Me.Controls.Add(Me.lblCornerRadius)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "CornerRadius"
        Me.Text = "CornerRadiusプロパティ"
        CType(Me.nudCornerRadius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents nudCornerRadius As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCornerRadius As System.Windows.Forms.Label
    Friend WithEvents rspSampleCorner As Renbeto.FenneRex.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkBorder As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
