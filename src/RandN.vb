''' <summary>
''' Draws names at random, without repeats, from a roster of up to 100 lines. Leaving the text box
''' locks it, stores its lines and sets the range to 1 through the line count. Number n then uses
''' slot n-1 of both the picked flags and the names. The edit and reset buttons clear the picked
''' flags.
''' </summary>
Public Class RandN
    Public B_chk(99) As Boolean
    ''' <summary>
    ''' Counts draws in one click; it is zeroed each time it passes 120, so it never exceeds 121 and
    ''' stays within Byte range.
    ''' </summary>
    Public B_cnt As Byte
    Public S_names(99) As String
    Private Sub Txt_data_LostFocus(sender As Object, e As EventArgs) Handles Txt_data.LostFocus
        If Split(Txt_data.Text, Environment.NewLine).Length > 100 Then
            MsgBox("人数が最大（100人）を超えています。", vbExclamation)
            Txt_data.Focus()
            Txt_data.Text = ""
        Else
            Txt_data.Enabled = False
            S_names = Split(Txt_data.Text, Environment.NewLine)
            ' Padding back to 100 slots keeps index n-1 valid for any number the range allows; a
            ' trailing newline counts as an extra, empty name.
            ReDim Preserve S_names(99)
            Lbl_fifth.Text = "最大100人、現在" & Split(Txt_data.Text, Environment.NewLine).Length.ToString & "人"
            Num_min.Value = 1
            Num_max.Value = Split(Txt_data.Text, Environment.NewLine).Length
        End If
    End Sub

    Private Sub Btn_edit_Click(sender As Object, e As EventArgs) Handles Btn_edit.Click
        If MsgBox("名簿を編集するとデータがリセットされます。よろしいですか？", vbYesNo) = vbYes Then
            For g = 0 To 99
                B_chk(g) = False
                S_names(g) = ""
            Next
            B_cnt = 0
            Lbl_name.Text = "－－－－"
            Txt_data.Enabled = True
        End If
    End Sub

    Private Sub Btn_name_Click(sender As Object, e As EventArgs) Handles Btn_name.Click
        Dim I_getrand As Integer
        If Num_min.Value > Num_max.Value Then
            MsgBox("指名範囲を正しく設定してください。", vbExclamation)
        Else
            Dim R1 As New Random
            B_cnt = 0
            Do
                ' Random.Next excludes its upper bound, hence the +1: a range of 1 to 3 yields 1,
                ' 2 or 3.
                I_getrand = R1.Next(Convert.ToInt32(Num_min.Value), Convert.ToInt32(Num_max.Value + 1))
                B_cnt += 1

                ' After more than 120 draws in one click without hitting an unpicked number, the
                ' range is treated as fully called once no number in it is left unpicked.
                If B_cnt > 120 And Array.IndexOf(B_chk, False, CInt(Num_min.Value) - 1, CInt(Num_max.Value - Num_min.Value) + 1) >= 0 Then B_cnt = 0
                ' Reached only when every number in range is picked; for a range of 3 to 5 the
                ' check above scans slots 2 through 4.
                If B_cnt > 120 Then
                    If MsgBox("全員の指名が終わりました。既指名データをリセットしますか？", vbYesNo) = vbYes Then
                        For g = 0 To 99
                            B_chk(g) = False
                        Next
                        B_cnt = 0
                        Lbl_name.Text = "－－－－"
                    End If
                    Exit Sub
                End If
            Loop While B_chk(I_getrand - 1) = True
            B_chk(I_getrand - 1) = True

            Lbl_name.Text = S_names(I_getrand - 1)
        End If
    End Sub

    Private Sub Btn_reset_Click(sender As Object, e As EventArgs) Handles Btn_reset.Click
        If MsgBox("本当にデータをリセットしますか？", vbYesNo) = vbYes Then
            ' Unlike edit, this keeps the names and leaves the text box locked.
            For g = 0 To 99
                B_chk(g) = False
            Next
            B_cnt = 0
            Lbl_name.Text = "－－－－"
        End If
    End Sub

End Class
