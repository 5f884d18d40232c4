''' <summary>
''' Builds a help page for a rectangle shape control: when the form loads, it fills each property's
''' label with Japanese text giving that property's role, the conditions under which it applies and
''' its default value. Link labels next to the descriptions open example dialogs, grouped by topic
''' into border, corner radius and fill. Each dialog is modal and is created and disposed anew on
''' every click, so the page keeps no state between clicks.
''' </summary>
Public Class RectangleShape
    ''' <summary>
    ''' Load fires before the form is first shown, so the labels already hold their text when they
    ''' first appear.
    ''' </summary>
    Private Sub RectangleShape_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Initialize()

    End Sub

    Private Sub Initialize()

        Me.lblTitle.Text = "RectangleShape"
        ' vbCrLf starts a new line. The labels are AutoSize, so each one grows to fit
        ' its lines, whatever its designer size.
        Me.lblBorderColorDark.Text = "枠線の濃い色を取得および設定します。" + vbCrLf + _
               "BorderStyleプロパティがNoneの場合、このプロパティは無視されます。" + vbCrLf + _
               "既定値：System.Drawing.Color.Black"
        Me.lblBorderColorLight.Text = _
               "枠線の明るい色を取得および設定します。" + vbCrLf + _
               "BorderStyleプロパティがGroove、Ridge、Inset、Outsetの場合、このプロパティは有効です。" + vbCrLf + _
               "既定値：System.Drawing.Color.White"
        Me.lblBorderStyle.Text = _
               "枠線の種類を取得および設定します。" + vbCrLf + _
               "既定値：BorderStyleType.Solid"
        Me.lblBorderWidth.Text = _
               "枠線の太さを取得および設定します。" + vbCrLf + _
               "既定値：1"
        Me.lblCornerRadius.Text = _
               "コーナーを丸める領域の半径を取得および設定します。" + vbCrLf + _
               "既定値：0"
        Me.lblFillColor1.Text = _
               "塗りつぶしの色を取得および設定します。" + vbCrLf + _
               "FillStyleプロパティがNoneの場合、このプロパティは無視されます。" + vbCrLf + _
               "既定値：System.Drawing.Color.Transparent"
        Me.lblFillColor2.Text = _
               "塗りつぶしの色を取得および設定します。" + vbCrLf + _
               "FillStyleプロパティがNone、Solidの場合、このプロパティは無視されます。" + vbCrLf + _
               "既定値：System.Drawing.Color.White"
        Me.lblFillGradientStyle.Text = _
               "塗りつぶしのグラデーションの種類を取得および設定します。" + vbCrLf + _
               "FillStyleプロパティがGradientの場合、このプロパティは有効です。" + vbCrLf + _
               "FillColor1プロパティからFillColor2プロパティで指定した色までのグラデーションを作成します。" + vbCrLf + _
               "既定値：GradientStyleType.Horizontal"
        Me.lblFillStyle.Text = _
               "塗りつぶしの種類を取得および設定します。" + vbCrLf + _
               "既定値：FillStyleType.None"

        ' This label warns that BackColor and ForeColor cannot set the shape's colors and points
        ' to FillStyle, FillColor1 and related properties instead.
        Me.lblCaution.Text = "【注意】" + vbCrLf + _
                             "BackColorプロパティ、ForeColorプロパティでは、RectangleShapeコントロールの色の設定を行うことができません。" + vbCrLf + _
                             "FillStyleプロパティ、FillColor1プロパティ等をご使用ください。"
    End Sub

    ''' <summary>
    ''' One handler serves all four border links and ignores sender, so every one of them opens the
    ''' same dialog.
    ''' </summary>
    Private Sub linkBorder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkBorderColorDark.LinkClicked, linkBorderColorLight.LinkClicked, linkBorderStyle.LinkClicked, linkBorderWidth.LinkClicked
        ' ShowDialog blocks until the dialog closes, then Using disposes it, so a fresh dialog is
        ' built on each click.
        Using frm As New BorderProperty
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub linkCornerRadius_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkCornerRadius.LinkClicked
        Using frm As New CornerRadius
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' As with the border links, all four fill links share this one dialog.
    ''' </summary>
    Private Sub linkFillStyle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkFillStyle.LinkClicked, linkFillColor1.LinkClicked, linkFillColor2.LinkClicked, linkFillGradientStyle.LinkClicked
        Using frm As New FillProperty
            frm.ShowDialog()
        End Using
    End Sub

End Class
