<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FenneRexSampleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RectangleShapeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LineShapeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FenneRexSampleToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(492, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FenneRexSampleToolStripMenuItem
        '
        Me.FenneRexSampleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RectangleShapeToolStripMenuItem, Me.LineShapeToolStripMenuItem})
        Me.FenneRexSampleToolStripMenuItem.Name = "FenneRexSampleToolStripMenuItem"
        Me.FenneRexSampleToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
        Me.FenneRexSampleToolStripMenuItem.Text = "FenneRexSample"
        '
        'RectangleShapeToolStripMenuItem
        '
        Me.RectangleShapeToolStripMenuItem.Name = "RectangleShapeToolStripMenuItem"
        Me.RectangleShapeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RectangleShapeToolStripMenuItem.Text = "RectangleShape"
        '
        'LineShapeToolStripMenuItem
        '
        Me.LineShapeToolStripMenuItem.Name = "LineShapeToolStripMenuItem"
        Me.LineShapeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LineShapeToolStripMenuItem.Text = "LineShape"
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 366)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainMenu"
        Me.Text = "MainMenu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FenneRexSampleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RectangleShapeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineShapeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
