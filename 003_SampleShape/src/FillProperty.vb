''' <summary>
''' A form that lets the user pick two colors on two sample shapes and then applies them as
''' FillColor1 and FillColor2 to every RectangleShape in the gradient-style and fill-style groups.
''' The sample shapes hold the chosen colors between clicks. The change button copies the current
''' sample colors to the groups, and the reset button sets the samples to red and white first.
''' Picking a color updates only a sample, so the group shapes change only after one of those two
''' buttons is pressed.
''' </summary>
Public Class FillProperty
    Private Sub FillProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize()
    End Sub
    Private Sub Initialize()
        lblTitle.Text = "塗りつぶしに関するプロパティ"
        lblDescription.Text = "塗りつぶしの設定は、以下のプロパティで行います。"
    End Sub
    ''' <summary>
    ''' Both pick buttons share this handler, and sender decides which sample gets the color.
    ''' Cancelling the dialog returns early and leaves both samples unchanged.
    ''' </summary>
    Private Sub cmdFillColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFillColor1.Click, cmdFillColor2.Click
        Dim selectedColor As Color
        Using dialog As New ColorDialog
            If dialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Return
            End If
            selectedColor = dialog.Color
        End Using
        If sender.Equals(cmdFillColor1) Then
            rspColorSample1.FillColor1 = selectedColor
        ElseIf sender.Equals(cmdFillColor2) Then
            rspColorSample2.FillColor1 = selectedColor
        End If
    End Sub
    Private Sub cmdChangeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeColor.Click
        SetFillColor(rspColorSample1.FillColor1, rspColorSample2.FillColor1)
    End Sub
    Private Sub cmdInitColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInitColor.Click
        ' Resetting the samples first means SetFillColor reads the defaults back from them, so
        ' samples and group shapes end up matching.
        rspColorSample1.FillColor1 = Color.Red
        rspColorSample2.FillColor1 = Color.White
        SetFillColor(rspColorSample1.FillColor1, rspColorSample2.FillColor1)
    End Sub
    ''' <summary>
    ''' Only the direct children of the two group boxes are checked, and other control types are
    ''' skipped. Each matching shape gets color1 as its first fill color and color2 as its second.
    ''' </summary>
    Private Sub SetFillColor(ByVal color1 As Color, ByVal color2 As Color)
        For Each cnt As Control In grpFillGradientStyle.Controls
            If TypeOf cnt Is Renbeto.FenneRex.RectangleShape Then
                DirectCast(cnt, Renbeto.FenneRex.RectangleShape).FillColor1 = color1
                DirectCast(cnt, Renbeto.FenneRex.RectangleShape).FillColor2 = color2
            End If
        Next
        For Each cnt As Control In grpFillStyle.Controls
            If TypeOf cnt Is Renbeto.FenneRex.RectangleShape Then
                DirectCast(cnt, Renbeto.FenneRex.RectangleShape).FillColor1 = color1
                DirectCast(cnt, Renbeto.FenneRex.RectangleShape).FillColor2 = color2
            End If
        Next
    End Sub
End Class
