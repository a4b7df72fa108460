<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Timern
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
        Me.components = New System.ComponentModel.Container()
        Me.Num_m = New System.Windows.Forms.NumericUpDown()
        Me.Lab_sub = New System.Windows.Forms.Label()
        Me.Num_s = New System.Windows.Forms.NumericUpDown()
        Me.But_start = New System.Windows.Forms.Button()
        Me.TimerMain = New System.Windows.Forms.Timer(Me.components)
        Me.Num_h = New System.Windows.Forms.NumericUpDown()
        Me.Lab_main = New System.Windows.Forms.Label()
        CType(Me.Num_m, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Num_m
        '
        Me.Num_m.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_m.Location = New System.Drawing.Point(201, 12)
        Me.Num_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Num_m.Name = "Num_m"
        Me.Num_m.Size = New System.Drawing.Size(115, 103)
        Me.Num_m.TabIndex = 1
        Me.Num_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab_sub
        '
        Me.Lab_sub.AutoSize = True
        Me.Lab_sub.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lab_sub.Location = New System.Drawing.Point(133, 14)
        Me.Lab_sub.Name = "Lab_sub"
        Me.Lab_sub.Size = New System.Drawing.Size(62, 97)
        Me.Lab_sub.TabIndex = 1
        Me.Lab_sub.Text = ":"
        '
        'Num_s
        '
        Me.Num_s.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_s.Location = New System.Drawing.Point(390, 12)
        Me.Num_s.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Num_s.Name = "Num_s"
        Me.Num_s.Size = New System.Drawing.Size(115, 103)
        Me.Num_s.TabIndex = 2
        Me.Num_s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'But_start
        '
        Me.But_start.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.But_start.Location = New System.Drawing.Point(511, 12)
        Me.But_start.Name = "But_start"
        Me.But_start.Size = New System.Drawing.Size(250, 103)
        Me.But_start.TabIndex = 3
        Me.But_start.Text = "開始"
        Me.But_start.UseVisualStyleBackColor = True
        '
        'TimerMain
        '
        Me.TimerMain.Interval = 1000
        '
        'Num_h
        '
        Me.Num_h.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_h.Location = New System.Drawing.Point(12, 12)
        Me.Num_h.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.Num_h.Name = "Num_h"
        Me.Num_h.Size = New System.Drawing.Size(115, 103)
        Me.Num_h.TabIndex = 0
        Me.Num_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Lab_main
        '
        Me.Lab_main.AutoSize = True
        Me.Lab_main.Font = New System.Drawing.Font("MS UI Gothic", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lab_main.Location = New System.Drawing.Point(322, 14)
        Me.Lab_main.Name = "Lab_main"
        Me.Lab_main.Size = New System.Drawing.Size(62, 97)
        Me.Lab_main.TabIndex = 5
        Me.Lab_main.Text = ":"
        '
        'Timern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 127)
        Me.Controls.Add(Me.Lab_main)
        Me.Controls.Add(Me.Num_h)
        Me.Controls.Add(Me.But_start)
        Me.Controls.Add(Me.Num_s)
        Me.Controls.Add(Me.Lab_sub)
        Me.Controls.Add(Me.Num_m)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Timern"
        Me.Text = "Timer 1.0.0.0"
        CType(Me.Num_m, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Num_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lab_sub As System.Windows.Forms.Label
    Friend WithEvents Num_s As System.Windows.Forms.NumericUpDown
    Friend WithEvents But_start As System.Windows.Forms.Button
    Friend WithEvents TimerMain As System.Windows.Forms.Timer
    Friend WithEvents Num_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lab_main As System.Windows.Forms.Label

End Class
