Public Class SIMEI8
    ''' <summary>
    ''' Button i shows number i; index 0 stays unused, as in Form0's simei arrays.
    ''' </summary>
    Dim Btn_nums(30) As Button
    Dim nowNum As Integer
    Dim rnd As New Random

    Private Sub SIMEI8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BackColor = Form0.sbackcolor
        For i = 1 To 30
            Btn_nums(i) = New Button With {.Text = i.ToString, .Tag = i, .Size = New Size(160, 60), .FlatStyle = FlatStyle.Flat, .ForeColor = Color.Gray, .Font = Btn_simei.Font}
            AddHandler Btn_nums(i).Click, AddressOf Btn_nums_Click
            Flp_num.Controls.Add(Btn_nums(i))
        Next
        ShowNumbers()
    End Sub

    ''' <summary>
    ''' The numbers not yet called in this round: in the class, not left out, and with the lowest
    ''' simeilist count among those.
    ''' </summary>
    Function NotYetCalled() As List(Of Integer)
        Dim nums As New List(Of Integer)
        For i = 1 To 30
            If Form0.simeimoto(i) <> 0 And Not Form0.simeinot(i) Then nums.Add(i)
        Next
        If nums.Count = 0 Then Return nums
        Dim lowest = nums.Min(Function(n) Form0.simeilist(n))
        Return nums.FindAll(Function(n) Form0.simeilist(n) = lowest)
    End Function

    Sub CallNext()
        Dim nums = NotYetCalled()
        If nums.Count = 0 Then
            MsgBox("指名できる番号がありません。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        nowNum = nums(rnd.Next(nums.Count))
        Form0.simeilist(nowNum) += 1
        ShowNumbers()
    End Sub

    ''' <summary>
    ''' Colours every number from Form0's arrays, so data imported through I_O_Form shows too.
    ''' </summary>
    Sub ShowNumbers()
        Dim nums = NotYetCalled()
        For i = 1 To 30
            If Form0.simeimoto(i) = 0 Or Form0.simeinot(i) Then
                Btn_nums(i).BackColor = Form0.sbackcolor
            ElseIf i = nowNum Then
                Btn_nums(i).BackColor = Form0.nowsimei
            ElseIf nums.Contains(i) Then
                Btn_nums(i).BackColor = Form0.beforesimei
            Else
                Btn_nums(i).BackColor = Form0.simeied
            End If
        Next
    End Sub

    Private Sub Btn_simei_Click(sender As Object, e As EventArgs) Handles Btn_simei.Click
        CallNext()
    End Sub

    ' A click on a number leaves it out or takes it back in.
    Private Sub Btn_nums_Click(sender As Object, e As EventArgs)
        Dim i As Integer = sender.Tag
        Form0.simeinot(i) = Not Form0.simeinot(i)
        ShowNumbers()
    End Sub

    ' Form0 sets SimeiKeyPressed when its second hotkey arrives; it is cleared here.
    Private Sub Tmr_key_Tick(sender As Object, e As EventArgs) Handles Tmr_key.Tick
        If Form0.SimeiKeyPressed Then
            Form0.SimeiKeyPressed = False
            CallNext()
        End If
        ShowNumbers()
    End Sub

    Private Sub Btn_io_Click(sender As Object, e As EventArgs) Handles Btn_io.Click
        Dim f As New I_O_Form
        f.MdiParent = MdiParent
        f.Show()
    End Sub
End Class
