Imports System.Reflection

''' <summary>
''' Drives the program's forms on the test thread (the runner is started with -maxthreads 1, so all
''' tests share one thread and so one default instance of Form0).
''' </summary>
Module Helpers
    ''' <summary>Every test class joins this one collection, so that all run in turn on one thread.</summary>
    <CollectionDefinition("forms")>
    Public Class FormsCollection
    End Class

    ''' <summary>The main window as the program joins it: Form0's default instance, shown.</summary>
    Function Main0() As Form0
        Dim f0 = _garleRio.My.MyProject.Forms.Form0
        If Not f0.Visible Then f0.Show()
        Return f0
    End Function

    ''' <summary>The newest MDI child of type T that a click on item (menu item or button) opened.</summary>
    Function Opened(Of T As Form)(item As Object) As T
        item.PerformClick()
        Return Main0().MdiChildren.OfType(Of T).Last
    End Function

    ''' <summary>Runs the message loop until done gives True or the time is up.</summary>
    Sub Pump(done As Func(Of Boolean), Optional seconds As Double = 10)
        Dim limit = Now.AddSeconds(seconds)
        Do Until done() Or Now > limit
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Runs act; each modal window it opens (a message box or a file dialog) is handed to answer,
    ''' or closed, once it shows, and again on each tick while it stays. Returns the first one's
    ''' message box text or caption, or Nothing when no modal window came up.
    ''' </summary>
    Function Modal(act As Action, Optional answer As Action(Of Form) = Nothing) As String
        Dim shown As String = Nothing, windows As New List(Of Form)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim window = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(o) o.Modal And o.Visible)
                If window Is Nothing Then Exit Sub
                If Not windows.Contains(window) Then
                    windows.Add(window)
                    Dim text = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If shown Is Nothing Then shown = If(text Is Nothing, window.Text, text.GetValue(window))
                End If
                If answer Is Nothing Then window.Close() Else answer(window)
            End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
            ' A file dialog keeps its window for its next ShowDialog.
            windows.Where(Function(w) w.GetType().DeclaringType IsNot GetType(CommonDialog)).ToList().ForEach(Sub(w) w.Dispose())
        End Try
        Return shown
    End Function

    ''' <summary>Runs act and accepts the file dialog it opens with file name path.</summary>
    Sub WithFile(act As Action, dialog As FileDialog, path As String, filterIndex As Integer)
        dialog.FileName = path
        dialog.FilterIndex = filterIndex
        Assert.NotNull(Modal(act, Sub(f) f.AcceptButton?.PerformClick()))
    End Sub

    ''' <summary>Calls a Protected member, such as a form's WndProc or OnKeyPress.</summary>
    Sub CallProtected(target As Object, name As String, ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Function PrivateField(target As Object, name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function
End Module
