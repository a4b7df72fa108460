''' <summary>
''' Runs a count-up or countdown timer whose only time state is the three numeric fields for hours,
''' minutes and seconds. The start button switches running on or off, locks the fields while running
''' and picks the direction. Each TimerMain tick then moves the fields by one second until a limit
''' stops the timer and unlocks them.
''' </summary>
Public Class Timern

    ''' <summary>
    ''' True when started with every field at zero, so ticks count up. False means count down from
    ''' the entered time. It is set only when starting.
    ''' </summary>
    Public IsCountUp As Boolean

    Private Sub But_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_start.Click
        ' The button caption doubles as the running state. Stopping leaves the current values in
        ' place, so a restart counts down from them even after counting up.
        If But_start.Text = "開始" Then
            Num_h.Enabled = False
            Num_m.Enabled = False
            Num_s.Enabled = False
            TimerMain.Enabled = True
            But_start.Text = "中止"
            ' An all-zero start means count up from 0:00:00; any nonzero field means count down.
            If Num_s.Value = 0 And Num_m.Value = 0 And Num_h.Value = 0 Then
                IsCountUp = True
                Exit Sub
            End If
            IsCountUp = False
        ElseIf But_start.Text = "中止" Then
            Num_h.Enabled = True
            Num_m.Enabled = True
            Num_s.Enabled = True
            TimerMain.Enabled = False
            But_start.Text = "開始"
        End If
    End Sub

    Private Sub TimerMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMain.Tick
        If IsCountUp = True Then
            ' Carries like an odometer: for example, 0:59:59 becomes 1:00:00.
            If Num_s.Value = 59 Then
                If Num_m.Value = 59 Then
                    ' 99:59:59 is the ceiling. Reaching it stops the timer and unlocks the fields,
                    ' keeping the values shown.
                    If Num_h.Value = 99 Then
                        TimerMain.Enabled = False
                        MsgBox("最大計測時間を超えました。", MsgBoxStyle.Exclamation, "Timern")
                        Num_h.Enabled = True
                        Num_m.Enabled = True
                        Num_s.Enabled = True
                        But_start.Text = "開始"
                    Else
                        Num_h.Value += 1
                        Num_m.Value = 0
                        Num_s.Value = 0
                    End If
                Else
                    Num_m.Value += 1
                    Num_s.Value = 0
                End If
            Else
                Num_s.Value += 1
            End If
        ElseIf IsCountUp = False Then
            ' Borrows downward: for example, 1:00:00 becomes 0:59:59. At 0:00:00 the timer stops
            ' and the start caption returns.
            If Num_s.Value = 0 Then
                If Num_m.Value = 0 Then
                    If Num_h.Value = 0 Then
                        TimerMain.Enabled = False
                        MsgBox("終了", MsgBoxStyle.Information, "Timern")
                        Num_h.Enabled = True
                        Num_m.Enabled = True
                        Num_s.Enabled = True
                        But_start.Text = "開始"
                    Else
                        Num_h.Value -= 1
                        Num_m.Value = 59
                        Num_s.Value = 59
                    End If
                Else
                    Num_m.Value -= 1
                    Num_s.Value = 59
                End If
            Else
                Num_s.Value -= 1
            End If
        End If
    End Sub
End Class
