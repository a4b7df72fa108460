<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class lock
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
        Me.Txt_pass = New System.Windows.Forms.TextBox()
        Me.Btn_lock = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Txt_pass
        '
        Me.Txt_pass.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txt_pass.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_pass.Location = New System.Drawing.Point(40, 80)
        Me.Txt_pass.Name = "Txt_pass"
        Me.Txt_pass.Size = New System.Drawing.Size(200, 39)
        Me.Txt_pass.TabIndex = 0
        Me.Txt_pass.UseSystemPasswordChar = True
        '
        'Btn_lock
        '
        Me.Btn_lock.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_lock.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_lock.Location = New System.Drawing.Point(246, 75)
        Me.Btn_lock.Name = "Btn_lock"
        Me.Btn_lock.Size = New System.Drawing.Size(120, 50)
        Me.Btn_lock.TabIndex = 1
        Me.Btn_lock.Text = "ロック"
        Me.Btn_lock.UseVisualStyleBackColor = True
        '
        'lock
        '
        Me.AcceptButton = Me.Btn_lock
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 200)
        Me.Controls.Add(Me.Btn_lock)
        Me.Controls.Add(Me.Txt_pass)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "lock"
        Me.Text = "PCLocker"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_pass As TextBox
    Friend WithEvents Btn_lock As Button
End Class
