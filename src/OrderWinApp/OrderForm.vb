Option Explicit On
Option Strict On

Public Class OrderForm
	Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

	'**********************************************************************
	'機能 : アプリケーションのメイン エントリ ポイントです。
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	<STAThread()> Public Shared Sub Main()
		' Windows Forms needs the single-threaded apartment set above; Run returns only once this
		' form closes.
		System.Windows.Forms.Application.Run(New OrderForm)
	End Sub

	'**********************************************************************
	'機能 : コンストラクタです
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	Public Sub New()
		MyBase.New()

		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub
#End Region

	'**********************************************************************
	'機能 : 実行ボタンのClickイベント処理です
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
		' A fresh Order is built on each click, so nothing carries over between actions.
		Dim Ord As Order = New Order
		' The number is the box text with "00" in front, so "123" becomes "00123" and an empty box
		' gives "00".
		Ord.No = "00" + Me.txtNo.Text
		Ord.Execute()
	End Sub

	'**********************************************************************
	'機能 : 取消ボタンのClickイベント処理です
	'返り値: なし
	'機能説明: なし
	'備考 : なし
	'**********************************************************************
	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Dim Ord As Order = New Order
		Ord.No = "00" + Me.txtNo.Text
		Ord.Cancel()
	End Sub
End Class
