Imports System.Reflection
Imports _garleRio.MainModule

''' <summary>One test a job, each started from Form0 as a user starts it.</summary>
<Collection("forms")>
Public Class JobTests

    ''' <summary>
    ''' StartProbe subclasses the generated MyApplication so that a test can reach its protected
    ''' start-up hooks without starting the application's message loop.
    ''' </summary>
    Private Class StartProbe
        Inherits _garleRio.My.MyApplication
        ''' <summary>
        ''' Create runs the two protected hooks in turn and returns the MainForm the second one set,
        ''' so the test sees exactly which forms start-up builds.
        ''' </summary>
        Function Create() As Form
            OnCreateSplashScreen()
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub Start_ShowsTheSplashScreenThenForm0()
        Dim app As New StartProbe
        Dim main = app.Create()
        ' IsType both checks that the hook created a SplashScreen and hands it back typed, so its
        ' labels can be read below.
        Dim splash = Assert.IsType(Of SplashScreen)(app.SplashScreen)
        ' Show runs the form's Load handler, so any label text filled in there is set before the
        ' asserts read it.
        splash.Show()
        ' Under the test runner My.Application.Info describes the runner, so the title and version
        ' that the splash screen shows in the program are read off the assembly here.
        Assert.Matches("^バージョン \d+\.\d+\.\d+\.\d+$", splash.Version.Text)
        ' The title and version are taken from the program's own assembly because
        ' My.Application.Info answers for the test runner here.
        Assert.Equal("garleRio授業支援", GetType(Form0).Assembly.GetCustomAttribute(Of AssemblyTitleAttribute).Title)
        Assert.Equal("1.0.0.0", GetType(Form0).Assembly.GetName().Version.ToString)
        Assert.NotNull(splash.MainLayoutPanel.BackgroundImage)
        splash.Close()
        ' The main form must be Form0's default instance, the same object that Main0 and every
        ' other test in this class use.
        Assert.Same(_garleRio.My.MyProject.Forms.Form0, main)
    End Sub

    <Fact>
    Sub StatusBar_ShowsThePeriodOfNow()
        Dim f0 = Main0()
        Dim gs As New MainClass, code As Integer, time As TimeSpan
        ' The season passed is 0 from April to September and 1 otherwise, the summer and winter
        ' values that config stores; GetNowCT writes the period code into code by reference.
        gs.GetNowCT(Now, If(Now.Month >= 4 And Now.Month <= 9, 0, 1), code, time)
        ' Pump gives Form0 up to ten seconds of message loop to put that period into the status
        ' label before the assert reads it.
        Pump(Function() f0.ToolStripStatusLabel2.Text = gs.Class2Period(code))
        Assert.Equal(gs.Class2Period(code), f0.ToolStripStatusLabel2.Text)
    End Sub

    <Fact>
    Sub SIMEI8_CallsEachNumberOnceARound()
        Dim f0 = Main0()
        ' Clearing the counts and the left-out flags puts every number in the lowest-count group,
        ' so the first call may pick any of them.
        Array.Clear(f0.simeilist, 0, 31)
        Array.Clear(f0.simeinot, 0, 31)
        Dim s = Opened(Of SIMEI8)(f0.SIMEI7ToolStripMenuItem)
        ' Index 29 is the thirtieth button; it must lie inside the panel's client area, so all 30
        ' numbers are visible.
        Assert.True(s.Flp_num.ClientRectangle.Contains(s.Flp_num.Controls(29).Bounds))
        Dim colours = Function(c As Color) s.Flp_num.Controls.Cast(Of Control).Count(Function(b) b.BackColor = c)
        Dim called As New List(Of Integer)
        For k = 1 To 30
            s.Btn_simei.PerformClick()
            ' Only numbers with the lowest count are picked, so after click k exactly k numbers
            ' have count 1, and Single finds the one new number among them.
            called.Add(Enumerable.Range(1, 30).Single(Function(i) f0.simeilist(i) = 1 And Not called.Contains(i)))
            ' Load adds the buttons for 1 to 30 in order, so number n is control n - 1.
            Assert.Equal(s.Flp_num.Controls(called.Last - 1).BackColor, f0.nowsimei)
            ' After click k, 30 - k numbers are still uncalled and k - 1 are done; for example, k
            ' = 3 gives 27 and 2. At k = 30 every count is 1, so NotYetCalled returns all 30 and
            ' 29 buttons turn back to beforesimei, which is why the check stops there.
            If k < 30 Then Assert.Equal({30 - k, k - 1}, {colours(f0.beforesimei), colours(f0.simeied)})
        Next
        Assert.Equal(Enumerable.Range(1, 30), called.OrderBy(Function(i) i))
        s.Close()
    End Sub

    <Fact>
    Sub RandomizerSharp_CallsANumberInTheRangeAndTicksIt()
        ' With minimum and maximum both 3, the only possible result is 3; the checked-list item
        ' for it sits at index 2.
        Dim r = Opened(Of Form1n)(Main0().RandomizerToolStripMenuItem)
        r.Num_min.Value = 3
        r.Num_max.Value = 3
        r.Btn_num.PerformClick()
        Assert.Equal("3", r.Lbl_num.Text)
        Assert.True(r.Ckl_main.GetItemChecked(2))
        r.Close()
    End Sub

    <Fact>
    Sub RandomizerS_CallsANumberAndLogsIt()
        ' A range of 7 to 7 forces the call, which shows on the button and opens the log.
        Dim r = Opened(Of RandS)(Main0().RandomizerSSToolStripMenuItem)
        r.Num_min.Value = 7
        r.Num_max.Value = 7
        r.Btn_num.PerformClick()
        Assert.Equal("7", r.Btn_num.Text)
        Assert.StartsWith("7", r.Txt_log.Text)
        r.Close()
    End Sub

    <Fact>
    Sub RandomizerN_CallsOneNameOfTheTypedRoster()
        Dim r = Opened(Of RandN)(Main0().RandomizerNNToolStripMenuItem)
        Dim names = {"佐藤", "鈴木", "高橋"}
        r.Txt_data.Text = String.Join(Environment.NewLine, names)
        ' OnLostFocus is invoked directly because the box never had focus; losing it is what makes
        ' the form recount the roster into Lbl_fifth.
        CallProtected(r.Txt_data, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("最大100人、現在3人", r.Lbl_fifth.Text)
        r.Btn_name.PerformClick()
        Assert.Contains(r.Lbl_name.Text, names)
        r.Close()
    End Sub

    <Fact>
    Sub AnswerHider_WritesReadsAndWritesTheSameBytes()
        Dim f0 = Main0()
        ' Each pass pairs a filter index with the extension it writes: 1 with .4sc, 2 with .txt.
        For Each kind In {(1, ".4sc"), (2, ".txt")}
            ' GetTempFileName creates an empty file; appending the extension gives a new name for
            ' the write to create.
            Dim first = IO.Path.GetTempFileName() & kind.Item2, second = first & "2" & kind.Item2
            Dim a = Opened(Of Form2n)(f0.AnswerHiderToolStripMenuItem)
            ' Rows whose answer cell is Nothing come back as empty strings, as the read-back check
            ' below expects.
            a.Dgv_main.Rows.Add("", "1", Nothing)
            a.Dgv_main.Rows.Add("", "2", "あいう A")
            a.Dgv_main.Rows.Add("", "3", Nothing)
            a.Dgv_main.Rows.Add("", "4", "x")
            ' WithFile presets the dialog's file name and filter and presses its accept button
            ' once it shows.
            WithFile(Sub() a.WriteToolStripMenuItem.PerformClick(), a.Sfd_main, first, kind.Item1)
            Dim b = Opened(Of Form2n)(f0.AnswerHiderToolStripMenuItem)
            WithFile(Sub() b.ReadToolStripMenuItem.PerformClick(), b.Ofd_main, first, kind.Item1)
            Assert.Equal({"", "あいう A", "", "x"}, b.Dgv_main.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(2).Value))
            WithFile(Sub() b.WriteToolStripMenuItem.PerformClick(), b.Sfd_main, second, kind.Item1)
            ' Equal bytes after write, read and write again show that reading loses nothing the
            ' writer puts in the file.
            Assert.Equal(IO.File.ReadAllBytes(first), IO.File.ReadAllBytes(second))
            ' Cancelling either dialog leaves the file and the rows as they were.
            b.Dgv_main(2, 3).Value = "y"
            ' Without an answer, Modal closes each dialog it meets, which cancels the write and
            ' then the read.
            Modal(Sub() b.WriteToolStripMenuItem.PerformClick())
            Modal(Sub() b.ReadToolStripMenuItem.PerformClick())
            Assert.Equal(IO.File.ReadAllBytes(first), IO.File.ReadAllBytes(second))
            ' RowCount 5 is the four rows plus the grid's empty new row.
            Assert.Equal(5, b.Dgv_main.RowCount)
            a.Close()
            b.Close()
        Next
    End Sub

    <Fact>
    Sub Timer_CountsDownToTheEnd()
        Dim t = Opened(Of Timern)(Main0().TimerToolStripMenuItem)
        t.Num_s.Value = 1
        t.But_start.PerformClick()
        ' One second later the timer shows its 終了 box, which Modal closes; the button caption
        ' returning to 開始 marks the end.
        Assert.Equal("終了", Modal(Sub() Pump(Function() t.But_start.Text = "開始")))
        Assert.Equal(0D, t.Num_s.Value)
        t.Close()
    End Sub

    <Fact>
    Sub DigitalTextbooks_EachItemOpensAWindow()
        Dim f0 = Main0()
        ' Each of these 14 menu items must open its own new webview child.
        Dim items = {f0.MFirstToolStripMenuItem, f0.MSecondToolStripMenuItem, f0.MThirdToolStripMenuItem,
                     f0.SFirstToolStripMenuItem, f0.SSecondToolStripMenuItem, f0.SThirdToolStripMenuItem,
                     f0.JapaneseToolStripMenuItem, f0.CFirstToolStripMenuItem, f0.CSecondToolStripMenuItem,
                     f0.CThirdToolStripMenuItem, f0.EFirstToolStripMenuItem, f0.ESecondToolStripMenuItem,
                     f0.EThirdToolStripMenuItem, f0.OtherToolStripMenuItem}
        For Each item In items
            Dim before = f0.MdiChildren.OfType(Of webview).Count
            Dim w = Opened(Of webview)(item)
            Assert.Equal(before + 1, f0.MdiChildren.OfType(Of webview).Count)
            ' Back, forward and refresh are pressed only to show that none of them throws on a
            ' fresh page.
            w.BackToolStripMenuItem.PerformClick()
            w.FowardToolStripMenuItem.PerformClick()
            w.RefreshToolStripMenuItem.PerformClick()
            w.Close()
        Next
    End Sub

    <Fact>
    Sub PCLock_CoversTheScreenUntilTheSamePassword()
        Main0().LockToolStripMenuItem1.PerformClick()
        ' The lock form is found through OpenForms, not MdiChildren, and there must be exactly
        ' one.
        Dim l = Application.OpenForms.OfType(Of lock).Single
        Assert.True(l.TopMost And l.FormBorderStyle = FormBorderStyle.None)
        ' lock_Load sets its bounds to the primary screen's.
        Assert.Equal(Screen.PrimaryScreen.Bounds, l.Bounds)
        l.Txt_pass.Text = "himitsu"
        l.Btn_lock.PerformClick()
        Assert.Equal("解除", l.Btn_lock.Text)
        l.Txt_pass.Text = "wrong"
        Assert.Equal("パスワードが違います。", Modal(Sub() l.Btn_lock.PerformClick()))
        ' A wrong password shows its message and leaves the form open; the right one closes it,
        ' and a closed modeless form is disposed.
        Assert.False(l.IsDisposed)
        l.Txt_pass.Text = "himitsu"
        l.Btn_lock.PerformClick()
        Assert.True(l.IsDisposed)
    End Sub

    <Fact>
    Sub Settings_WinterIsKeptAndReachesForm0()
        Dim f0 = Main0()
        ' Apply saves the season to the user settings, so the old value is kept here and written
        ' back at the end.
        Dim saved = Settings.Default.st1
        Settings.Default.st1 = 0
        Dim c = Opened(Of config)(f0.SettingsToolStripMenuItem)
        c.Rdo_winter.Checked = True
        c.Btn_apply.PerformClick()
        c.Close()
        ' Form0 reads config's st1 when the window closes, so its private SummerOrWinter now holds
        ' 1.
        Assert.Equal(1, PrivateField(f0, "SummerOrWinter"))
        ' Reload drops the in-memory value and rereads what Save stored, so the reopened window
        ' proves 1 was saved.
        Settings.Default.Reload()
        c = Opened(Of config)(f0.SettingsToolStripMenuItem)
        Assert.True(c.Rdo_winter.Checked)
        ' The label must end to the left of its drop-down, so the two don't overlap.
        Assert.True(c.Lbl_key1.Right < c.Cmb_key1.Left)
        c.Close()
        Settings.Default.st1 = saved
        Settings.Default.Save()
    End Sub

    <Fact>
    Sub Info_ShowsWhatTheSplashScreenShows()
        Dim f0 = Main0()
        Dim i = Opened(Of info)(f0.InfoToolStripMenuItem)
        ' A fresh splash screen is shown so that its Load fills in the same three labels that info
        ' fills.
        Dim splash As New SplashScreen
        splash.Show()
        Assert.Equal({splash.ApplicationTitle.Text, splash.Version.Text, splash.Copyright.Text},
                     {i.ApplicationTitle.Text, i.Version.Text, i.Copyright.Text})
        splash.Close()
        i.Close()
    End Sub

    <Fact>
    Sub OpenWindows_ListsTheChildren()
        Dim f0 = Main0()
        Dim t = Opened(Of Timern)(f0.TimerToolStripMenuItem)
        ' The list is read after ShowDropDown, so any items filled in when the menu opens are
        ' there.
        f0.OpenedToolStripMenuItem.ShowDropDown()
        Assert.Contains(f0.OpenedToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem), Function(item) item.Text.EndsWith(t.Text))
        f0.OpenedToolStripMenuItem.HideDropDown()
        t.Close()
    End Sub

    <Fact>
    Sub Hotkeys_KeyTwoCallsANumberInSIMEI8()
        Dim f0 = Main0()
        Dim c = Opened(Of config)(f0.SettingsToolStripMenuItem)
        c.Cmb_key1.SelectedItem = Keys.B
        c.Cmb_key2.SelectedItem = Keys.C
        ' Two different keys, B and C, must register without any message box.
        Assert.Null(Modal(Sub() c.Btn_apply.PerformClick()))
        c.Close()
        ' Clearing the left-out flags leaves numbers to call; the counts are left as they are, so
        ' their sum is taken as the baseline.
        Array.Clear(f0.simeinot, 0, 31)
        Dim s = Opened(Of SIMEI8)(f0.SIMEI7ToolStripMenuItem)
        Dim calls = f0.simeilist.Sum()
        ' WndProc is given a message carrying Form0's private hotkeyID2 as its WParam. Form0 sets
        ' SimeiKeyPressed on its second hotkey, and SIMEI8's timer clears the flag and calls a
        ' number, so the sum rises by exactly one.
        CallProtected(f0, "WndProc", Message.Create(f0.Handle, &H312, New IntPtr(CInt(PrivateField(f0, "hotkeyID2"))), IntPtr.Zero))
        Pump(Function() f0.simeilist.Sum() > calls)
        Assert.Equal(calls + 1, f0.simeilist.Sum())
        Assert.False(f0.SimeiKeyPressed)
        s.Close()
    End Sub

    <Fact>
    Sub RaSP_AKeyBlackensOneSeat()
        Dim r = Opened(Of RaSP)(Main0().RaSPToolStripMenuItem)
        ' A key press made through OnKeyPress with a space must turn exactly one seat black.
        CallProtected(r, "OnKeyPress", New KeyPressEventArgs(" "c))
        Assert.Equal(1, r.SeatList.Cast(Of RaSP.Seat).Count(Function(seat) seat.Draw() Is Brushes.Black))
        r.Close()
    End Sub

    <Fact>
    Sub SIMEIData_ExportThenImportBringsTheCountsBack()
        Dim f0 = Main0()
        Array.Clear(f0.simeilist, 0, 31)
        Array.Clear(f0.simeinot, 0, 31)
        Dim s = Opened(Of SIMEI8)(f0.SIMEI7ToolStripMenuItem)
        ' called counts the buttons coloured simeied, numbers called before the current one.
        Dim called = Function() s.Flp_num.Controls.Cast(Of Control).Count(Function(b) b.BackColor = f0.simeied)
        s.Btn_simei.PerformClick()
        Dim ioForm = Opened(Of I_O_Form)(s.Btn_io)
        ' One call has been made, so the copy holds one number at 1; it is saved through the I/O
        ' window's first button.
        Dim saved = CType(f0.simeilist.Clone(), Integer())
        Dim path = IO.Path.GetTempFileName() & ".xml"
        WithFile(Sub() ioForm.Button1.PerformClick(), ioForm.SaveFileDialog1, path, 1)
        s.Btn_simei.PerformClick()
        s.Btn_simei.PerformClick()
        ' After two more calls, the first two called numbers show as done and the third is
        ' current.
        Assert.Equal(2, called())
        WithFile(Sub() ioForm.Button2.PerformClick(), ioForm.OpenFileDialog1, path, 1)
        ' Importing through the second button brings back the saved counts.
        Assert.Equal(saved, f0.simeilist)
        ' A file without the Simei table changes nothing.
        IO.File.WriteAllText(path, "<garlerio_data><Other><ID>1</ID></Other></garlerio_data>")
        WithFile(Sub() ioForm.Button2.PerformClick(), ioForm.OpenFileDialog1, path, 1)
        Assert.Equal(saved, f0.simeilist)
        ' SIMEI8 redraws from the arrays on its timer: only the number saved as called stays black.
        Pump(Function() called() = 1, 3)
        Assert.Equal(1, called())
        ioForm.Close()
        s.Close()
    End Sub

    <Fact>
    Sub Schedule_GivesTheShareOfTheSpanPassed()
        Dim gs As New MainClass
        ' The day is a Tuesday, the same one the period tests in RuleTests use.
        Dim tuesday As New DateTime(2026, 12, 15)
        Dim chart = gs.makedata(tuesday)
        ' At 10:00 the span found runs from key 2.0 to key 2.5, and a third of it has passed,
        ' which gives 33.
        Dim r = gs.getnowclass(tuesday.AddHours(10), chart)
        Assert.Equal({2.0, 2.5}, {r.stime.Key, r.etime.Key})
        Assert.Equal(33, r.percent)
        Assert.Equal(0, gs.getnowclass(tuesday.Add(New TimeSpan(9, 45, 0)), chart).percent)
        ' The fourth lesson ends at 12:20, 45 minutes after 11:35.
        Assert.Equal(4.5, gs.getnowclass(tuesday.Add(New TimeSpan(12, 30, 0)), chart).stime.Key)
    End Sub
End Class
