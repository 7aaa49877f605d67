<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.pen5b = New System.Windows.Forms.Button()
        Me.pen4b = New System.Windows.Forms.Button()
        Me.pen3b = New System.Windows.Forms.Button()
        Me.pen2b = New System.Windows.Forms.Button()
        Me.pen1b = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.backb = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "設定"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "ペン１："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(179, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "ペン２："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(Me.pen5b)
        Me.GroupBox1.Controls.Add(Me.pen4b)
        Me.GroupBox1.Controls.Add(Me.pen3b)
        Me.GroupBox1.Controls.Add(Me.pen2b)
        Me.GroupBox1.Controls.Add(Me.pen1b)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 57)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 144)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ペンの設定"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MaskedTextBox1.Location = New System.Drawing.Point(279, 114)
        Me.MaskedTextBox1.Mask = "99"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(58, 22)
        Me.MaskedTextBox1.TabIndex = 11
        '
        'pen5b
        '
        Me.pen5b.Location = New System.Drawing.Point(94, 112)
        Me.pen5b.Name = "pen5b"
        Me.pen5b.Size = New System.Drawing.Size(25, 26)
        Me.pen5b.TabIndex = 10
        Me.pen5b.UseVisualStyleBackColor = True
        '
        'pen4b
        '
        Me.pen4b.Location = New System.Drawing.Point(254, 75)
        Me.pen4b.Name = "pen4b"
        Me.pen4b.Size = New System.Drawing.Size(25, 26)
        Me.pen4b.TabIndex = 9
        Me.pen4b.UseVisualStyleBackColor = True
        '
        'pen3b
        '
        Me.pen3b.Location = New System.Drawing.Point(94, 74)
        Me.pen3b.Name = "pen3b"
        Me.pen3b.Size = New System.Drawing.Size(25, 26)
        Me.pen3b.TabIndex = 8
        Me.pen3b.UseVisualStyleBackColor = True
        '
        'pen2b
        '
        Me.pen2b.Location = New System.Drawing.Point(255, 35)
        Me.pen2b.Name = "pen2b"
        Me.pen2b.Size = New System.Drawing.Size(25, 26)
        Me.pen2b.TabIndex = 7
        Me.pen2b.UseVisualStyleBackColor = True
        '
        'pen1b
        '
        Me.pen1b.Location = New System.Drawing.Point(94, 35)
        Me.pen1b.Name = "pen1b"
        Me.pen1b.Size = New System.Drawing.Size(25, 26)
        Me.pen1b.TabIndex = 6
        Me.pen1b.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(179, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "ペンの太さ："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 115)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 23)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "ペン５："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ペン４："
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 23)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "ペン３："
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(299, 240)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 28)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "設定の初期化..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(153, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 28)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "キャンセル(&C)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 28)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "OK(&O)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(38, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 23)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "背景色："
        '
        'backb
        '
        Me.backb.Location = New System.Drawing.Point(114, 207)
        Me.backb.Name = "backb"
        Me.backb.Size = New System.Drawing.Size(25, 26)
        Me.backb.TabIndex = 9
        Me.backb.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(154, 203)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(247, 30)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "ボードになにか書かれているときは、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "背景は次回起動時まで反映されません。"
        '
        'settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(427, 279)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.backb)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.Text = "settings"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents pen5b As System.Windows.Forms.Button
    Friend WithEvents pen4b As System.Windows.Forms.Button
    Friend WithEvents pen3b As System.Windows.Forms.Button
    Friend WithEvents pen2b As System.Windows.Forms.Button
    Friend WithEvents pen1b As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents backb As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
