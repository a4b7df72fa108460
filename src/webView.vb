''' <summary>
''' Form that shows a web page in a WebBrowser control. It loads the path given to the constructor
''' when the form loads and offers back, forward and refresh menu items.
''' </summary>
Public Class webview

    Private EPath As String

    Sub New(Path As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        EPath = Path
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private Sub webview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A path that Uri cannot parse throws, and the message is shown instead of navigating.
            Dim uri As New Uri(EPath)
            WebBrowser1.Url = uri
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackToolStripMenuItem.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub FowardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FowardToolStripMenuItem.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshToolStripMenuItem.Click
        WebBrowser1.Refresh()
    End Sub
End Class
