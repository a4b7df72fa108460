Imports _garleRio.MainModule

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
<Collection("forms")>
Public Class RuleTests

    ''' <summary>
    ''' Each row gives the time, the season, the expected code and the expected ratio. Two days on,
    ''' 15:00 gives 80 instead of 70, and the Saturday gives -1 for both. At 17:45, season 0 gives
    ''' 75 and season 1 gives 80, in line with leaving at 18:00 in summer and 17:30 in winter.
    ''' </summary>
    <Theory>
    <InlineData("2026-12-15 07:57", 0, 0, 0.9)>
    <InlineData("2026-12-15 09:00", 0, 10, 0.22)>
    <InlineData("2026-12-15 09:40:30", 0, 15, 0.55)>
    <InlineData("2026-12-15 12:30", 0, 45, 0.25)>
    <InlineData("2026-12-15 15:00", 0, 70, 0.22)>
    <InlineData("2026-12-17 15:00", 0, 80, 0)>
    <InlineData("2026-12-15 17:45", 0, 75, 0)>
    <InlineData("2026-12-15 17:45", 1, 80, 0)>
    <InlineData("2026-12-19 15:00", 0, -1, -1)>
    Sub GetNowCT_FindsThePeriodAndItsProgress(time As String, season As Integer, code As Integer, ratio As Double)
        Dim gs As New MainClass, nowClass As Integer = -1, rest As TimeSpan
        ' The ratio is compared to two decimal places.
        Assert.Equal(ratio, gs.GetNowCT(DateTime.Parse(time), season, nowClass, rest), 2)
        Assert.Equal(code, nowClass)
    End Sub

    <Fact>
    Sub Code1_DecodesExactlyWhatItEncoded()
        Dim gs As New MainClass
        Dim text = "あいう AB"
        ' Encoding and then decoding must give back the text exactly, Japanese and spaces
        ' included.
        Assert.Equal(text, gs.Code1(False, gs.Code1(True, text)))
        ' AnswerHider writes one more space before each line break.
        Assert.Equal(text, gs.Code1(False, gs.Code1(True, text) & " "))
    End Sub

    <Fact>
    Sub AnswerHider_HidesAndShowsAnAnswer()
        Dim a = Opened(Of Form2n)(Main0().AnswerHiderToolStripMenuItem)
        a.Dgv_main.Rows.Add("", "1", "answer")
        a.Dgv_main.CurrentCell = a.Dgv_main(0, 0)
        ' Invoking the grid's content-click on the first column twice must toggle the answer cell
        ' black and then back to white.
        CallProtected(a.Dgv_main, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal(Color.Black, a.Dgv_main(2, 0).Style.BackColor)
        CallProtected(a.Dgv_main, "OnCellContentClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal(Color.White, a.Dgv_main(2, 0).Style.BackColor)
        a.Close()
    End Sub

    <Fact>
    Sub Randomizers_RefuseAReversedRangeAndSayWhenAllAreCalled()
        Dim f0 = Main0()
        Dim r1 = Opened(Of Form1n)(f0.RandomizerToolStripMenuItem)
        Dim rs = Opened(Of RandS)(f0.RandomizerSSToolStripMenuItem)
        Dim rn = Opened(Of RandN)(f0.RandomizerNNToolStripMenuItem)
        ' Each tuple holds the minimum box, the maximum box, the call button and the form's called
        ' flags.
        For Each r In {(r1.Num_min, r1.Num_max, r1.Btn_num, r1.B_chk), (rs.Num_min, rs.Num_max, rs.Btn_num, rs.Log), (rn.Num_min, rn.Num_max, rn.Btn_name, rn.B_chk)}
            Dim press = Sub() r.Item3.PerformClick()
            ' Setting the maximum to 2 first and then the minimum to 3 gives a reversed range,
            ' which must be refused.
            r.Item2.Value = 2
            r.Item1.Value = 3
            Assert.Equal("指名範囲を正しく設定してください。", Modal(press))
            ' A range of 2 to 2 calls its one number without a box; the next press finds it called
            ' and offers a reset.
            r.Item1.Value = 2
            Assert.Null(Modal(press))
            Assert.Equal("全員の指名が終わりました。既指名データをリセットしますか？", Modal(press))
            ' One number left of 100 is still found; 120 draws alone miss it about a third of the time.
            r.Item1.Value = 1
            r.Item2.Value = 100
            For k = 0 To 19
                ' Every flag is set except k, and the press must find and set that one.
                For i = 0 To 99 : r.Item4(i) = i <> k : Next
                Assert.Null(Modal(press))
                Assert.True(r.Item4(k))
            Next
        Next
        r1.Close()
        rs.Close()
        rn.Close()
    End Sub

    <Fact>
    Sub RandomizerN_RefusesMoreThan100Names()
        Dim r = Opened(Of RandN)(Main0().RandomizerNNToolStripMenuItem)
        ' 101 lines exceed the limit, so the box is refused and emptied.
        r.Txt_data.Text = String.Join(Environment.NewLine, Enumerable.Range(1, 101))
        Assert.Equal("人数が最大（100人）を超えています。", Modal(Sub() CallProtected(r.Txt_data, "OnLostFocus", EventArgs.Empty)))
        Assert.Equal("", r.Txt_data.Text)
        r.Close()
    End Sub

    <Fact>
    Sub SIMEI8_CallsNoNumberLeftOutAndSaysSoWhenNoneIsLeft()
        Dim f0 = Main0()
        Array.Clear(f0.simeilist, 0, 31)
        Array.Clear(f0.simeinot, 0, 31)
        Dim s = Opened(Of SIMEI8)(f0.SIMEI7ToolStripMenuItem)
        For i = 2 To 30
            ' Clicking the buttons for 2 to 30 leaves them out, so number 1 is the only one left
            ' to call.
            CType(s.Flp_num.Controls(i - 1), Button).PerformClick()
        Next
        Assert.Equal(f0.sbackcolor, s.Flp_num.Controls(1).BackColor)
        s.Btn_simei.PerformClick()
        s.Btn_simei.PerformClick()
        ' Both calls fall on 1, giving it a count of 2.
        Assert.Equal({0, 2, 0}, f0.simeilist.Take(3))
        ' Taking 1 out of the class empties the list, so the next call shows a message and changes
        ' no count.
        f0.simeimoto(1) = 0
        Assert.Equal("指名できる番号がありません。", Modal(Sub() s.Btn_simei.PerformClick()))
        Assert.Equal(2, f0.simeilist.Sum())
        ' Form0 is shared by every test, so its arrays are put back.
        f0.simeimoto(1) = 1
        Array.Clear(f0.simeinot, 0, 31)
        s.Close()
    End Sub

    <Fact>
    Sub Timer_CountsUpFromZero()
        Dim t = Opened(Of Timern)(Main0().TimerToolStripMenuItem)
        ' Starting with the seconds at 0 makes the timer count up.
        t.But_start.PerformClick()
        Pump(Function() t.Num_s.Value = 1, 3)
        Assert.True(t.IsCountUp)
        Assert.Equal(1D, t.Num_s.Value)
        t.Close()
    End Sub

    <Fact>
    Sub PCLock_RefusesAnEmptyPassword()
        Main0().LockToolStripMenuItem1.PerformClick()
        Dim l = Application.OpenForms.OfType(Of lock).Single
        ' An empty password is refused, and the caption stays ロック.
        Assert.Equal("パスワードを入力してください。", Modal(Sub() l.Btn_lock.PerformClick()))
        Assert.Equal("ロック", l.Btn_lock.Text)
        l.Close()
    End Sub

    <Fact>
    Sub Hotkeys_TheSameKeyTwiceIsRefused()
        Dim c = Opened(Of config)(Main0().SettingsToolStripMenuItem)
        c.Cmb_key1.SelectedItem = Keys.D
        c.Cmb_key2.SelectedItem = Keys.D
        ' The same key D twice must be refused with this message.
        Assert.Equal("Key2-Resistring Error!", Modal(Sub() c.Btn_apply.PerformClick()))
        c.Close()
    End Sub
End Class
