<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために、dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナが必要です
    Private components As System.ComponentModel.IContainer

    'メモ: 以下の手順は Windows フォーム デザイナで必要です
    '変更するには、Windows フォーム デザイナを使用してください。
    '後は、コード エディタを使用しないでください。コード エディタで行った変更は、デザイナで
    '修正できないかもしれません。

    Friend WithEvents IOOOOOO As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents IOO As System.Windows.Forms.RadioButton
    Friend WithEvents IOOO As System.Windows.Forms.RadioButton
    Friend WithEvents IOOOO As System.Windows.Forms.RadioButton
    Friend WithEvents IOOOOO As System.Windows.Forms.RadioButton
    Friend WithEvents IOOOOOOO As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents l_issenman As System.Windows.Forms.Label
    Friend WithEvents l_hyakuman As System.Windows.Forms.Label
    Friend WithEvents l_juuman As System.Windows.Forms.Label
    Friend WithEvents l_itiman As System.Windows.Forms.Label
    Friend WithEvents l_sen As System.Windows.Forms.Label
    Friend WithEvents l_hyaku As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナは、このプロシージャを使用して変更できます。
    'コードエディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.IOOOOOO = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.IOO = New System.Windows.Forms.RadioButton
        Me.IOOO = New System.Windows.Forms.RadioButton
        Me.IOOOO = New System.Windows.Forms.RadioButton
        Me.IOOOOO = New System.Windows.Forms.RadioButton
        Me.IOOOOOOO = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.l_issenman = New System.Windows.Forms.Label
        Me.l_hyakuman = New System.Windows.Forms.Label
        Me.l_juuman = New System.Windows.Forms.Label
        Me.l_itiman = New System.Windows.Forms.Label
        Me.l_sen = New System.Windows.Forms.Label
        Me.l_hyaku = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IOOOOOO
        '
        Me.IOOOOOO.Location = New System.Drawing.Point(56, 120)
        Me.IOOOOOO.Name = "IOOOOOO"
        Me.IOOOOOO.Size = New System.Drawing.Size(160, 24)
        Me.IOOOOOO.TabIndex = 15
        Me.IOOOOOO.Text = "一~百万（IOOOOOO）"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(232, 320)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 65
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(240, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 24)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "一千万"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(232, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 24)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "千万"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Aquamarine
        Me.Label5.ForeColor = System.Drawing.Color.IndianRed
        Me.Label5.Location = New System.Drawing.Point(0, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 48)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "０から０の数字を当てます。答えが有る数より小さい数ならば「もっと小さい」、大き" & _
            "い数なら「もっと大きい」と表示されるので、それと部分的に正解した数字に合わせ" & _
            "て出題される数を狭めていき、記録を目指してください。"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.IndianRed
        Me.Label4.Location = New System.Drawing.Point(152, 360)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 24)
        Me.Label4.TabIndex = 40
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Firebrick
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LawnGreen
        Me.Label2.Location = New System.Drawing.Point(304, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 24)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "S A Y - A T E"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(24, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "S A Y S A N D P A P E R"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LawnGreen
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(680, 344)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'IOO
        '
        Me.IOO.Location = New System.Drawing.Point(56, 24)
        Me.IOO.Name = "IOO"
        Me.IOO.Size = New System.Drawing.Size(144, 24)
        Me.IOO.TabIndex = 5
        Me.IOO.Text = "一~百（IOO）"
        '
        'IOOO
        '
        Me.IOOO.Location = New System.Drawing.Point(56, 48)
        Me.IOOO.Name = "IOOO"
        Me.IOOO.Size = New System.Drawing.Size(128, 21)
        Me.IOOO.TabIndex = 7
        Me.IOOO.Text = "一~千（IOOO）"
        '
        'IOOOO
        '
        Me.IOOOO.Location = New System.Drawing.Point(56, 72)
        Me.IOOOO.Name = "IOOOO"
        Me.IOOOO.Size = New System.Drawing.Size(168, 24)
        Me.IOOOO.TabIndex = 9
        Me.IOOOO.Text = "一~一万（IOOOO）"
        '
        'IOOOOO
        '
        Me.IOOOOO.Location = New System.Drawing.Point(56, 96)
        Me.IOOOOO.Name = "IOOOOO"
        Me.IOOOOO.Size = New System.Drawing.Size(168, 24)
        Me.IOOOOO.TabIndex = 11
        Me.IOOOOO.Text = "一~十万（IOOOOO）"
        '
        'IOOOOOOO
        '
        Me.IOOOOOOO.Location = New System.Drawing.Point(56, 144)
        Me.IOOOOOOO.Name = "IOOOOOOO"
        Me.IOOOOOOO.Size = New System.Drawing.Size(176, 24)
        Me.IOOOOOOO.TabIndex = 17
        Me.IOOOOOOO.Text = "一~千万（IOOOOOOO）"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LawnGreen
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.l_issenman)
        Me.GroupBox1.Controls.Add(Me.l_hyakuman)
        Me.GroupBox1.Controls.Add(Me.l_juuman)
        Me.GroupBox1.Controls.Add(Me.l_itiman)
        Me.GroupBox1.Controls.Add(Me.l_sen)
        Me.GroupBox1.Controls.Add(Me.l_hyaku)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.IOOOOOOO)
        Me.GroupBox1.Controls.Add(Me.IOO)
        Me.GroupBox1.Controls.Add(Me.IOOOOOO)
        Me.GroupBox1.Controls.Add(Me.IOOOOO)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.IOOOO)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.IOOO)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox1.Location = New System.Drawing.Point(0, 336)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(680, 472)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.IndianRed
        Me.Button3.Location = New System.Drawing.Point(488, 384)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(184, 32)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "ギヴアップ（Give up）"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.IndianRed
        Me.Button2.Location = New System.Drawing.Point(488, 320)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(184, 40)
        Me.Button2.TabIndex = 35
        Me.Button2.Text = "問題を出す（Start）"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LawnGreen
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(296, 64)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(384, 208)
        Me.ListBox1.TabIndex = 60
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.IndianRed
        Me.Button1.Location = New System.Drawing.Point(152, 304)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 24)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "入力（Enter）"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Strikeout), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(296, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(384, 40)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "記録"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(488, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 24)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "一億"
        '
        'l_issenman
        '
        Me.l_issenman.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_issenman.Location = New System.Drawing.Point(576, 144)
        Me.l_issenman.Name = "l_issenman"
        Me.l_issenman.Size = New System.Drawing.Size(104, 24)
        Me.l_issenman.TabIndex = 66
        '
        'l_hyakuman
        '
        Me.l_hyakuman.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_hyakuman.Location = New System.Drawing.Point(576, 120)
        Me.l_hyakuman.Name = "l_hyakuman"
        Me.l_hyakuman.Size = New System.Drawing.Size(104, 24)
        Me.l_hyakuman.TabIndex = 67
        '
        'l_juuman
        '
        Me.l_juuman.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_juuman.Location = New System.Drawing.Point(576, 96)
        Me.l_juuman.Name = "l_juuman"
        Me.l_juuman.Size = New System.Drawing.Size(104, 24)
        Me.l_juuman.TabIndex = 68
        '
        'l_itiman
        '
        Me.l_itiman.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_itiman.Location = New System.Drawing.Point(576, 72)
        Me.l_itiman.Name = "l_itiman"
        Me.l_itiman.Size = New System.Drawing.Size(104, 24)
        Me.l_itiman.TabIndex = 69
        '
        'l_sen
        '
        Me.l_sen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_sen.Location = New System.Drawing.Point(576, 48)
        Me.l_sen.Name = "l_sen"
        Me.l_sen.Size = New System.Drawing.Size(104, 24)
        Me.l_sen.TabIndex = 71
        '
        'l_hyaku
        '
        Me.l_hyaku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.l_hyaku.Location = New System.Drawing.Point(576, 24)
        Me.l_hyaku.Name = "l_hyaku"
        Me.l_hyaku.Size = New System.Drawing.Size(104, 24)
        Me.l_hyaku.TabIndex = 72
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Firebrick
        Me.Button4.ForeColor = System.Drawing.Color.LawnGreen
        Me.Button4.Location = New System.Drawing.Point(8, 432)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 24)
        Me.Button4.TabIndex = 100
        Me.Button4.Text = "End"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(64, 304)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 19)
        Me.TextBox1.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(8, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 18)
        Me.Label8.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(400, 432)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 32)
        Me.Label7.TabIndex = 38
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(104, 368)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 24)
        Me.Label6.TabIndex = 39
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(8, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 28)
        Me.Label1.TabIndex = 42
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(664, 304)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(72, 19)
        Me.TextBox3.TabIndex = 63
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(16, 296)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(32, 19)
        Me.TextBox2.TabIndex = 55
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(680, 806)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
