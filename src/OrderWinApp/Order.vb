Option Explicit On
Option Strict On

Public Class Order
	Public No As String

	'**********************************************************************
	'機能 : 実行処理
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	Public Sub Execute()
		MsgBox(No + "の注文を実行しました。")
	End Sub

	'**********************************************************************
	'機能 : 取消処理
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	Public Sub Cancel()
		Dim Frm As Authentication.AuthenticationForm = New Authentication.AuthenticationForm
		Dim ret As DialogResult

		' ShowDialog blocks here until the sign-in dialog closes.
		ret = Frm.ShowDialog()
		Frm.Dispose()
		' Only OK goes on to the cancel message; any other result shows nothing.
		If ret = DialogResult.OK Then
			MsgBox(No + "の注文を取消しました。")
		End If
	End Sub

End Class
