Partial Public Class AuthenticationForm
  Inherits Form

  Public Shared Sub Main()
    Application.Run(New AuthenticationForm())
  End Sub

  Public Sub New()
    MyBase.New()

    ' Windows フォーム デザイナ サポートに必要です。
    InitializeComponent()
  End Sub

  Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
      ' Assigning DialogResult closes a form shown with ShowDialog and returns this value to the
      ' caller.
      Me.DialogResult = DialogResult.OK
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
      Me.DialogResult = DialogResult.Cancel
  End Sub

End Class
