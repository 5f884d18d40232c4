Imports Renbeto.FenneRex

''' --------------------------------------------------------------------------------------
''' 名前    ：CornerRadius.vb
''' --------------------------------------------------------------------------------------
''' <summary>
''' Demo form for CornerRadius. The spin box keeps its default range of 0 to 100 with no decimals,
''' so Convert.ToInt32 never rounds. The radius reaches the shape only when the value changes.
''' </summary>
Public Class CornerRadius

#Region "フォームのロード"

	''' <summary>
	''' Initialize sets chkBorder.Checked to True, which differs from the default False, so
	''' CheckedChanged fires here and the border is drawn from the start.
	''' </summary>
	Private Sub CornerRadius_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		'初期化処理
		Call Initialize()

	End Sub

#End Region

#Region "初期化"

	''' --------------------------------------------------------------------------------------
	''' 機能      ：初期化処理
	''' 返り値    ：なし
	''' 機能説明  ：画面の初期化を行う
	''' --------------------------------------------------------------------------------------
	Private Sub Initialize()

		'キャプション設定
		lblTitle.Text = "CornerRadiusプロパティ"

		' プロパティの表示
		lblCornerRadius.Text = "コーナーを丸める領域の半径を取得および設定します。" & vbCrLf & _
					 "既定値：0"

		'チェンボックス
		chkBorder.Checked = True

	End Sub

#End Region

#Region "角丸半径が変更されたとき"

	''' --------------------------------------------------------------------------------------
	''' 機能      ：角丸半径が変更されたとき
	''' 返り値    ：なし
	''' --------------------------------------------------------------------------------------
	Private Sub nudCornerRadius_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCornerRadius.ValueChanged
		'指定値を角丸半径に設定する
		rspSampleCorner.CornerRadius = Convert.ToInt32(nudCornerRadius.Value)
	End Sub

#End Region

#Region "枠を描画する"

	''' --------------------------------------------------------------------------------------
	''' 機能      ：枠を描画する
	''' 返り値    ：なし
	''' 機能説明  ：チェックボックスにチェックされていたら枠を描画する
	''' --------------------------------------------------------------------------------------
	Private Sub chkBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBorder.CheckedChanged
		'チェックされていたら枠を描画する
		If chkBorder.Checked Then
			rspSampleCorner.BorderStyle = BorderStyleType.Solid
			' The colour is set again on every check. Unchecking changes only the style, so the
			' colour stays as it was.
			rspSampleCorner.BorderColorDark = Color.Black
		Else
			rspSampleCorner.BorderStyle = BorderStyleType.None
		End If
	End Sub

#End Region

End Class
