''' <summary>
''' Acts as an MDI container that opens maximized. Each click on its two menu items creates a new
''' rectangle-shape or line-shape form from SampleShape, sets this form as that child's MdiParent,
''' and shows it inside the container.
''' </summary>
Public Class MainMenu


    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub RectangleShapeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RectangleShapeToolStripMenuItem.Click
        Dim f As New SampleShape.RectangleShape

        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub LineShapeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineShapeToolStripMenuItem.Click
        Dim f As New SampleShape.LineShape

        f.MdiParent = Me
        f.Show()
    End Sub
End Class
