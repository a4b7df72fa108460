<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1n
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
        Me.Lbl_num = New System.Windows.Forms.Label()
        Me.Btn_num = New System.Windows.Forms.Button()
        Me.Num_min = New System.Windows.Forms.NumericUpDown()
        Me.Num_max = New System.Windows.Forms.NumericUpDown()
        Me.Lbl_first = New System.Windows.Forms.Label()
        Me.Lbl_second = New System.Windows.Forms.Label()
        Me.Btn_reset = New System.Windows.Forms.Button()
        Me.Ckl_main = New System.Windows.Forms.CheckedListBox()
        Me.Lab_third = New System.Windows.Forms.Label()
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_num
        '
        Me.Lbl_num.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl_num.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lbl_num.Font = New System.Drawing.Font("游ゴシック", 96.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_num.Location = New System.Drawing.Point(12, 9)
        Me.Lbl_num.Name = "Lbl_num"
        Me.Lbl_num.Size = New System.Drawing.Size(300, 300)
        Me.Lbl_num.TabIndex = 0
        Me.Lbl_num.Text = "0"
        Me.Lbl_num.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_num
        '
        Me.Btn_num.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Btn_num.Font = New System.Drawing.Font("游ゴシック", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_num.Location = New System.Drawing.Point(12, 377)
        Me.Btn_num.Name = "Btn_num"
        Me.Btn_num.Size = New System.Drawing.Size(300, 100)
        Me.Btn_num.TabIndex = 5
        Me.Btn_num.Text = "指名"
        Me.Btn_num.UseVisualStyleBackColor = False
        '
        'Num_min
        '
        Me.Num_min.AllowDrop = True
        Me.Num_min.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_min.Location = New System.Drawing.Point(116, 312)
        Me.Num_min.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_min.Name = "Num_min"
        Me.Num_min.Size = New System.Drawing.Size(75, 28)
        Me.Num_min.TabIndex = 2
        Me.Num_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_min.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Num_max
        '
        Me.Num_max.AllowDrop = True
        Me.Num_max.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Num_max.Location = New System.Drawing.Point(234, 312)
        Me.Num_max.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_max.Name = "Num_max"
        Me.Num_max.Size = New System.Drawing.Size(75, 28)
        Me.Num_max.TabIndex = 4
        Me.Num_max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Num_max.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Lbl_first
        '
        Me.Lbl_first.AutoSize = True
        Me.Lbl_first.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_first.Location = New System.Drawing.Point(12, 314)
        Me.Lbl_first.Name = "Lbl_first"
        Me.Lbl_first.Size = New System.Drawing.Size(98, 21)
        Me.Lbl_first.TabIndex = 1
        Me.Lbl_first.Text = "指名範囲:"
        '
        'Lbl_second
        '
        Me.Lbl_second.AutoSize = True
        Me.Lbl_second.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_second.Location = New System.Drawing.Point(197, 314)
        Me.Lbl_second.Name = "Lbl_second"
        Me.Lbl_second.Size = New System.Drawing.Size(31, 21)
        Me.Lbl_second.TabIndex = 3
        Me.Lbl_second.Text = "～"
        '
        'Btn_reset
        '
        Me.Btn_reset.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_reset.Location = New System.Drawing.Point(12, 346)
        Me.Btn_reset.Name = "Btn_reset"
        Me.Btn_reset.Size = New System.Drawing.Size(300, 25)
        Me.Btn_reset.TabIndex = 8
        Me.Btn_reset.Text = "指名済みデータをリセット"
        Me.Btn_reset.UseVisualStyleBackColor = True
        '
        'Ckl_main
        '
        Me.Ckl_main.CheckOnClick = True
        Me.Ckl_main.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ckl_main.FormattingEnabled = True
        Me.Ckl_main.Items.AddRange(New Object() {"1番", "2番", "3番", "4番", "5番", "6番", "7番", "8番", "9番", "10番", "11番", "12番", "13番", "14番", "15番", "16番", "17番", "18番", "19番", "20番", "21番", "22番", "23番", "24番", "25番", "26番", "27番", "28番", "29番", "30番", "31番", "32番", "33番", "34番", "35番", "36番", "37番", "38番", "39番", "40番", "41番", "42番", "43番", "44番", "45番", "46番", "47番", "48番", "49番", "50番", "51番", "52番", "53番", "54番", "55番", "56番", "57番", "58番", "59番", "60番", "61番", "62番", "63番", "64番", "65番", "66番", "67番", "68番", "69番", "70番", "71番", "72番", "73番", "74番", "75番", "76番", "77番", "78番", "79番", "80番", "81番", "82番", "83番", "84番", "85番", "86番", "87番", "88番", "89番", "90番", "91番", "92番", "93番", "94番", "95番", "96番", "97番", "98番", "99番", "100番"})
        Me.Ckl_main.Location = New System.Drawing.Point(318, 48)
        Me.Ckl_main.MultiColumn = True
        Me.Ckl_main.Name = "Ckl_main"
        Me.Ckl_main.Size = New System.Drawing.Size(485, 429)
        Me.Ckl_main.TabIndex = 10
        '
        'Lab_third
        '
        Me.Lab_third.AutoSize = True
        Me.Lab_third.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lab_third.Location = New System.Drawing.Point(318, 9)
        Me.Lab_third.Name = "Lab_third"
        Me.Lab_third.Size = New System.Drawing.Size(185, 33)
        Me.Lab_third.TabIndex = 11
        Me.Lab_third.Text = "既指名データ"
        '
        'Form1n
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 487)
        Me.Controls.Add(Me.Lab_third)
        Me.Controls.Add(Me.Ckl_main)
        Me.Controls.Add(Me.Btn_reset)
        Me.Controls.Add(Me.Lbl_second)
        Me.Controls.Add(Me.Lbl_first)
        Me.Controls.Add(Me.Num_max)
        Me.Controls.Add(Me.Num_min)
        Me.Controls.Add(Me.Btn_num)
        Me.Controls.Add(Me.Lbl_num)
        Me.MaximizeBox = False
        Me.Name = "Form1n"
        Me.Text = "Randomizer# 1.3.1.0"
        CType(Me.Num_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num_max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_num As Button
    Friend WithEvents Lbl_num As Label
    Friend WithEvents Num_min As NumericUpDown
    Friend WithEvents Num_max As NumericUpDown
    Friend WithEvents Lbl_first As Label
    Friend WithEvents Lbl_second As Label
    Friend WithEvents Btn_reset As Button
    Friend WithEvents Ckl_main As CheckedListBox
    Friend WithEvents Lab_third As Label
End Class
