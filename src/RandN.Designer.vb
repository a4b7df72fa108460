<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RandN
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Btn_reset = New System.Windows.Forms.Button()
        Me.Lbl_second = New System.Windows.Forms.Label()
        Me.Lbl_first = New System.Windows.Forms.Label()
        Me.Num_max = New System.Windows.Forms.NumericUpDown()
        Me.Num_min = New System.Windows.Forms.NumericUpDown()
        Me.Btn_name = New System.Windows.Forms.Button()
        Me.Lbl_name = New System.Windows.Forms.Label()
        Me.Txt_data = New System.Windows.Forms.TextBox()
        Me.Lbl_third = New System.Windows.Forms.Label()
        Me.Btn_edit = New System.Windows.Forms.Button()
        Me.Lbl_fourth = New System.Windows.Forms.Label()
        Me.Lbl_fifth = New System.Windows.Forms.Label()
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_reset
        '
        Me.Btn_reset.Font = New System.Drawing.Font("游ゴシック", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_reset.Location = New System.Drawing.Point(314, 513)
        Me.Btn_reset.Name = "Btn_reset"
        Me.Btn_reset.Size = New System.Drawing.Size(298, 100)
        Me.Btn_reset.TabIndex = 18
        Me.Btn_reset.Text = "リセット"
        Me.Btn_reset.UseVisualStyleBackColor = True
        '
        'Lbl_second
        '
        Me.Lbl_second.AutoSize = True
        Me.Lbl_second.Font = New System.Drawing.Font("游ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_second.Location = New System.Drawing.Point(368, 466)
        Me.Lbl_second.Name = "Lbl_second"
        Me.Lbl_second.Size = New System.Drawing.Size(50, 42)
        Me.Lbl_second.TabIndex = 15
        Me.Lbl_second.Text = "～"
        '
        'Lbl_first
        '
        Me.Lbl_first.AutoSize = True
        Me.Lbl_first.Font = New System.Drawing.Font("游ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_first.Location = New System.Drawing.Point(12, 466)
        Me.Lbl_first.Name = "Lbl_first"
        Me.Lbl_first.Size = New System.Drawing.Size(155, 42)
        Me.Lbl_first.TabIndex = 13
        Me.Lbl_first.Text = "指名範囲:"
        '
        'Num_max
        '
        Me.Num_max.AllowDrop = True
        Me.Num_max.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_max.Location = New System.Drawing.Point(424, 468)
        Me.Num_max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_max.Name = "Num_max"
        Me.Num_max.Size = New System.Drawing.Size(188, 39)
        Me.Num_max.TabIndex = 16
        Me.Num_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_max.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_min
        '
        Me.Num_min.AllowDrop = True
        Me.Num_min.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_min.Location = New System.Drawing.Point(173, 468)
        Me.Num_min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_min.Name = "Num_min"
        Me.Num_min.Size = New System.Drawing.Size(189, 39)
        Me.Num_min.TabIndex = 14
        Me.Num_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Btn_name
        '
        Me.Btn_name.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Btn_name.Font = New System.Drawing.Font("游ゴシック", 42.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_name.Location = New System.Drawing.Point(12, 513)
        Me.Btn_name.Name = "Btn_name"
        Me.Btn_name.Size = New System.Drawing.Size(298, 100)
        Me.Btn_name.TabIndex = 17
        Me.Btn_name.Text = "指名"
        Me.Btn_name.UseVisualStyleBackColor = False
        '
        'Lbl_name
        '
        Me.Lbl_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl_name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_name.Font = New System.Drawing.Font("游ゴシック", 92.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_name.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_name.Location = New System.Drawing.Point(12, 9)
        Me.Lbl_name.Name = "Lbl_name"
        Me.Lbl_name.Size = New System.Drawing.Size(600, 450)
        Me.Lbl_name.TabIndex = 12
        Me.Lbl_name.Text = "－－－－"
        Me.Lbl_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_data
        '
        Me.Txt_data.Enabled = False
        Me.Txt_data.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_data.Location = New System.Drawing.Point(618, 54)
        Me.Txt_data.Multiline = True
        Me.Txt_data.Name = "Txt_data"
        Me.Txt_data.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_data.Size = New System.Drawing.Size(300, 536)
        Me.Txt_data.TabIndex = 19
        '
        'Lbl_third
        '
        Me.Lbl_third.AutoSize = True
        Me.Lbl_third.Font = New System.Drawing.Font("游ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_third.Location = New System.Drawing.Point(618, 9)
        Me.Lbl_third.Name = "Lbl_third"
        Me.Lbl_third.Size = New System.Drawing.Size(82, 42)
        Me.Lbl_third.TabIndex = 20
        Me.Lbl_third.Text = "名薄"
        '
        'Btn_edit
        '
        Me.Btn_edit.Font = New System.Drawing.Font("游ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_edit.Location = New System.Drawing.Point(848, 12)
        Me.Btn_edit.Name = "Btn_edit"
        Me.Btn_edit.Size = New System.Drawing.Size(70, 39)
        Me.Btn_edit.TabIndex = 21
        Me.Btn_edit.Text = "編集"
        Me.Btn_edit.UseVisualStyleBackColor = True
        '
        'Lbl_fourth
        '
        Me.Lbl_fourth.AutoSize = True
        Me.Lbl_fourth.Font = New System.Drawing.Font("游ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_fourth.Location = New System.Drawing.Point(706, 25)
        Me.Lbl_fourth.Name = "Lbl_fourth"
        Me.Lbl_fourth.Size = New System.Drawing.Size(122, 21)
        Me.Lbl_fourth.TabIndex = 22
        Me.Lbl_fourth.Text = "（一行に一人）"
        '
        'Lbl_fifth
        '
        Me.Lbl_fifth.AutoSize = True
        Me.Lbl_fifth.Font = New System.Drawing.Font("游ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_fifth.Location = New System.Drawing.Point(772, 593)
        Me.Lbl_fifth.Name = "Lbl_fifth"
        Me.Lbl_fifth.Size = New System.Drawing.Size(146, 20)
        Me.Lbl_fifth.TabIndex = 23
        Me.Lbl_fifth.Text = "最大100人、現在1人"
        '
        'RandN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 625)
        Me.Controls.Add(Me.Lbl_fifth)
        Me.Controls.Add(Me.Lbl_fourth)
        Me.Controls.Add(Me.Btn_edit)
        Me.Controls.Add(Me.Lbl_third)
        Me.Controls.Add(Me.Txt_data)
        Me.Controls.Add(Me.Btn_reset)
        Me.Controls.Add(Me.Lbl_second)
        Me.Controls.Add(Me.Lbl_first)
        Me.Controls.Add(Me.Num_max)
        Me.Controls.Add(Me.Num_min)
        Me.Controls.Add(Me.Btn_name)
        Me.Controls.Add(Me.Lbl_name)
        Me.MaximizeBox = False
        Me.Name = "RandN"
        Me.Text = "RandomizerN 1.0.0.0"
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_reset As System.Windows.Forms.Button
    Friend WithEvents Lbl_second As System.Windows.Forms.Label
    Friend WithEvents Lbl_first As System.Windows.Forms.Label
    Friend WithEvents Num_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents Num_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_name As System.Windows.Forms.Button
    Friend WithEvents Lbl_name As System.Windows.Forms.Label
    Friend WithEvents Txt_data As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_third As System.Windows.Forms.Label
    Friend WithEvents Btn_edit As System.Windows.Forms.Button
    Friend WithEvents Lbl_fourth As System.Windows.Forms.Label
    Friend WithEvents Lbl_fifth As System.Windows.Forms.Label

End Class
