' Main MDI window of the program: its menus open tool windows and web pages as child windows, a
' background worker keeps a class-timer progress bar and labels in the status strip current, and
' makekey registers up to two Ctrl-based global hotkeys. The worker loop writes Progress, NowClass
' and RestTime, and ProgressChanged reads them on the UI thread, so these fields are the only link
' between the two. SummerOrWinter is set from the month at load and can be replaced from the
' settings window. Hotkeys from makekey are released by the next makekey call or when the form
' closes.
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Component

Public Class Form0
    Public S1 As Boolean
    ''' <summary>
    ''' True only while LockToolStripMenuItem1_Click calls CancelAsync; DoWork spins on it if
    ''' cancellation is already pending when it starts.
    ''' </summary>
    Dim Locking As Boolean
    'simei7からコピペ―――――――――――――――――
    Public nowsimei As Color
    Public simeied As Color
    Public beforesimei As Color
    Public sbackcolor As Color
    ''' <summary>
    ''' Thirty-one entries, indices 0 to 30, each starting at 1.
    ''' </summary>
    Public simeimoto() As Integer = {1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1}
    ''' <summary>
    ''' Two flags, indices 0 and 1, because VB array bounds are inclusive.
    ''' </summary>
    Public simeiflag(1) As Boolean
    Dim UName As String
    Dim Pw As String
    Dim _debug_ As Boolean
    '――――――――――――――――――――――――――――――
    Dim SummerOrWinter As Integer
    ''' <summary>
    ''' Shared with ProgressChanged, which turns it into label text through Class2Period; its only
    ''' other use here is being handed to GetNowCT.
    ''' </summary>
    Dim NowClass As Integer
    Dim RestTime As TimeSpan
    Dim Progress As Double

    ''' <summary>
    ''' Upper bound 30 is inclusive, so each of these arrays has 31 slots.
    ''' </summary>
    Public simeilist(30) As Integer
    Public simeinot(30) As Boolean

#Region "HOTKEY"
    Private Declare Function RegisterHotKey Lib "user32" (ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Keys) As Integer

    Private Declare Function UnregisterHotKey Lib "user32" (ByVal hwnd As IntPtr, ByVal id As Integer) As Integer

    ''' <summary>
    ''' The returned atom doubles as the hotkey id, which WndProc compares with WParam to tell the
    ''' two hotkeys apart.
    ''' </summary>
    Private Declare Function GlobalAddAtom Lib "kernel32" Alias "GlobalAddAtomA" (ByVal lpString As String) As Short

    Private Declare Function GlobalDeleteAtom Lib "kernel32" (ByVal nAtom As Short) As Short
#End Region

    Const MOD_ALT As Integer = &H1 'ALTキー
    Const MOD_CONTROL As Integer = &H2 'CTRLキー
    Const MOD_SHIFT As Integer = &H4 'SHIFTキー
    Const MOD_WIN As Integer = &H8 'WINDOWSキー
    Const WM_HOTKEY As Integer = &H312
    Dim GUID As String = "{C9FEAA38-9499-47AC-8C7D-FC127F15B652}" 'GUIDの定義

    Public SimeiKeyPressed As Boolean = False
    ''' <summary>
    ''' Holds a live atom and registration only while ID1Enabled is True; the same holds for
    ''' hotkeyID2 with ID2Enabled.
    ''' </summary>
    Private hotkeyID1 As Short
    Private hotkeyID2 As Short
    Private ID1Enabled As Boolean = False
    Private ID2Enabled As Boolean = False


    Private Sub Form0_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Open child windows are listed automatically under the Opened menu item.
        Me.MenuStrip1.MdiWindowListItem = Me.OpenedToolStripMenuItem
        ' Example: July gives 0, January gives 1, March gives 1.
        If Now.Month >= 4 And Now.Month <= 9 Then
            SummerOrWinter = 0
        Else
            SummerOrWinter = 1
        End If
        ' ReportProgress throws unless WorkerReportsProgress is True, so it must be set before the
        ' worker starts.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.RunWorkerAsync()


        nowsimei = Color.Blue
        simeied = Color.Black
        beforesimei = Color.White
        sbackcolor = Color.WhiteSmoke




        For i = 1 To 30

        Next

    End Sub
    Private Sub RandomizerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomizerToolStripMenuItem.Click

        Dim f As New Form1n
        f.MdiParent = Me
        f.Show()


    End Sub

    Private Sub AnswerHiderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnswerHiderToolStripMenuItem.Click

        Dim f As New Form2n
        f.MdiParent = Me
        f.Show()
    End Sub
    Private Sub MFirstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MFirstToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example")
        f.MdiParent = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' Opens the same page as MFirstToolStripMenuItem_Click; every handler below that calls it does
    ''' the same.
    ''' </summary>
    Private Sub MSecondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MSecondToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub MThirdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MThirdToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SFirstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SFirstToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example/SocialStudies/Geography/server_archive/index.html")
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub SSecondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SSecondToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SThirdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SThirdToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub


    Private Sub JapaneseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JapaneseToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub CFirstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CFirstToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example/science/First/fscommand/top.html")
        f.MdiParent = Me
        f.Show()
    End Sub
    Private Sub CSecondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSecondToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example/science/Second/fscommand/top.html")
        f.MdiParent = Me
        f.Show()
    End Sub
    Private Sub CThirdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CThirdToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example/science/Third/fscommand/top.html")
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub EFirstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EFirstToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ESecondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ESecondToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Form0_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only ids that makekey registered successfully are released, so a failed or skipped key
        ' is never unregistered twice.
        If (ID1Enabled) Then
            'Hotkeyの登録解除
            UnregisterHotKey(Me.Handle, hotkeyID1)
            'Atomの解放
            GlobalDeleteAtom(hotkeyID1)
        End If

        If (ID2Enabled) Then
            'Hotkeyの登録解除
            UnregisterHotKey(Me.Handle, hotkeyID2)
            'Atomの解放
            GlobalDeleteAtom(hotkeyID2)
        End If

        ID1Enabled = False
        ID2Enabled = False
    End Sub


    Private Sub EThirdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EThirdToolStripMenuItem.Click
        MFirstToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SIMEI7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SIMEI7ToolStripMenuItem.Click
        OpenSIMEI()
    End Sub

    Private Sub RandomizerNNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomizerNNToolStripMenuItem.Click

        Dim f As New RandN
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub RaSPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RaSPToolStripMenuItem.Click
        Dim f As New RaSP
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub RandomizerSSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RandomizerSSToolStripMenuItem.Click
        Dim f As New RandS
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub TimerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimerToolStripMenuItem.Click
        Dim f As New Timern
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoToolStripMenuItem.Click
        Dim f As New info
        f.MdiParent = Me
        f.Show()

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and its outer loop has no exit, so it reaches the UI only through
    ''' the shared fields and ReportProgress.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If BackgroundWorker1.CancellationPending Then

            Do Until Locking
            Loop

        End If
        Dim gs As New MainModule.MainClass
        Do


            ' NowClass and RestTime are also shared with ProgressChanged; this call is the only
            ' place this class hands them anywhere after load.
            Progress = gs.GetNowCT(Now, SummerOrWinter, NowClass, RestTime)

            ' The value passed here goes unused; ProgressChanged reads the field Progress instead.
            BackgroundWorker1.ReportProgress(CInt(Progress))
            Dim CheckTime As DateTime
            ' Paces the loop by spinning until the clock passes CheckTime: one tick per second
            ' normally.
            CheckTime = Now.AddSeconds(1)
            If BackgroundWorker1.CancellationPending Then
                ' After CancelAsync the loop keeps running, but ticks every five seconds instead
                ' of every second.
                CheckTime = Now.AddSeconds(5)
            End If
            Do
            Loop Until CheckTime <= Now

        Loop
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Try
            ' Progress is a fraction from 0 to 1, scaled for the bar, e.g. 0.25 gives 25. Outside
            ' that range the bar and time label keep their last values.
            If Progress >= 0 And Progress <= 1 Then
                ToolStripProgressBar1.Value = CInt(Progress * 100)
                ToolStripStatusLabel1.Text = RestTime.ToString
            End If


            ' A new instance is made on each report just to map NowClass to label text.
            Dim gs As New MainModule.MainClass
            ToolStripStatusLabel2.Text = gs.Class2Period(NowClass)
        Catch ex As Exception
            ' Any failure here, including one thrown by Class2Period, requests cancellation, which
            ' only slows DoWork to five-second ticks.
            BackgroundWorker1.CancelAsync()
            ' Comparing with the current label text writes the error once; repeats of the same
            ' message leave the labels alone.
            If Not (ToolStripStatusLabel1.Text = ex.Message) Then

                ToolStripStatusLabel2.Text = "エラーが発生したため授業タイマーを停止しました"
                ToolStripStatusLabel1.Text = ex.Message
            End If
        End Try
    End Sub

    Private Sub OtherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtherToolStripMenuItem.Click
        Dim f As New webview("http://lessons.example")
        f.MdiParent = Me
        f.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Dim f As New config
        f.MdiParent = Me
        f.Show()
        ' Show returns without waiting, so st1 is read once the window closes, after any choice.
        ' Only 0 or 1 replaces SummerOrWinter; any other st1 keeps the month-based value.
        AddHandler f.FormClosed, Sub()
                                     If f.st1 = 0 Or f.st1 = 1 Then
                                         SummerOrWinter = f.st1
                                     End If
                                 End Sub
    End Sub

    Private Sub LockToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LockToolStripMenuItem1.Click
        Dim f As New lock
        ' Show returns without waiting, so Locking is True only while CancelAsync runs.
        Locking = True
        BackgroundWorker1.CancelAsync()
        f.Show()
        Locking = False
    End Sub

    Private Sub OpenSIMEI()
        Dim f As New SIMEI8
        f.MdiParent = Me
        f.Show()
    End Sub
