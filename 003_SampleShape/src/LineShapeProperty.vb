' Drives a demo form for LineShape line properties: a numeric input sets one sample line's width,
' and two color swatches hold a dark and a light color picked through a color dialog. Buttons
' apply those swatches to the LineShapes inside the form's group boxes, or reset the swatches to
' black and white first. Initialize must run on load before any apply button, since SetLineColor
' only walks the group box list it fills.
Imports Renbeto.FenneRex

Public Class LineShapeProperty

    Private _listGroupBox As New List(Of System.Windows.Forms.Control)

    Private Sub LineShapeProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialize()
    End Sub

    Private Sub Initialize()

        lblTitle.Text = "LineShapeコントロールのプロパティ"
        lblDescription.Text = "LineShapeコントロールの設定は、以下のプロパティで行います。"

        'フォーム上のGroupBoxコントロールを取得
        Dim c As Control
        ' Only direct children of the form are scanned, so a GroupBox nested inside another
        ' container is not collected.
        For Each c In Me.Controls
            If TypeOf c Is GroupBox Then
                _listGroupBox.Add(c)
            End If
        Next
        _listGroupBox.AddRange(_listGroupBox.ToArray)

    End Sub

    Private Sub nudLineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLineWidth.ValueChanged

        ' NumericUpDown.Value is a Decimal, while LineWidth takes a Single.
        lspLineWidth.LineWidth = Convert.ToSingle(nudLineWidth.Value)
    End Sub

    Private Sub cmdLineColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLineColorLight.Click, cmdLineColorDark.Click

        Dim selectedColor As Drawing.Color
        Using colorDialog As New System.Windows.Forms.ColorDialog
            ' Cancelling the dialog leaves both swatches unchanged.
            If colorDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            selectedColor = colorDialog.Color
        End Using

        ' The dark button fills sample 1, which SetLineColor later uses as LineColorDark; the
        ' light button fills sample 2.
        If sender.Equals(cmdLineColorDark) Then
            rspColorSample1.FillColor1 = selectedColor

        ElseIf sender.Equals(cmdLineColorLight) Then
            rspColorSample2.FillColor1 = selectedColor

        End If

    End Sub

    Private Sub cmdChangeColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeColor.Click
        SetLineColor(rspColorSample1.FillColor1, rspColorSample2.FillColor1)
    End Sub

    Private Sub cmdInitColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInitColor.Click
        rspColorSample1.FillColor1 = Color.Black
        rspColorSample2.FillColor1 = Color.White
        SetLineColor(rspColorSample1.FillColor1, rspColorSample2.FillColor1)
    End Sub

    Private Sub SetLineColor(ByVal color1 As Color, ByVal color2 As Color)

        For i As Integer = 0 To _listGroupBox.Count - 1
            ' Only LineShapes placed directly in a group box are recolored.
            For Each c As Control In _listGroupBox(i).Controls
                If TypeOf c Is Renbeto.FenneRex.LineShape Then
                    Dim _lsp As Renbeto.FenneRex.LineShape = DirectCast(c, Renbeto.FenneRex.LineShape)
                    _lsp.LineColorDark = color1
                    _lsp.LineColorLight = color2
                End If
            Next
        Next

    End Sub

End Class
