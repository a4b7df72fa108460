<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class config
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.Rdo_summer = New System.Windows.Forms.RadioButton()
        Me.Rdo_winter = New System.Windows.Forms.RadioButton()
        Me.Lbl_key1 = New System.Windows.Forms.Label()
        Me.Cmb_key1 = New System.Windows.Forms.ComboBox()
        Me.Lbl_key2 = New System.Windows.Forms.Label()
        Me.Cmb_key2 = New System.Windows.Forms.ComboBox()
        Me.Btn_apply = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Rdo_summer
        '
        Me.Rdo_summer.AutoSize = True
        Me.Rdo_summer.Location = New System.Drawing.Point(12, 12)
        Me.Rdo_summer.Name = "Rdo_summer"
        Me.Rdo_summer.TabIndex = 0
        Me.Rdo_summer.Text = "夏 (18:00)"
        '
        'Rdo_winter
        '
        Me.Rdo_winter.AutoSize = True
        Me.Rdo_winter.Location = New System.Drawing.Point(140, 12)
        Me.Rdo_winter.Name = "Rdo_winter"
        Me.Rdo_winter.TabIndex = 1
        Me.Rdo_winter.Text = "冬 (17:30)"
        '
        'Lbl_key1
        '
        Me.Lbl_key1.AutoSize = True
        Me.Lbl_key1.Location = New System.Drawing.Point(12, 48)
        Me.Lbl_key1.Name = "Lbl_key1"
        Me.Lbl_key1.TabIndex = 2
        Me.Lbl_key1.Text = "メインウィンドウを前面に: Ctrl +"
        '
        'Cmb_key1
        '
        Me.Cmb_key1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_key1.Items.AddRange(New Object() {"なし"})
        Me.Cmb_key1.Location = New System.Drawing.Point(210, 45)
        Me.Cmb_key1.Name = "Cmb_key1"
        Me.Cmb_key1.Size = New System.Drawing.Size(80, 20)
        Me.Cmb_key1.TabIndex = 3
        '
        'Lbl_key2
        '
        Me.Lbl_key2.AutoSize = True
        Me.Lbl_key2.Location = New System.Drawing.Point(12, 78)
        Me.Lbl_key2.Name = "Lbl_key2"
        Me.Lbl_key2.TabIndex = 4
        Me.Lbl_key2.Text = "SIMEI8で指名: Ctrl +"
        '
        'Cmb_key2
        '
        Me.Cmb_key2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_key2.Items.AddRange(New Object() {"なし"})
        Me.Cmb_key2.Location = New System.Drawing.Point(210, 75)
        Me.Cmb_key2.Name = "Cmb_key2"
        Me.Cmb_key2.Size = New System.Drawing.Size(80, 20)
        Me.Cmb_key2.TabIndex = 5
        '
        'Btn_apply
        '
        Me.Btn_apply.Location = New System.Drawing.Point(215, 110)
        Me.Btn_apply.Name = "Btn_apply"
        Me.Btn_apply.Size = New System.Drawing.Size(75, 23)
        Me.Btn_apply.TabIndex = 6
        Me.Btn_apply.Text = "適用"
        Me.Btn_apply.UseVisualStyleBackColor = True
        '
        'config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 145)
        Me.Controls.Add(Me.Btn_apply)
        Me.Controls.Add(Me.Cmb_key2)
        Me.Controls.Add(Me.Lbl_key2)
        Me.Controls.Add(Me.Cmb_key1)
        Me.Controls.Add(Me.Lbl_key1)
        Me.Controls.Add(Me.Rdo_winter)
        Me.Controls.Add(Me.Rdo_summer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "config"
        Me.Text = "設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Rdo_summer As RadioButton
    Friend WithEvents Rdo_winter As RadioButton
    Friend WithEvents Lbl_key1 As Label
    Friend WithEvents Cmb_key1 As ComboBox
    Friend WithEvents Lbl_key2 As Label
    Friend WithEvents Cmb_key2 As ComboBox
    Friend WithEvents Btn_apply As Button
End Class
