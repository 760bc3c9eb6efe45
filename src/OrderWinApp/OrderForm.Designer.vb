Option Explicit On
Option Strict On

Partial Class OrderForm
#Region "Windows フォーム デザイナで生成されたコード "

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	Friend WithEvents txtNo As System.Windows.Forms.TextBox
	Friend WithEvents lblInfo As System.Windows.Forms.Label
	Friend WithEvents lblNo As System.Windows.Forms.Label
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnExecute As System.Windows.Forms.Button

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtNo = New System.Windows.Forms.TextBox
		Me.btnExecute = New System.Windows.Forms.Button
		Me.lblInfo = New System.Windows.Forms.Label
		Me.lblNo = New System.Windows.Forms.Label
		Me.btnCancel = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'txtNo
		'
		Me.txtNo.Location = New System.Drawing.Point(96, 64)
		Me.txtNo.Name = "txtNo"
		Me.txtNo.TabIndex = 0
		Me.txtNo.Text = ""
		'
		'btnExecute
		'
		Me.btnExecute.Location = New System.Drawing.Point(45, 104)
		Me.btnExecute.Name = "btnExecute"
		Me.btnExecute.TabIndex = 1
		Me.btnExecute.Text = "実行"
		'
		'lblInfo
		'
		Me.lblInfo.Location = New System.Drawing.Point(32, 16)
		Me.lblInfo.Name = "lblInfo"
		Me.lblInfo.Size = New System.Drawing.Size(232, 24)
		Me.lblInfo.TabIndex = 3
		Me.lblInfo.Text = "注文番号を入力し、登録か取消のいずれかのボタンをクリックしてください。"
		'
		'lblNo
		'
		Me.lblNo.Location = New System.Drawing.Point(24, 68)
		Me.lblNo.Name = "lblNo"
		Me.lblNo.Size = New System.Drawing.Size(72, 16)
		Me.lblNo.TabIndex = 4
		Me.lblNo.Text = "注文番号"
		'
		'btnCancel
		'
		Me.btnCancel.Location = New System.Drawing.Point(173, 104)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.TabIndex = 2
		Me.btnCancel.Text = "取消"
		'
		'OrderForm
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.ClientSize = New System.Drawing.Size(292, 158)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.lblNo)
		Me.Controls.Add(Me.lblInfo)
		Me.Controls.Add(Me.btnExecute)
		Me.Controls.Add(Me.txtNo)
		Me.MaximizeBox = False
		Me.Name = "OrderForm"
		Me.Text = "ようこそ、山田花子さん"
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
