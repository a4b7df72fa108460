<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form0
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form0))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.WindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SIMEI7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RandomizerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RandomizerNNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnswerHiderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalTextbookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SocialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SSecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JapaneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScienceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CSecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EFirstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ESecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EThirdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PCLockerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.RandomizerSSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaSPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WindowToolStripMenuItem, Me.OpenedToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(984, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'WindowToolStripMenuItem
        '
        Me.WindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SIMEI7ToolStripMenuItem, Me.RandomizerToolStripMenuItem, Me.RandomizerSSToolStripMenuItem, Me.RandomizerNNToolStripMenuItem, Me.RaSPToolStripMenuItem, Me.AnswerHiderToolStripMenuItem, Me.TimerToolStripMenuItem, Me.DigitalTextbookToolStripMenuItem, Me.ToolStripSeparator1, Me.PCLockerToolStripMenuItem, Me.ToolStripSeparator2, Me.SettingsToolStripMenuItem})
        Me.WindowToolStripMenuItem.Name = "WindowToolStripMenuItem"
        Me.WindowToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.WindowToolStripMenuItem.Text = "ウィンドウ(&W)"
        '
        'SIMEI7ToolStripMenuItem
        '
        Me.SIMEI7ToolStripMenuItem.Name = "SIMEI7ToolStripMenuItem"
        Me.SIMEI7ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SIMEI7ToolStripMenuItem.Text = "SIMEI8(&8)"
        '
        'RandomizerToolStripMenuItem
        '
        Me.RandomizerToolStripMenuItem.Name = "RandomizerToolStripMenuItem"
        Me.RandomizerToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RandomizerToolStripMenuItem.Text = "Randomizer#(&R)"
        '
        'RandomizerNNToolStripMenuItem
        '
        Me.RandomizerNNToolStripMenuItem.Name = "RandomizerNNToolStripMenuItem"
        Me.RandomizerNNToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RandomizerNNToolStripMenuItem.Text = "RandomizerN(&N)"
        '
        'AnswerHiderToolStripMenuItem
        '
        Me.AnswerHiderToolStripMenuItem.Name = "AnswerHiderToolStripMenuItem"
        Me.AnswerHiderToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AnswerHiderToolStripMenuItem.Text = "AnswerHider(&A)"
        '
        'TimerToolStripMenuItem
        '
        Me.TimerToolStripMenuItem.Name = "TimerToolStripMenuItem"
        Me.TimerToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.TimerToolStripMenuItem.Text = "Timer(&T)"
        '
        'DigitalTextbookToolStripMenuItem
        '
        Me.DigitalTextbookToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MathToolStripMenuItem, Me.SocialToolStripMenuItem, Me.JapaneseToolStripMenuItem, Me.ScienceToolStripMenuItem, Me.EnglishToolStripMenuItem, Me.OtherToolStripMenuItem})
        Me.DigitalTextbookToolStripMenuItem.Name = "DigitalTextbookToolStripMenuItem"
        Me.DigitalTextbookToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.DigitalTextbookToolStripMenuItem.Text = "デジタル教科書(&D)"
        '
        'MathToolStripMenuItem
        '
        Me.MathToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MFirstToolStripMenuItem, Me.MSecondToolStripMenuItem, Me.MThirdToolStripMenuItem})
        Me.MathToolStripMenuItem.Name = "MathToolStripMenuItem"
        Me.MathToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.MathToolStripMenuItem.Text = "数学(&M)"
        '
        'MFirstToolStripMenuItem
        '
        Me.MFirstToolStripMenuItem.Name = "MFirstToolStripMenuItem"
        Me.MFirstToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.MFirstToolStripMenuItem.Text = "1年(&1)"
        '
        'MSecondToolStripMenuItem
        '
        Me.MSecondToolStripMenuItem.Name = "MSecondToolStripMenuItem"
        Me.MSecondToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.MSecondToolStripMenuItem.Text = "2年(&2)"
        '
        'MThirdToolStripMenuItem
        '
        Me.MThirdToolStripMenuItem.Name = "MThirdToolStripMenuItem"
        Me.MThirdToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.MThirdToolStripMenuItem.Text = "3年(&3)"
        '
        'SocialToolStripMenuItem
        '
        Me.SocialToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SFirstToolStripMenuItem, Me.SSecondToolStripMenuItem, Me.SThirdToolStripMenuItem})
        Me.SocialToolStripMenuItem.Name = "SocialToolStripMenuItem"
        Me.SocialToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SocialToolStripMenuItem.Text = "社会(&S)"
        '
        'SFirstToolStripMenuItem
        '
        Me.SFirstToolStripMenuItem.Name = "SFirstToolStripMenuItem"
        Me.SFirstToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SFirstToolStripMenuItem.Text = "1年(&1)"
        '
        'SSecondToolStripMenuItem
        '
        Me.SSecondToolStripMenuItem.Name = "SSecondToolStripMenuItem"
        Me.SSecondToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SSecondToolStripMenuItem.Text = "2年(&2)"
        '
        'SThirdToolStripMenuItem
        '
        Me.SThirdToolStripMenuItem.Name = "SThirdToolStripMenuItem"
        Me.SThirdToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SThirdToolStripMenuItem.Text = "3年(&3)"
        '
        'JapaneseToolStripMenuItem
        '
        Me.JapaneseToolStripMenuItem.Name = "JapaneseToolStripMenuItem"
        Me.JapaneseToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.JapaneseToolStripMenuItem.Text = "国語(&J)"
        '
        'ScienceToolStripMenuItem
        '
        Me.ScienceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CFirstToolStripMenuItem, Me.CSecondToolStripMenuItem, Me.CThirdToolStripMenuItem})
        Me.ScienceToolStripMenuItem.Name = "ScienceToolStripMenuItem"
        Me.ScienceToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.ScienceToolStripMenuItem.Text = "科学(&C)"
        '
        'CFirstToolStripMenuItem
        '
        Me.CFirstToolStripMenuItem.Name = "CFirstToolStripMenuItem"
        Me.CFirstToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.CFirstToolStripMenuItem.Text = "1年(&1)"
        '
        'CSecondToolStripMenuItem
        '
        Me.CSecondToolStripMenuItem.Name = "CSecondToolStripMenuItem"
        Me.CSecondToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.CSecondToolStripMenuItem.Text = "2年(&2)"
        '
        'CThirdToolStripMenuItem
        '
        Me.CThirdToolStripMenuItem.Name = "CThirdToolStripMenuItem"
        Me.CThirdToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.CThirdToolStripMenuItem.Text = "3年(&3)"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EFirstToolStripMenuItem, Me.ESecondToolStripMenuItem, Me.EThirdToolStripMenuItem})
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.EnglishToolStripMenuItem.Text = "英語(&E)"
        '
        'EFirstToolStripMenuItem
        '
        Me.EFirstToolStripMenuItem.Name = "EFirstToolStripMenuItem"
        Me.EFirstToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.EFirstToolStripMenuItem.Text = "1年(&1)"
        '
        'ESecondToolStripMenuItem
        '
        Me.ESecondToolStripMenuItem.Name = "ESecondToolStripMenuItem"
        Me.ESecondToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.ESecondToolStripMenuItem.Text = "2年(&2)"
        '
        'EThirdToolStripMenuItem
        '
        Me.EThirdToolStripMenuItem.Name = "EThirdToolStripMenuItem"
        Me.EThirdToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.EThirdToolStripMenuItem.Text = "3年(&3)"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.OtherToolStripMenuItem.Text = "その他(&O)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'PCLockerToolStripMenuItem
        '
        Me.PCLockerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LockToolStripMenuItem1})
        Me.PCLockerToolStripMenuItem.Name = "PCLockerToolStripMenuItem"
        Me.PCLockerToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PCLockerToolStripMenuItem.Text = "PCLocker(&P)"
        '
        'LockToolStripMenuItem1
        '
        Me.LockToolStripMenuItem1.Name = "LockToolStripMenuItem1"
        Me.LockToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.LockToolStripMenuItem1.Text = "ロック(&L)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SettingsToolStripMenuItem.Text = "設定(&S)"
        '
        'OpenedToolStripMenuItem
        '
        Me.OpenedToolStripMenuItem.Name = "OpenedToolStripMenuItem"
        Me.OpenedToolStripMenuItem.Size = New System.Drawing.Size(127, 20)
        Me.OpenedToolStripMenuItem.Text = "開いているウィンドウ(&O)"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.HelpToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.InfoToolStripMenuItem.Text = "情報(&I)"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 689)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(984, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel2.Text = "〇時間目"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(49, 17)
        Me.ToolStripStatusLabel1.Text = "00:00:00"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'RandomizerSSToolStripMenuItem
        '
        Me.RandomizerSSToolStripMenuItem.Name = "RandomizerSSToolStripMenuItem"
        Me.RandomizerSSToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RandomizerSSToolStripMenuItem.Text = "RandomizerS(&S)"
        '
        'RaSPToolStripMenuItem
        '
        Me.RaSPToolStripMenuItem.Name = "RaSPToolStripMenuItem"
        Me.RaSPToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.RaSPToolStripMenuItem.Text = "RaSP(&E)"
        '
        'Form0
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 711)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form0"
        Me.Text = "garleRio授業支援 1.0.0.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RandomizerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnswerHiderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SIMEI7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PCLockerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DigitalTextbookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SocialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScienceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EFirstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ESecondToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EThirdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RandomizerNNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RandomizerSSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RaSPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
