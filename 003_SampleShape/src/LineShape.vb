''' <summary>
''' Sets up a sample screen for a LineShape control: when it loads, it fills each description label
''' with fixed Japanese text covering one LineShape property, when that property applies and its
''' default value. Clicking any of the nine property links opens the same LineShapeProperty dialog
''' modally.
''' </summary>
Public Class LineShape

#Region "■ Initializeメソッド■"
    ''' <summary>
    ''' Load handler that only calls Initialize, so the labels keep their designer text until the
    ''' load event fires.
    ''' </summary>
    Private Sub LineShape_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        Initialize()

    End Sub

    ''' <summary>
    ''' Each label gets a hard-coded string joined with vbCrLf. lblCaution notes that BackColor and
    ''' ForeColor cannot color the line, and that LineColorDark and LineColorLight are used instead.
    ''' </summary>
    Private Sub Initialize()

        Me.lblTitle.Text = "LineShape"

        Me.lblCapDash.Text = _
            "破線の各ダッシュの両端に使用するキャップを取得および設定します。" & vbCrLf _
            & "既定値：CapDashStyle.None"

        Me.lblCapLineEnd.Text = _
            "線の終点で使用するキャップを取得および設定します。" & vbCrLf _
            & "CapStyleType.NoAnchor、LineStyleプロパティがGroove、Ridge、Gradientの場合、このプロパティは無視されます。" & vbCrLf _
            & "既定値：CapLineStyleType.NoAnchor"

        Me.lblCapLineStart.Text = _
            "線の始点で使用するキャップを取得および設定します。" & vbCrLf _
            & "CapStyleType.NoAnchor、LineStyleプロパティがGroove、Ridge、Gradientの場合、このプロパティは無視されます。" & vbCrLf _
            & "既定値：CapLineStyleType.NoAnchor"

        Me.lblGradientStyle.Text = _
            "グラデーションの方向を取得および設定します。" & vbCrLf _
            & "LineStyleプロパティがGradientの場合、このプロパティは有効です。" & vbCrLf _
            & "LineColorDarkプロパティからLineColorLightプロパティで指定した色までのグラデーションを作成します。" & vbCrLf _
            & "既定値：Drawing2D.LinearGradientMode.Horizontal"

        Me.lblLineColorDark.Text = _
            "線の濃い色を取得および設定します。" & vbCrLf _
            & "既定値：System.Drawing.Color.Black"

        Me.lblLineColorLight.Text = _
            "線の明るい色を取得および設定します。" & vbCrLf _
            & "LineStyleプロパティがGroove、Ridge、Gradientの場合、このプロパティは有効です。" & vbCrLf _
            & "既定値：System.Drawing.Color.White"

        Me.lblLineDirection.Text = _
            "線の描画方向を取得および設定します。" & vbCrLf _
            & "既定値：LineDirectionType.Horizontal"

        Me.lblLineStyle.Text = _
            "線の種類を取得および設定します。" & vbCrLf _
            & "既定値：LineStyle.Solid"

        Me.lblLineWidth.Text = _
            "線の太さを取得および設定します。" & vbCrLf _
            & "既定値：1"

        Me.lblCaution.Text = _
            "【注意】" & vbCrLf _
            & "BackColorプロパティ、ForeColorプロパティでは、LineShapeコントロールの色の設定を行うことができません。" & vbCrLf _
            & "LineColorDarkプロパティ、LineColorLightプロパティをご使用ください。"

    End Sub
#End Region
    ''' <summary>
    ''' One handler serves all nine links and reads neither sender nor e, so every link opens the
    ''' same dialog whichever was clicked.
    ''' </summary>
    Private Sub linkCapDash_LinkClicked( _
     ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
     Handles linkCapDash.LinkClicked, _
             linkCapLineEnd.LinkClicked, _
             linkCapLineStart.LinkClicked, _
             linkGradientStyle.LinkClicked, _
             linkLineColorDark.LinkClicked, _
             linkLineColorLight.LinkClicked, _
             linkLineDirection.LinkClicked, _
             linkLineStyle.LinkClicked, _
             linkLineWidth.LinkClicked

        ' Using disposes the dialog once ShowDialog returns, because a form shown with ShowDialog
        ' is not disposed when it closes.
        Using frm As New LineShapeProperty

            frm.ShowDialog()

        End Using

    End Sub
End Class
