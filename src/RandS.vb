''' <summary>
''' Draws random numbers from the Num_min to Num_max range without repeats, showing each one on
''' Btn_num and prepending it to Txt_log. Log keeps one flag per number from 1 to 100 at index
''' number minus 1. The reset handler clears it after confirmation.
''' </summary>
Public Class RandS
    Public Log(99) As Boolean, Count As Byte

    Private Sub Btn_reset_Click(sender As Object, e As EventArgs) Handles Btn_reset.Click
        If MsgBox("本当にデータをリセットしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Array.Clear(Log, 0, 100)
            Count = 0
            Btn_num.Text = "-"
            Txt_log.Text = ""
        End If
    End Sub

    Private Sub Btn_num_Click(sender As Object, e As EventArgs) Handles Btn_num.Click
        ' Random.Next throws when its lower bound exceeds its upper one, so a reversed range stops
        ' here.
        If Num_min.Value > Num_max.Value Then
            MsgBox("指名範囲を正しく設定してください。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim rnd As New Random, ranum As Integer
        Count = 0

        Do
            ' The upper bound is exclusive, so a range of 1 to 40 calls Next(1, 41), and 40 can be
            ' drawn.
            ranum = rnd.Next(Convert.ToInt32(Num_min.Value), Convert.ToInt32(Num_max.Value + 1))
            Count += 1

            ' Count counts draws in this click; 120 draws without a free number ends the round once
            ' no number in the range is left free.
            If Count > 120 And Array.IndexOf(Log, False, CInt(Num_min.Value) - 1, CInt(Num_max.Value - Num_min.Value) + 1) >= 0 Then Count = 0
            ' This is reached only when no number in the range is free; both answers exit without
            ' drawing.
            If Count > 120 Then
                If MsgBox("全員の指名が終わりました。既指名データをリセットしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Array.Clear(Log, 0, 100)
                    Count = 0
                    Btn_num.Text = "-"
                    Txt_log.Text = ""
                    Exit Sub
                End If
                Exit Sub
            End If
        Loop While Log(ranum - 1) = True

        Log(ranum - 1) = True
        Btn_num.Text = ranum
        Txt_log.Text = ranum.ToString + vbCrLf + Txt_log.Text
    End Sub
End Class
