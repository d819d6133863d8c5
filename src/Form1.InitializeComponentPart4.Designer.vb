Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 設計工具支援所需的方法 - 請勿使用程式碼編輯器修改
    ''' 這個方法的內容。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Panel2.Controls.Add(Me.MIR_2)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.RR_2)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Pro2b)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Pro2a)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Location = New System.Drawing.Point(323, 327)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(309, 286)
        Me.Panel2.TabIndex = 427
        '
        'SIGXR2_5
        '
        Me.SIGXR2_5.Location = New System.Drawing.Point(235, 250)
        Me.SIGXR2_5.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR2_5.Name = "SIGXR2_5"
        Me.SIGXR2_5.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR2_5.TabIndex = 200
        '
        'XR2_5
        '
        Me.XR2_5.Location = New System.Drawing.Point(144, 250)
        Me.XR2_5.Margin = New System.Windows.Forms.Padding(2)
        Me.XR2_5.Name = "XR2_5"
        Me.XR2_5.Size = New System.Drawing.Size(81, 23)
        Me.XR2_5.TabIndex = 199
        '
        'YR2_5
        '
        Me.YR2_5.Location = New System.Drawing.Point(73, 250)
        Me.YR2_5.Margin = New System.Windows.Forms.Padding(2)
        Me.YR2_5.Name = "YR2_5"
        Me.YR2_5.Size = New System.Drawing.Size(56, 23)
        Me.YR2_5.TabIndex = 198
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(12, 250)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(54, 23)
        Me.TextBox20.TabIndex = 197
        Me.TextBox20.Text = "200年"
        '
        'SIGXR2_4
        '
        Me.SIGXR2_4.Location = New System.Drawing.Point(235, 227)
        Me.SIGXR2_4.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR2_4.Name = "SIGXR2_4"
        Me.SIGXR2_4.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR2_4.TabIndex = 196
        '
        'XR2_4
        '
        Me.XR2_4.Location = New System.Drawing.Point(144, 227)
        Me.XR2_4.Margin = New System.Windows.Forms.Padding(2)
        Me.XR2_4.Name = "XR2_4"
        Me.XR2_4.Size = New System.Drawing.Size(81, 23)
        Me.XR2_4.TabIndex = 195
        '
        'YR2_4
        '
        Me.YR2_4.Location = New System.Drawing.Point(73, 227)
        Me.YR2_4.Margin = New System.Windows.Forms.Padding(2)
        Me.YR2_4.Name = "YR2_4"
        Me.YR2_4.Size = New System.Drawing.Size(56, 23)
        Me.YR2_4.TabIndex = 194
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(12, 227)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(54, 23)
        Me.TextBox24.TabIndex = 193
        Me.TextBox24.Text = "100年"
        '
        'SIGXR2_3
        '
        Me.SIGXR2_3.Location = New System.Drawing.Point(235, 203)
        Me.SIGXR2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR2_3.Name = "SIGXR2_3"
        Me.SIGXR2_3.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR2_3.TabIndex = 192
        '
        'XR2_3
        '
        Me.XR2_3.Location = New System.Drawing.Point(144, 203)
        Me.XR2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.XR2_3.Name = "XR2_3"
        Me.XR2_3.Size = New System.Drawing.Size(81, 23)
        Me.XR2_3.TabIndex = 191
        '
        'YR2_3
        '
        Me.YR2_3.Location = New System.Drawing.Point(73, 203)
        Me.YR2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.YR2_3.Name = "YR2_3"
        Me.YR2_3.Size = New System.Drawing.Size(56, 23)
        Me.YR2_3.TabIndex = 190
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(12, 203)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(54, 23)
        Me.TextBox28.TabIndex = 189
        Me.TextBox28.Text = "50年"
        '
        'SIGXR2_2
        '
        Me.SIGXR2_2.Location = New System.Drawing.Point(235, 180)
        Me.SIGXR2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR2_2.Name = "SIGXR2_2"
        Me.SIGXR2_2.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR2_2.TabIndex = 188
        '
        'XR2_2
        '
        Me.XR2_2.Location = New System.Drawing.Point(144, 180)
        Me.XR2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.XR2_2.Name = "XR2_2"
        Me.XR2_2.Size = New System.Drawing.Size(81, 23)
        Me.XR2_2.TabIndex = 187
        '
        'YR2_2
        '
        Me.YR2_2.Location = New System.Drawing.Point(73, 180)
        Me.YR2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.YR2_2.Name = "YR2_2"
        Me.YR2_2.Size = New System.Drawing.Size(56, 23)
        Me.YR2_2.TabIndex = 186
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(12, 180)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(54, 23)
        Me.TextBox32.TabIndex = 185
        Me.TextBox32.Text = "20年"
        '
        'SIGXR2_1
        '
        Me.SIGXR2_1.Location = New System.Drawing.Point(235, 157)
        Me.SIGXR2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR2_1.Name = "SIGXR2_1"
        Me.SIGXR2_1.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR2_1.TabIndex = 184
        '
        'XR2_1
        '
        Me.XR2_1.Location = New System.Drawing.Point(144, 157)
        Me.XR2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.XR2_1.Name = "XR2_1"
        Me.XR2_1.Size = New System.Drawing.Size(81, 23)
        Me.XR2_1.TabIndex = 183
        '
        'YR2_1
        '
        Me.YR2_1.Location = New System.Drawing.Point(73, 157)
        Me.YR2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.YR2_1.Name = "YR2_1"
        Me.YR2_1.Size = New System.Drawing.Size(56, 23)
        Me.YR2_1.TabIndex = 182
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(12, 157)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(54, 23)
        Me.TextBox36.TabIndex = 181
        Me.TextBox36.Text = "10年"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 140)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(280, 15)
        Me.Label21.TabIndex = 180
        Me.Label21.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        '
        'REC2
        '
        Me.REC2.Location = New System.Drawing.Point(236, 110)
        Me.REC2.Margin = New System.Windows.Forms.Padding(2)
        Me.REC2.Name = "REC2"
        Me.REC2.Size = New System.Drawing.Size(49, 23)
        Me.REC2.TabIndex = 179
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(174, 110)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 15)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = "REC基準="
        '
        'DO95_2
        '
        Me.DO95_2.Location = New System.Drawing.Point(236, 83)
        Me.DO95_2.Margin = New System.Windows.Forms.Padding(2)
        Me.DO95_2.Name = "DO95_2"
        Me.DO95_2.Size = New System.Drawing.Size(49, 23)
        Me.DO95_2.TabIndex = 177
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(121, 83)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(122, 15)
        Me.Label23.TabIndex = 176
        Me.Label23.Text = "向上DOL基準(95%)="
        '
        'DOL05_2
        '
        Me.DOL05_2.Location = New System.Drawing.Point(236, 60)
        Me.DOL05_2.Margin = New System.Windows.Forms.Padding(2)
        Me.DOL05_2.Name = "DOL05_2"
        Me.DOL05_2.Size = New System.Drawing.Size(49, 23)
        Me.DOL05_2.TabIndex = 175
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(127, 60)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 15)
        Me.Label24.TabIndex = 174
        Me.Label24.Text = "向下DOL基準(5%)="
        '
        'MIR_2
        '
        Me.MIR_2.Location = New System.Drawing.Point(70, 80)
        Me.MIR_2.Margin = New System.Windows.Forms.Padding(2)
        Me.MIR_2.Name = "MIR_2"
        Me.MIR_2.Size = New System.Drawing.Size(49, 23)
        Me.MIR_2.TabIndex = 173
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(11, 85)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 15)
        Me.Label25.TabIndex = 172
        Me.Label25.Text = "MIR基準="
        '
        'RR_2
        '
        Me.RR_2.Location = New System.Drawing.Point(70, 58)
        Me.RR_2.Margin = New System.Windows.Forms.Padding(2)
        Me.RR_2.Name = "RR_2"
        Me.RR_2.Size = New System.Drawing.Size(49, 23)
        Me.RR_2.TabIndex = 171
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 60)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 15)
        Me.Label26.TabIndex = 170
        Me.Label26.Text = "相關係數="
        '
        'Pro2b
        '
        Me.Pro2b.Location = New System.Drawing.Point(227, 29)
        Me.Pro2b.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro2b.Name = "Pro2b"
        Me.Pro2b.Size = New System.Drawing.Size(58, 23)
        Me.Pro2b.TabIndex = 169
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(157, 33)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(68, 15)
        Me.Label27.TabIndex = 168
        Me.Label27.Text = "位置母數 B:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(22, 35)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 15)
        Me.Label28.TabIndex = 167
        Me.Label28.Text = "尺度母數 A:"
        '
        'Pro2a
        '
        Me.Pro2a.Location = New System.Drawing.Point(92, 31)
        Me.Pro2a.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro2a.Name = "Pro2a"
        Me.Pro2a.Size = New System.Drawing.Size(63, 23)
        Me.Pro2a.TabIndex = 166
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 10)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(125, 15)
        Me.Label20.TabIndex = 165
        Me.Label20.Text = "Gumbel I I型(k=10/4)"
        '
        'Panel7
        '
        Me.Panel7.AutoScroll = True
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label96)
        Me.Panel7.Controls.Add(Me.Pro7a)
        Me.Panel7.Controls.Add(Me.Label88)
        Me.Panel7.Controls.Add(Me.Label87)
        Me.Panel7.Controls.Add(Me.Pro7b)
        Me.Panel7.Controls.Add(Me.Label86)
        Me.Panel7.Controls.Add(Me.RR_7)
        Me.Panel7.Controls.Add(Me.Label85)
        Me.Panel7.Controls.Add(Me.MIR_7)
        Me.Panel7.Controls.Add(Me.Label84)
        Me.Panel7.Controls.Add(Me.DOL05_7)
        Me.Panel7.Controls.Add(Me.Label83)
        Me.Panel7.Controls.Add(Me.DO95_7)
        Me.Panel7.Controls.Add(Me.Label82)
        Me.Panel7.Controls.Add(Me.REC7)
        Me.Panel7.Controls.Add(Me.Label81)
        Me.Panel7.Controls.Add(Me.TextBox181)
        Me.Panel7.Controls.Add(Me.YR7_1)
        Me.Panel7.Controls.Add(Me.XR7_1)
        Me.Panel7.Controls.Add(Me.SIGXR7_1)
        Me.Panel7.Controls.Add(Me.TextBox177)
        Me.Panel7.Controls.Add(Me.YR7_2)
        Me.Panel7.Controls.Add(Me.XR7_2)
        Me.Panel7.Controls.Add(Me.SIGXR7_2)
        Me.Panel7.Controls.Add(Me.TextBox173)
        Me.Panel7.Controls.Add(Me.YR7_3)
        Me.Panel7.Controls.Add(Me.XR7_3)
        Me.Panel7.Controls.Add(Me.SIGXR7_3)
        Me.Panel7.Controls.Add(Me.TextBox169)
        Me.Panel7.Controls.Add(Me.YR7_4)
        Me.Panel7.Controls.Add(Me.XR7_4)
        Me.Panel7.Controls.Add(Me.SIGXR7_4)
        Me.Panel7.Controls.Add(Me.TextBox165)
        Me.Panel7.Controls.Add(Me.YR7_5)
        Me.Panel7.Controls.Add(Me.XR7_5)
        Me.Panel7.Controls.Add(Me.SIGXR7_5)
        Me.Panel7.Location = New System.Drawing.Point(323, 617)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(309, 286)
        Me.Panel7.TabIndex = 431
        '
        'Panel9
        '
        Me.Panel9.AutoScroll = True
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label97)
        Me.Panel9.Controls.Add(Me.Pro9a)
        Me.Panel9.Controls.Add(Me.Label95)
        Me.Panel9.Controls.Add(Me.Label94)
        Me.Panel9.Controls.Add(Me.Pro9b)
        Me.Panel9.Controls.Add(Me.Label93)
        Me.Panel9.Controls.Add(Me.RR_9)
        Me.Panel9.Controls.Add(Me.Label92)
        Me.Panel9.Controls.Add(Me.MIR_9)
        Me.Panel9.Controls.Add(Me.Label91)
        Me.Panel9.Controls.Add(Me.DOL05_9)
        Me.Panel9.Controls.Add(Me.Label89)
        Me.Panel9.Controls.Add(Me.DO95_9)
        Me.Panel9.Controls.Add(Me.Label80)
        Me.Panel9.Controls.Add(Me.REC9)
        Me.Panel9.Controls.Add(Me.SIGXR9_5)
        Me.Panel9.Controls.Add(Me.Label71)
        Me.Panel9.Controls.Add(Me.XR9_5)
        Me.Panel9.Controls.Add(Me.TextBox51)
        Me.Panel9.Controls.Add(Me.YR9_5)
        Me.Panel9.Controls.Add(Me.YR9_1)
        Me.Panel9.Controls.Add(Me.TextBox22)
        Me.Panel9.Controls.Add(Me.XR9_1)
        Me.Panel9.Controls.Add(Me.SIGXR9_4)
        Me.Panel9.Controls.Add(Me.SIGXR9_1)
        Me.Panel9.Controls.Add(Me.XR9_4)
        Me.Panel9.Controls.Add(Me.TextBox47)
        Me.Panel9.Controls.Add(Me.YR9_4)
        Me.Panel9.Controls.Add(Me.YR9_2)
        Me.Panel9.Controls.Add(Me.TextBox29)
        Me.Panel9.Controls.Add(Me.XR9_2)
        Me.Panel9.Controls.Add(Me.SIGXR9_3)
        Me.Panel9.Controls.Add(Me.SIGXR9_2)
        Me.Panel9.Controls.Add(Me.XR9_3)
        Me.Panel9.Controls.Add(Me.TextBox35)
        Me.Panel9.Controls.Add(Me.YR9_3)
        Me.Panel9.Location = New System.Drawing.Point(956, 617)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(311, 286)
        Me.Panel9.TabIndex = 433
        '
        'Panel6
        '
        Me.Panel6.AutoScroll = True
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label53)
        Me.Panel6.Controls.Add(Me.Pro6a)
        Me.Panel6.Controls.Add(Me.Label61)
        Me.Panel6.Controls.Add(Me.Label60)
        Me.Panel6.Controls.Add(Me.Pro6b)
        Me.Panel6.Controls.Add(Me.Label59)
        Me.Panel6.Controls.Add(Me.RR_6)
        Me.Panel6.Controls.Add(Me.Label58)
        Me.Panel6.Controls.Add(Me.MIR_6)
        Me.Panel6.Controls.Add(Me.Label57)
        Me.Panel6.Controls.Add(Me.DOL05_6)
        Me.Panel6.Controls.Add(Me.Label56)
        Me.Panel6.Controls.Add(Me.DO95_6)
        Me.Panel6.Controls.Add(Me.Label55)
        Me.Panel6.Controls.Add(Me.REC6)
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.TextBox100)
        Me.Panel6.Controls.Add(Me.YR6_1)
        Me.Panel6.Controls.Add(Me.XR6_1)
        Me.Panel6.Controls.Add(Me.SIGXR6_1)
        Me.Panel6.Controls.Add(Me.TextBox96)
        Me.Panel6.Controls.Add(Me.YR6_2)
        Me.Panel6.Controls.Add(Me.XR6_2)
        Me.Panel6.Controls.Add(Me.SIGXR6_2)
        Me.Panel6.Controls.Add(Me.TextBox92)
        Me.Panel6.Controls.Add(Me.YR6_3)
        Me.Panel6.Controls.Add(Me.XR6_3)
        Me.Panel6.Controls.Add(Me.SIGXR6_3)
        Me.Panel6.Controls.Add(Me.TextBox88)
        Me.Panel6.Controls.Add(Me.YR6_4)
        Me.Panel6.Controls.Add(Me.XR6_4)
        Me.Panel6.Controls.Add(Me.SIGXR6_4)
        Me.Panel6.Controls.Add(Me.TextBox84)
        Me.Panel6.Controls.Add(Me.YR6_5)
        Me.Panel6.Controls.Add(Me.XR6_5)
        Me.Panel6.Controls.Add(Me.SIGXR6_5)
        Me.Panel6.Location = New System.Drawing.Point(4, 617)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(315, 286)
        Me.Panel6.TabIndex = 430
        '
        'Panel5
        '
        Me.Panel5.AutoScroll = True
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.SIGXR5_2)
        Me.Panel5.Controls.Add(Me.Label62)
        Me.Panel5.Controls.Add(Me.Pro5a)
        Me.Panel5.Controls.Add(Me.Label70)
        Me.Panel5.Controls.Add(Me.Label69)
        Me.Panel5.Controls.Add(Me.Pro5b)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.RR_5)
        Me.Panel5.Controls.Add(Me.Label67)
        Me.Panel5.Controls.Add(Me.MIR_5)
        Me.Panel5.Controls.Add(Me.Label66)
        Me.Panel5.Controls.Add(Me.DOL05_5)
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Controls.Add(Me.DO95_5)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.REC5)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.TextBox127)
        Me.Panel5.Controls.Add(Me.YR5_1)
        Me.Panel5.Controls.Add(Me.XR5_1)
        Me.Panel5.Controls.Add(Me.SIGXR5_1)
        Me.Panel5.Controls.Add(Me.TextBox123)
        Me.Panel5.Controls.Add(Me.YR5_2)
        Me.Panel5.Controls.Add(Me.XR5_2)
        Me.Panel5.Controls.Add(Me.TextBox119)
        Me.Panel5.Controls.Add(Me.YR5_3)
        Me.Panel5.Controls.Add(Me.XR5_3)
        Me.Panel5.Controls.Add(Me.SIGXR5_3)
        Me.Panel5.Controls.Add(Me.TextBox115)
        Me.Panel5.Controls.Add(Me.YR5_4)
        Me.Panel5.Controls.Add(Me.XR5_4)
        Me.Panel5.Controls.Add(Me.SIGXR5_4)
        Me.Panel5.Controls.Add(Me.TextBox111)
        Me.Panel5.Controls.Add(Me.YR5_5)
        Me.Panel5.Controls.Add(Me.XR5_5)
        Me.Panel5.Controls.Add(Me.SIGXR5_5)
        Me.Panel5.Location = New System.Drawing.Point(636, 25)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(298, 286)
        Me.Panel5.TabIndex = 430
        '
        'SIGXR5_2
        '
        Me.SIGXR5_2.Location = New System.Drawing.Point(236, 173)
        Me.SIGXR5_2.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR5_2.Name = "SIGXR5_2"
        Me.SIGXR5_2.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR5_2.TabIndex = 440
        '
        'Panel8
        '
        Me.Panel8.AutoScroll = True
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label101)
        Me.Panel8.Controls.Add(Me.Pro8a)
        Me.Panel8.Controls.Add(Me.Label79)
        Me.Panel8.Controls.Add(Me.Label78)
        Me.Panel8.Controls.Add(Me.Pro8b)
        Me.Panel8.Controls.Add(Me.Label77)
        Me.Panel8.Controls.Add(Me.RR_8)
        Me.Panel8.Controls.Add(Me.Label76)
        Me.Panel8.Controls.Add(Me.MIR_8)
        Me.Panel8.Controls.Add(Me.Label75)
        Me.Panel8.Controls.Add(Me.DOL05_8)
        Me.Panel8.Controls.Add(Me.Label74)
        Me.Panel8.Controls.Add(Me.DO95_8)
        Me.Panel8.Controls.Add(Me.Label73)
        Me.Panel8.Controls.Add(Me.REC8)
        Me.Panel8.Controls.Add(Me.Label72)
        Me.Panel8.Controls.Add(Me.TextBox154)
        Me.Panel8.Controls.Add(Me.YR8_1)
        Me.Panel8.Controls.Add(Me.XR8_1)
        Me.Panel8.Controls.Add(Me.SIGXR8_1)
        Me.Panel8.Controls.Add(Me.TextBox150)
        Me.Panel8.Controls.Add(Me.YR8_2)
        Me.Panel8.Controls.Add(Me.XR8_2)
        Me.Panel8.Controls.Add(Me.SIGXR8_2)
        Me.Panel8.Controls.Add(Me.TextBox146)
        Me.Panel8.Controls.Add(Me.YR8_3)
        Me.Panel8.Controls.Add(Me.XR8_3)
        Me.Panel8.Controls.Add(Me.SIGXR8_3)
        Me.Panel8.Controls.Add(Me.TextBox142)
        Me.Panel8.Controls.Add(Me.YR8_4)
        Me.Panel8.Controls.Add(Me.XR8_4)
        Me.Panel8.Controls.Add(Me.SIGXR8_4)
        Me.Panel8.Controls.Add(Me.TextBox138)
        Me.Panel8.Controls.Add(Me.YR8_5)
        Me.Panel8.Controls.Add(Me.XR8_5)
        Me.Panel8.Controls.Add(Me.SIGXR8_5)
        Me.Panel8.Location = New System.Drawing.Point(636, 617)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(307, 286)
        Me.Panel8.TabIndex = 432
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(26, 7)
        Me.Label101.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(114, 15)
        Me.Label101.TabIndex = 434
        Me.Label101.Text = "Weibull分佈(k=1.4)"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.Location = New System.Drawing.Point(347, 145)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(71, 22)
        Me.Button2.TabIndex = 438
        Me.Button2.Text = "重新輸入"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 80)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(158, 15)
        Me.Label38.TabIndex = 439
        Me.Label38.Text = "檔案資料為每年最大波高(m)"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1617, 919)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BestRR)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BestMIR)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.LineH)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Deviation)
        Me.Controls.Add(Me.Averge)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataN)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.YearA)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.UseRatio)
        Me.Controls.Add(Me.AvrgeO)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.DataAfter)
        Me.Controls.Add(Me.Max)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Filter)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.MaxLow)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FileName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
