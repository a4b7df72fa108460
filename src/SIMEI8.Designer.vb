<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SIMEI8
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
        Me.components = New System.ComponentModel.Container()
        Me.Flp_num = New System.Windows.Forms.FlowLayoutPanel()
        Me.Btn_simei = New System.Windows.Forms.Button()
        Me.Btn_io = New System.Windows.Forms.Button()
        Me.Tmr_key = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Flp_num
        '
        Me.Flp_num.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Flp_num.Location = New System.Drawing.Point(12, 12)
        Me.Flp_num.Name = "Flp_num"
        Me.Flp_num.Size = New System.Drawing.Size(860, 400)
        Me.Flp_num.TabIndex = 0
        '
        'Btn_simei
        '
        Me.Btn_simei.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_simei.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_simei.Location = New System.Drawing.Point(12, 418)
        Me.Btn_simei.Name = "Btn_simei"
        Me.Btn_simei.Size = New System.Drawing.Size(298, 80)
        Me.Btn_simei.TabIndex = 1
        Me.Btn_simei.Text = "指名"
        Me.Btn_simei.UseVisualStyleBackColor = True
        '
        'Btn_io
        '
        Me.Btn_io.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_io.Location = New System.Drawing.Point(772, 475)
        Me.Btn_io.Name = "Btn_io"
        Me.Btn_io.Size = New System.Drawing.Size(100, 23)
        Me.Btn_io.TabIndex = 2
        Me.Btn_io.Text = "入出力(&I)"
        Me.Btn_io.UseVisualStyleBackColor = True
        '
        'Tmr_key
        '
        Me.Tmr_key.Enabled = True
        '
        'SIMEI8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 510)
        Me.Controls.Add(Me.Btn_io)
        Me.Controls.Add(Me.Btn_simei)
        Me.Controls.Add(Me.Flp_num)
        Me.Name = "SIMEI8"
        Me.Text = "SIMEI8"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Flp_num As FlowLayoutPanel
    Friend WithEvents Btn_simei As Button
    Friend WithEvents Btn_io As Button
    Friend WithEvents Tmr_key As Timer
End Class
