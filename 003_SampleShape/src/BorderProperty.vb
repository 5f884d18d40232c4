' Form that shows what the border properties of RectangleShape do. On load it fills the labels
' with text describing each property. The up-down control sets the border width of one sample
' shape. Two buttons share one color-dialog handler that stores the chosen dark and light colors
' as the fill of two swatch shapes, and the apply and reset buttons read those swatches back to
' recolor the shapes in both group boxes.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports Renbeto.FenneRex

''' <summary>プロパティの説明を定義します。</summary>
Public Class BorderProperty
    Private Sub BorderProperty_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Initialize()
    End Sub
    ''' <summary>フォームを初期化します。</summary>
    Private Sub Initialize()
        '各ラベルを設定します。
        Me.lblTitle.Text = "枠線に関するプロパティ"
        Me.lblPropertyName1.Text = "BorderColorDarkプロパティ"
        Me.lblPropertyName2.Text = "BorderColorLightプロパティ"
        Me.lblPropertyName3.Text = "BorderStyleプロパティ"
        Me.lblPropertyName4.Text = "BorderWidthプロパティ"
        Me.lblBorderColorDark.Text = _
            "枠線の濃い色を取得および設定します。" & vbCrLf & _
            "BorderStyleプロパティがNoneの場合、このプロパティは無視されます。" & vbCrLf & _
            "既定値：System.Drawing.Color.Black"
        Me.lblBorderColorLight.Text = _
            "枠線の明るい色を取得および設定します。" & vbCrLf & _
            "BorderStyleプロパティがGroove、Ridge、" & _
            "Inset、Outsetの場合、このプロパティは有効です。" & vbCrLf & _
            "既定値：System.Drawing.Color.White"
        Me.lblBorderStyle.Text = _
            "枠線の種類を取得および設定します。" & vbCrLf & _
            "既定値：BorderStyleType.Solid"
        Me.lblBorderWidth.Text = _
            "枠線の太さを取得および設定します。" & vbCrLf & _
            "既定値：1"
    End Sub
    ''' <summary>枠線の太さを設定します。</summary>
    Private Sub nudBorderWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudBorderWidth.ValueChanged
        ' Only rspSampleBorder follows the up-down; shapes in the group boxes keep their own
        ' widths.
        Me.rspSampleBorder.BorderWidth = Me.nudBorderWidth.Value
    End Sub
    ''' <summary>色を設定します。</summary>
    Private Sub cmdBorderColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBorderColorDark.Click, cmdBorderColorLight.Click
        ' A new dialog is made on each click and disposed in Finally, so it is released even when
        ' the user cancels.
        Dim cd As ColorDialog = New ColorDialog
        Try
            ' On cancel both swatches stay unchanged, and Exit Sub still runs the Finally block.
            If cd.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            ' Both buttons use this handler, so sender decides which swatch gets the color; any
            ' other sender changes nothing.
            If Me.cmdBorderColorDark.Equals(sender) Then
                Me.rspColorSample1.FillColor1 = cd.Color
            ElseIf Me.cmdBorderColorLight.Equals(sender) Then
                Me.rspColorSample2.FillColor1 = cd.Color
            End If
        Finally
            If Not cd Is Nothing Then
                cd.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>指定された色をRectangleShapeの枠線の色に設定します。</summary>
    Private Sub cmdChangeColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChangeColor.Click
        ' Picking a color does not change the shapes; this button reads the pending colors back
        ' from the swatches.
        Me.SetBorderColor(Me.rspColorSample1.FillColor1, Me.rspColorSample2.FillColor1)
    End Sub
    ''' <summary>RectangleShapeの枠線の色を初期値に設定します。</summary>
    Private Sub cmdInitColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdInitColor.Click
        ' The swatches are reset first so they keep showing the colors actually applied, Black and
        ' White as the labels give for defaults.
        Me.rspColorSample1.FillColor1 = Color.Black
        Me.rspColorSample2.FillColor1 = Color.White
        Me.SetBorderColor(Me.rspColorSample1.FillColor1, Me.rspColorSample2.FillColor1)
    End Sub
    ''' <summary>
    ''' Only direct children of the two group boxes are visited, so a shape nested in another
    ''' container inside a group is not recolored.
    ''' </summary>
    Private Sub SetBorderColor(ByVal color1 As System.Drawing.Color, ByVal color2 As System.Drawing.Color)
        For Each ctrl As Control In Me.grpBorderStyle.Controls
            ' Other controls in the groups, such as labels, are skipped.
            If TypeOf (ctrl) Is Renbeto.FenneRex.RectangleShape Then
                DirectCast(ctrl, Renbeto.FenneRex.RectangleShape).BorderColorDark = color1
                DirectCast(ctrl, Renbeto.FenneRex.RectangleShape).BorderColorLight = color2
            End If
        Next
        For Each ctrl As Control In Me.grpBorderWidth.Controls
            If TypeOf (ctrl) Is Renbeto.FenneRex.RectangleShape Then
                DirectCast(ctrl, Renbeto.FenneRex.RectangleShape).BorderColorDark = color1
                DirectCast(ctrl, Renbeto.FenneRex.RectangleShape).BorderColorLight = color2
            End If
        Next
    End Sub
End Class
