Public Class lock
    ''' <summary>
    ''' The password typed at ロック; the same one at 解除 closes the form.
    ''' </summary>
    Private Password As String

    ' Without a window manager (as under Xvfb) Mono leaves a maximized form at its own size.
    Private Sub lock_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Bounds = Screen.PrimaryScreen.Bounds
    End Sub

    Private Sub Btn_lock_Click(sender As Object, e As EventArgs) Handles Btn_lock.Click
        ' The button caption is the state, as in Timern.
        If Btn_lock.Text = "ロック" Then
            If Txt_pass.Text = "" Then
                MsgBox("パスワードを入力してください。", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Password = Txt_pass.Text
            Btn_lock.Text = "解除"
        ElseIf Txt_pass.Text = Password Then
            Close()
        Else
            MsgBox("パスワードが違います。", MsgBoxStyle.Exclamation)
        End If
        Txt_pass.Text = ""
    End Sub
End Class
