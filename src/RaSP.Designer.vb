<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RaSP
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RaSPAdjustToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RowNumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RowNumToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.ColNumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColNumToolStripComboBox = New System.Windows.Forms.ToolStripComboBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RaSPAdjustToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1182, 28)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'RaSPAdjustToolStripMenuItem
        '
        Me.RaSPAdjustToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RowNumToolStripMenuItem, Me.ColNumToolStripMenuItem})
        Me.RaSPAdjustToolStripMenuItem.Name = "RaSPAdjustToolStripMenuItem"
        Me.RaSPAdjustToolStripMenuItem.Size = New System.Drawing.Size(110, 24)
        Me.RaSPAdjustToolStripMenuItem.Text = "RaSP-調節(&A)"
        '
        'RowNumToolStripMenuItem
        '
        Me.RowNumToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RowNumToolStripComboBox})
        Me.RowNumToolStripMenuItem.Name = "RowNumToolStripMenuItem"
        Me.RowNumToolStripMenuItem.Size = New System.Drawing.Size(181, 26)
        Me.RowNumToolStripMenuItem.Text = "行数(&R)"
        '
        'RowNumToolStripComboBox
        '
        Me.RowNumToolStripComboBox.Items.AddRange(New Object() {"4", "5", "6", "7", "8"})
        Me.RowNumToolStripComboBox.Name = "RowNumToolStripComboBox"
        Me.RowNumToolStripComboBox.Size = New System.Drawing.Size(121, 28)
        '
        'ColNumToolStripMenuItem
        '
        Me.ColNumToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColNumToolStripComboBox})
        Me.ColNumToolStripMenuItem.Name = "ColNumToolStripMenuItem"
        Me.ColNumToolStripMenuItem.Size = New System.Drawing.Size(181, 26)
        Me.ColNumToolStripMenuItem.Text = "列数(&C)"
        '
        'ColNumToolStripComboBox
        '
        Me.ColNumToolStripComboBox.Items.AddRange(New Object() {"4", "5", "6", "7", "8"})
        Me.ColNumToolStripComboBox.Name = "ColNumToolStripComboBox"
        Me.ColNumToolStripComboBox.Size = New System.Drawing.Size(121, 28)
        '
        'RaSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(1182, 703)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "RaSP"
        Me.Text = "RaSP"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RaSPAdjustToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RowNumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ColNumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RowNumToolStripComboBox As ToolStripComboBox
    Friend WithEvents ColNumToolStripComboBox As ToolStripComboBox
End Class