#Region "Hotkey"
    ''' <summary>
    ''' The base call runs first so ordinary window messages are handled before the hotkey check.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message) 'オーバーライド
        'このフォームに関連するウィンドウメッセージを受信
        MyBase.WndProc(m)

        If (m.Msg = WM_HOTKEY) Then
            'ホットキーのメッセージを受信
            Select Case m.WParam
                Case hotkeyID1
                    ' Switching TopMost on and off brings the window to the front without leaving
                    ' it pinned above other windows.
                    Me.TopMost = True
                    Me.TopMost = False
                Case hotkeyID2
                    ' Only sets the public flag; nothing in this class clears it again.
                    SimeiKeyPressed = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Replaces both hotkeys each call: existing registrations are released first, then each key is
    ''' registered with Ctrl as the only modifier.
    ''' </summary>
    Public Sub makekey(ByVal key1 As Keys, ByVal key2 As Keys)
        If (ID1Enabled) Then
            'Hotkeyの登録解除
            UnregisterHotKey(Me.Handle, hotkeyID1)
            'Atomの解放
            GlobalDeleteAtom(hotkeyID1)
        End If

        If (ID2Enabled) Then
            'Hotkeyの登録解除
            UnregisterHotKey(Me.Handle, hotkeyID2)
            'Atomの解放
            GlobalDeleteAtom(hotkeyID2)
        End If

        ID1Enabled = False
        ID2Enabled = False

        ' Keys.None equals Nothing, so passing it skips that hotkey; for example makekey(Keys.F1,
        ' Keys.None) registers only Ctrl+F1.
        If Not (IsNothing(key1)) And Not (key1 = Nothing) Then

            ' ホットキーの登録
            Me.hotkeyID1 = GlobalAddAtom("GlobalHotKey1 " & Me.GetHashCode().ToString())
            ' RegisterHotKey returns nonzero on success, which VB treats as True.
            If (RegisterHotKey(Me.Handle, Me.hotkeyID1, MOD_CONTROL, key1)) Then
                ' ホットキーの登録が成功した場合
                ID1Enabled = True
            Else
                ' ホットキーの登録に失敗した場合
                ' ホットキーのリリース
                MessageBox.Show("Key1-Resistring Error!")
                UnregisterHotKey(Me.Handle, Me.hotkeyID1)
                'Atomの解放
                GlobalDeleteAtom(Me.hotkeyID1)
                ' Leaving here means key2 is never tried when key1 fails, and both enabled flags
                ' stay False.
                Exit Sub
            End If
        End If


        If Not (IsNothing(key2)) And Not (key2 = Nothing) Then

            ' ホットキーの登録
            Me.hotkeyID2 = GlobalAddAtom("GlobalHotKey2 " & Me.GetHashCode().ToString())
            ' Same steps as key1, using the second atom and MOD_CONTROL again.
            If (RegisterHotKey(Me.Handle, Me.hotkeyID2, MOD_CONTROL, key2)) Then
                ' ホットキーの登録が成功した場合
                ID2Enabled = True
            Else
                ' ホットキーの登録に失敗した場合
                ' ホットキーのリリース
                MessageBox.Show("Key2-Resistring Error!")
                UnregisterHotKey(Me.Handle, Me.hotkeyID2)
                'Atomの解放
                GlobalDeleteAtom(Me.hotkeyID2)
                ' Key1 may already be registered at this point; ID1Enabled keeps it so FormClosing
                ' or the next makekey releases it.
                Exit Sub
            End If
        End If
    End Sub

#End Region

End Class
