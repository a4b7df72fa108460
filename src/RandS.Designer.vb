<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RandS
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
        Me.Num_min = New System.Windows.Forms.NumericUpDown()
        Me.Num_max = New System.Windows.Forms.NumericUpDown()
        Me.Btn_num = New System.Windows.Forms.Button()
        Me.Lbl_first = New System.Windows.Forms.Label()
        Me.Lbl_second = New System.Windows.Forms.Label()
        Me.Txt_log = New System.Windows.Forms.TextBox()
        Me.Btn_reset = New System.Windows.Forms.Button()
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Num_min
        '
        Me.Num_min.AllowDrop = True
        Me.Num_min.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_min.Location = New System.Drawing.Point(12, 153)
        Me.Num_min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_min.Name = "Num_min"
        Me.Num_min.Size = New System.Drawing.Size(75, 28)
        Me.Num_min.TabIndex = 3
        Me.Num_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_max
        '
        Me.Num_max.AllowDrop = True
        Me.Num_max.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_max.Location = New System.Drawing.Point(473, 153)
        Me.Num_max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_max.Name = "Num_max"
        Me.Num_max.Size = New System.Drawing.Size(75, 28)
        Me.Num_max.TabIndex = 5
        Me.Num_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_max.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Btn_num
        '
        Me.Btn_num.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_num.Font = New System.Drawing.Font("游ゴシック", 96.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_num.Location = New System.Drawing.Point(130, 12)
        Me.Btn_num.Name = "Btn_num"
        Me.Btn_num.Size = New System.Drawing.Size(300, 300)
        Me.Btn_num.TabIndex = 6
        Me.Btn_num.Text = "-"
        Me.Btn_num.UseVisualStyleBackColor = False
        '
        'Lbl_first
        '
        Me.Lbl_first.AutoSize = True
        Me.Lbl_first.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_first.Location = New System.Drawing.Point(93, 155)
        Me.Lbl_first.Name = "Lbl_first"
        Me.Lbl_first.Size = New System.Drawing.Size(31, 21)
        Me.Lbl_first.TabIndex = 10
        Me.Lbl_first.Text = "≦"
        '
        'Lbl_second
        '
        Me.Lbl_second.AutoSize = True
        Me.Lbl_second.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_second.Location = New System.Drawing.Point(436, 155)
        Me.Lbl_second.Name = "Lbl_second"
        Me.Lbl_second.Size = New System.Drawing.Size(31, 21)
        Me.Lbl_second.TabIndex = 11
        Me.Lbl_second.Text = "≦"
        '
        'Txt_log
        '
        Me.Txt_log.Font = New System.Drawing.Font("游ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_log.Location = New System.Drawing.Point(554, 53)
        Me.Txt_log.Multiline = True
        Me.Txt_log.Name = "Txt_log"
        Me.Txt_log.ReadOnly = True
        Me.Txt_log.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_log.Size = New System.Drawing.Size(200, 259)
        Me.Txt_log.TabIndex = 12
        '
        'Btn_reset
        '
        Me.Btn_reset.Font = New System.Drawing.Font("游ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_reset.Location = New System.Drawing.Point(648, 12)
        Me.Btn_reset.Name = "Btn_reset"
        Me.Btn_reset.Size = New System.Drawing.Size(106, 35)
        Me.Btn_reset.TabIndex = 13
        Me.Btn_reset.Text = "リセット"
        Me.Btn_reset.UseVisualStyleBackColor = True
        '
        'RandS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(766, 324)
        Me.Controls.Add(Me.Btn_reset)
        Me.Controls.Add(Me.Txt_log)
        Me.Controls.Add(Me.Lbl_second)
        Me.Controls.Add(Me.Lbl_first)
        Me.Controls.Add(Me.Btn_num)
        Me.Controls.Add(Me.Num_max)
        Me.Controls.Add(Me.Num_min)
        Me.MaximizeBox = False
        Me.Name = "RandS"
        Me.Text = "RandomizerS 1.0.0.0"
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Num_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_num As System.Windows.Forms.Button
    Friend WithEvents Lbl_first As System.Windows.Forms.Label
    Friend WithEvents Lbl_second As System.Windows.Forms.Label
    Friend WithEvents Txt_log As System.Windows.Forms.TextBox
    Friend WithEvents Btn_reset As System.Windows.Forms.Button
End Class
