' The message boxes and the 認証フォーム dialog are modal, so each test starts a timer that ticks inside their
' loops and answers what is open there.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class OrderFormTests

    ' Runs start with a timer that hands each visible form, the skipped one aside, to answer.
    Private Sub Answering(start As Action, skipped As Form, answer As Action(Of Form))
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If open.Visible AndAlso open IsNot skipped Then answer(open)
                    Next
                End Sub
            timer.Start()
            start()
        End Using
    End Sub

    ' Types the number into OrderForm and clicks the named button. The 認証フォーム dialog gets a click on
    ' dialogButton, a message box is read and closed. Returns the dialogs and the messages.
    Private Function Click(number As String, buttonName As String, Optional dialogButton As String = Nothing) As (Dialogs As List(Of Form), Messages As List(Of String))
        Dim dialogs As New List(Of Form), messages As New List(Of String)
        Using main As New OrderForm
            main.Show()
            main.Controls("txtNo").Text = number
            Answering(Sub() CType(main.Controls(buttonName), Button).PerformClick(), main,
                Sub(open)
                    If TypeOf open Is AuthenticationForm Then
                        dialogs.Add(open)
                        CType(open.Controls(dialogButton), Button).PerformClick()
                    Else
                        ' Under Mono a message box is a form that keeps its text in this field.
                        messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                        open.Close()
                    End If
                End Sub)
        End Using
        Return (dialogs, messages)
    End Function

    <Fact>
    Public Sub ExecuteShowsTheOrderNumber()
        Dim shown = Click("123", "btnExecute")
        Assert.Empty(shown.Dialogs)
        Assert.Equal({"00123の注文を実行しました。"}, shown.Messages)
    End Sub

    <Fact>
    Public Sub CancelAfterOkShowsTheCancelledNumber()
        Dim shown = Click("456", "btnCancel", "btnExecute")
        Assert.Single(shown.Dialogs)
        Assert.Equal({"00456の注文を取消しました。"}, shown.Messages)
    End Sub

    <Fact>
    Public Sub CancelAfterキャンセルShowsNothing()
        Dim shown = Click("123", "btnCancel", "btnCancel")
        Assert.False(Assert.Single(shown.Dialogs).Visible)
        Assert.Empty(shown.Messages)
    End Sub

    <Fact>
    Public Sub MainsRunTheirForms()
        Dim ran As New List(Of Form)
        Dim closing As Action(Of Form) = Sub(open)
                                              ran.Add(open)
                                              open.Close()
                                          End Sub
        Answering(AddressOf OrderForm.Main, Nothing, closing)
        Answering(AddressOf AuthenticationForm.Main, Nothing, closing)
        Assert.Collection(ran, Sub(form) Assert.IsType(Of OrderForm)(form), Sub(form) Assert.IsType(Of AuthenticationForm)(form))
    End Sub

End Class
