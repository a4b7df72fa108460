<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2n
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Pnl_list = New System.Windows.Forms.Panel()
        Me.Dgv_main = New System.Windows.Forms.DataGridView()
        Me.Sfd_main = New System.Windows.Forms.SaveFileDialog()
        Me.Ofd_main = New System.Windows.Forms.OpenFileDialog()
        Me.Mns_main = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Clm_chk = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Clm_num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Clm_txt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pnl_list.SuspendLayout()
        CType(Me.Dgv_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Mns_main.SuspendLayout()
        Me.SuspendLayout()
        '
        'Pnl_list
        '
        Me.Pnl_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pnl_list.AutoScroll = True
        Me.Pnl_list.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pnl_list.Controls.Add(Me.Dgv_main)
        Me.Pnl_list.Location = New System.Drawing.Point(12, 12)
        Me.Pnl_list.Name = "Pnl_list"
        Me.Pnl_list.Size = New System.Drawing.Size(660, 537)
        Me.Pnl_list.TabIndex = 8
        '
        'Dgv_main
        '
        Me.Dgv_main.AllowDrop = True
        Me.Dgv_main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Meiryo UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_main.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Dgv_main.ColumnHeadersHeight = 35
        Me.Dgv_main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Clm_chk, Me.Clm_num, Me.Clm_txt})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv_main.DefaultCellStyle = DataGridViewCellStyle6
        Me.Dgv_main.Location = New System.Drawing.Point(3, 3)
        Me.Dgv_main.Name = "Dgv_main"
        Me.Dgv_main.RowHeadersWidth = 35
        Me.Dgv_main.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Dgv_main.RowTemplate.Height = 35
        Me.Dgv_main.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dgv_main.ShowCellToolTips = False
        Me.Dgv_main.Size = New System.Drawing.Size(650, 527)
        Me.Dgv_main.TabIndex = 8
        '
        'Sfd_main
        '
        Me.Sfd_main.DefaultExt = "txt"
        Me.Sfd_main.Filter = "garleRio最適化ファイル|*.4sc|テキスト ファイル|*.txt|すべてのファイル|*.*"
        '
        'Ofd_main
        '
        Me.Ofd_main.DefaultExt = "txt"
        Me.Ofd_main.Filter = "garleRio最適化ファイル|*.4sc|テキスト ファイル|*.txt|すべてのファイル|*.*"
        '
        'Mns_main
        '
        Me.Mns_main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.DisplayToolStripMenuItem})
        Me.Mns_main.Location = New System.Drawing.Point(0, 0)
        Me.Mns_main.Name = "Mns_main"
        Me.Mns_main.Size = New System.Drawing.Size(684, 24)
        Me.Mns_main.TabIndex = 9
        Me.Mns_main.Text = "MenuStrip1"
        Me.Mns_main.Visible = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadToolStripMenuItem, Me.WriteToolStripMenuItem})
        Me.FileToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.FileToolStripMenuItem.MergeIndex = 0
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(139, 20)
        Me.FileToolStripMenuItem.Text = "AnswerHider-ファイル(&F)"
        '
        'ReadToolStripMenuItem
        '
        Me.ReadToolStripMenuItem.Name = "ReadToolStripMenuItem"
        Me.ReadToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ReadToolStripMenuItem.Text = "読み込む(&R)..."
        '
        'WriteToolStripMenuItem
        '
        Me.WriteToolStripMenuItem.Name = "WriteToolStripMenuItem"
        Me.WriteToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.WriteToolStripMenuItem.Text = "書き出す(&W)..."
        '
        'DisplayToolStripMenuItem
        '
        Me.DisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WhiteToolStripMenuItem, Me.BlackToolStripMenuItem, Me.NumberToolStripMenuItem})
        Me.DisplayToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.DisplayToolStripMenuItem.MergeIndex = 1
        Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
        Me.DisplayToolStripMenuItem.Size = New System.Drawing.Size(131, 20)
        Me.DisplayToolStripMenuItem.Text = "AnswerHider-表示(&V)"
        '
        'WhiteToolStripMenuItem
        '
        Me.WhiteToolStripMenuItem.Name = "WhiteToolStripMenuItem"
        Me.WhiteToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.WhiteToolStripMenuItem.Text = "すべて白くする(&W)"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.BlackToolStripMenuItem.Text = "すべて黒くする(&B)"
        '
        'NumberToolStripMenuItem
        '
        Me.NumberToolStripMenuItem.Name = "NumberToolStripMenuItem"
        Me.NumberToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NumberToolStripMenuItem.Text = "番号を振りなおす(&N)"
        '
        'Clm_chk
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Clm_chk.DefaultCellStyle = DataGridViewCellStyle7
        Me.Clm_chk.HeaderText = "黒/白"
        Me.Clm_chk.Name = "Clm_chk"
        Me.Clm_chk.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Clm_chk.Text = ""
        Me.Clm_chk.Width = 70
        '
        'Clm_num
        '
        Me.Clm_num.HeaderText = "No."
        Me.Clm_num.Name = "Clm_num"
        Me.Clm_num.Width = 50
        '
        'Clm_txt
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Clm_txt.DefaultCellStyle = DataGridViewCellStyle8
        Me.Clm_txt.HeaderText = ""
        Me.Clm_txt.Name = "Clm_txt"
        Me.Clm_txt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Clm_txt.Width = 485
        '
        'Form2n
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 561)
        Me.Controls.Add(Me.Pnl_list)
        Me.Controls.Add(Me.Mns_main)
        Me.Name = "Form2n"
        Me.Text = "AnswerHider 1.4.1.0"
        Me.Pnl_list.ResumeLayout(False)
        CType(Me.Dgv_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mns_main.ResumeLayout(False)
        Me.Mns_main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pnl_list As Panel
    Friend WithEvents Dgv_main As DataGridView
    Friend WithEvents Sfd_main As SaveFileDialog
    Friend WithEvents Ofd_main As OpenFileDialog
    Friend WithEvents Mns_main As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReadToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WriteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DisplayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumberToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Clm_chk As DataGridViewButtonColumn
    Friend WithEvents Clm_num As DataGridViewTextBoxColumn
    Friend WithEvents Clm_txt As DataGridViewTextBoxColumn
End Class
