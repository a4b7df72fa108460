''' <summary>
''' Runs a random draw over a numbered list of 100, picking a number between Num_min and Num_max
''' that has not yet been called. B_chk holds one called flag per number, with number n at index n -
''' 1. Ckl_main's check boxes mirror B_chk in both directions: the draw and reset handlers push
''' B_chk into the list, and ItemCheck copies user clicks back into B_chk. IsManual lets the draw
''' handler skip the ItemCheck event its own update raises. B_cnt counts the draws made in one
''' click. Once no number in the range is left, the draw handler offers to clear all flags.
''' </summary>
Public Class Form1n
    Public B_chk(99) As Boolean
    Public B_cnt As Byte
    Public IsManual As Boolean = True

    Private Sub Btn_num_Click(sender As Object, e As EventArgs) Handles Btn_num.Click
        If Num_min.Value > Num_max.Value Then
            MsgBox("指名範囲を正しく設定してください。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim rnd As New Random

        ' The draw count starts over on each click, so the 120-draw limit applies per click.
        B_cnt = 0

        Dim num As Integer
        Do
            ' Random.Next excludes its upper bound, so the +1 lets Num_max itself be drawn.
            num = rnd.Next(Num_min.Value, Num_max.Value + 1)

            B_cnt += 1
            ' Over 120 draws landing only on called numbers end the round only when no number in the
            ' range is left uncalled; while one is left, drawing goes on.
            If B_cnt > 120 And Array.IndexOf(B_chk, False, CInt(Num_min.Value) - 1, CInt(Num_max.Value - Num_min.Value) + 1) >= 0 Then B_cnt = 0
            If B_cnt > 120 Then
                If MsgBox("全員の指名が終わりました。既指名データをリセットしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    For i = 0 To 99
                        B_chk(i) = False
                        Ckl_main.SetItemChecked(i, False)
                    Next

                    B_cnt = 0
                    Lbl_num.Text = "0"
                End If
                ' No number is drawn on this path, whichever answer is given.
                Exit Sub
            End If
        Loop While B_chk(num - 1)
        ' The drawn number is marked as called, so later clicks redraw it if it comes up again.
        B_chk(num - 1) = True
        Lbl_num.Text = num
        ' This makes the handler skip the first ItemCheck event raised while the list is copied
        ' from B_chk.
        IsManual = False
        For i = 0 To 99
            If B_chk(i) Then
                Ckl_main.SetItemChecked(i, True)
            End If
            If Not B_chk(i) Then
                Ckl_main.SetItemChecked(i, False)
            End If
        Next

    End Sub

    Private Sub Btn_reset_Click(sender As Object, e As EventArgs) Handles Btn_reset.Click
        If MsgBox("本当にデータをリセットしますか？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            For i = 0 To 99
                B_chk(i) = False
                Ckl_main.SetItemChecked(i, False)
            Next

            B_cnt = 0
            Lbl_num.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' A check change by the user updates the number's flag, so hand-marked numbers are skipped by
    ''' later draws.
    ''' </summary>
    Private Sub Ckl_main_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles Ckl_main.ItemCheck
        If Not IsManual Then
            IsManual = True
            Exit Sub
        End If

        If e.NewValue = CheckState.Checked Then
            B_chk(e.Index) = True
        End If
        If e.NewValue = CheckState.Unchecked Then
            B_chk(e.Index) = False
        End If


    End Sub
End Class
