Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.SIGXR7_1.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR7_1.TabIndex = 328
        Me.XR7_1.Location = New System.Drawing.Point(143, 156)
        Me.XR7_1.Margin = New System.Windows.Forms.Padding(2)
        Me.XR7_1.Name = "XR7_1"
        Me.XR7_1.Size = New System.Drawing.Size(81, 23)
        Me.XR7_1.TabIndex = 327
        Me.YR7_1.Location = New System.Drawing.Point(71, 156)
        Me.YR7_1.Margin = New System.Windows.Forms.Padding(2)
        Me.YR7_1.Name = "YR7_1"
        Me.YR7_1.Size = New System.Drawing.Size(56, 23)
        Me.YR7_1.TabIndex = 326
        Me.TextBox181.Location = New System.Drawing.Point(10, 156)
        Me.TextBox181.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New System.Drawing.Size(54, 23)
        Me.TextBox181.TabIndex = 325
        Me.TextBox181.Text = "10年"
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(10, 139)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(280, 15)
        Me.Label81.TabIndex = 324
        Me.Label81.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        Me.REC7.Location = New System.Drawing.Point(237, 107)
        Me.REC7.Margin = New System.Windows.Forms.Padding(2)
        Me.REC7.Name = "REC7"
        Me.REC7.Size = New System.Drawing.Size(47, 23)
        Me.REC7.TabIndex = 323
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(175, 107)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(63, 15)
        Me.Label82.TabIndex = 322
        Me.Label82.Text = "REC基準="
        Me.DO95_7.Location = New System.Drawing.Point(237, 81)
        Me.DO95_7.Margin = New System.Windows.Forms.Padding(2)
        Me.DO95_7.Name = "DO95_7"
        Me.DO95_7.Size = New System.Drawing.Size(47, 23)
        Me.DO95_7.TabIndex = 321
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(122, 81)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(122, 15)
        Me.Label83.TabIndex = 320
        Me.Label83.Text = "向上DOL基準(95%)="
        Me.DOL05_7.Location = New System.Drawing.Point(237, 57)
        Me.DOL05_7.Margin = New System.Windows.Forms.Padding(2)
        Me.DOL05_7.Name = "DOL05_7"
        Me.DOL05_7.Size = New System.Drawing.Size(47, 23)
        Me.DOL05_7.TabIndex = 319
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(128, 57)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(115, 15)
        Me.Label84.TabIndex = 318
        Me.Label84.Text = "向下DOL基準(5%)="
        Me.MIR_7.Location = New System.Drawing.Point(71, 80)
        Me.MIR_7.Margin = New System.Windows.Forms.Padding(2)
        Me.MIR_7.Name = "MIR_7"
        Me.MIR_7.Size = New System.Drawing.Size(47, 23)
        Me.MIR_7.TabIndex = 317
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(11, 84)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(63, 15)
        Me.Label85.TabIndex = 316
        Me.Label85.Text = "MIR基準="
        Me.RR_7.Location = New System.Drawing.Point(71, 57)
        Me.RR_7.Margin = New System.Windows.Forms.Padding(2)
        Me.RR_7.Name = "RR_7"
        Me.RR_7.Size = New System.Drawing.Size(47, 23)
        Me.RR_7.TabIndex = 315
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(10, 59)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(64, 15)
        Me.Label86.TabIndex = 314
        Me.Label86.Text = "相關係數="
        Me.Pro7b.Location = New System.Drawing.Point(225, 29)
        Me.Pro7b.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro7b.Name = "Pro7b"
        Me.Pro7b.Size = New System.Drawing.Size(58, 23)
        Me.Pro7b.TabIndex = 313
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(155, 32)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(68, 15)
        Me.Label87.TabIndex = 312
        Me.Label87.Text = "位置母數 B:"
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(20, 35)
        Me.Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(69, 15)
        Me.Label88.TabIndex = 311
        Me.Label88.Text = "尺度母數 A:"
        Me.Pro7a.Location = New System.Drawing.Point(90, 30)
        Me.Pro7a.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro7a.Name = "Pro7a"
        Me.Pro7a.Size = New System.Drawing.Size(63, 23)
        Me.Pro7a.TabIndex = 310
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(18, 10)
        Me.Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(125, 15)
        Me.Label90.TabIndex = 381
        Me.Label90.Text = "Gumbel I I型(k=10/3)"
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(16, 10)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(121, 15)
        Me.Label53.TabIndex = 382
        Me.Label53.Text = "Weibull分佈(k=0.75)"
        Me.SIGXR9_5.Location = New System.Drawing.Point(228, 251)
        Me.SIGXR9_5.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR9_5.Name = "SIGXR9_5"
        Me.SIGXR9_5.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR9_5.TabIndex = 417
        Me.XR9_5.Location = New System.Drawing.Point(137, 251)
        Me.XR9_5.Margin = New System.Windows.Forms.Padding(2)
        Me.XR9_5.Name = "XR9_5"
        Me.XR9_5.Size = New System.Drawing.Size(81, 23)
        Me.XR9_5.TabIndex = 416
        Me.YR9_5.Location = New System.Drawing.Point(66, 251)
        Me.YR9_5.Margin = New System.Windows.Forms.Padding(2)
        Me.YR9_5.Name = "YR9_5"
        Me.YR9_5.Size = New System.Drawing.Size(56, 23)
        Me.YR9_5.TabIndex = 415
        Me.TextBox22.Location = New System.Drawing.Point(5, 251)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(54, 23)
        Me.TextBox22.TabIndex = 414
        Me.TextBox22.Text = "200年"
        Me.SIGXR9_4.Location = New System.Drawing.Point(228, 228)
        Me.SIGXR9_4.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR9_4.Name = "SIGXR9_4"
        Me.SIGXR9_4.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR9_4.TabIndex = 413
        Me.XR9_4.Location = New System.Drawing.Point(137, 228)
        Me.XR9_4.Margin = New System.Windows.Forms.Padding(2)
        Me.XR9_4.Name = "XR9_4"
        Me.XR9_4.Size = New System.Drawing.Size(81, 23)
        Me.XR9_4.TabIndex = 412
        Me.YR9_4.Location = New System.Drawing.Point(66, 228)
        Me.YR9_4.Margin = New System.Windows.Forms.Padding(2)
        Me.YR9_4.Name = "YR9_4"
        Me.YR9_4.Size = New System.Drawing.Size(56, 23)
        Me.YR9_4.TabIndex = 411
        Me.TextBox29.Location = New System.Drawing.Point(5, 228)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(54, 23)
        Me.TextBox29.TabIndex = 410
        Me.TextBox29.Text = "100年"
        Me.SIGXR9_3.Location = New System.Drawing.Point(228, 204)
        Me.SIGXR9_3.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR9_3.Name = "SIGXR9_3"
        Me.SIGXR9_3.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR9_3.TabIndex = 409
        Me.XR9_3.Location = New System.Drawing.Point(137, 204)
        Me.XR9_3.Margin = New System.Windows.Forms.Padding(2)
        Me.XR9_3.Name = "XR9_3"
        Me.XR9_3.Size = New System.Drawing.Size(81, 23)
        Me.XR9_3.TabIndex = 408
        Me.YR9_3.Location = New System.Drawing.Point(66, 204)
        Me.YR9_3.Margin = New System.Windows.Forms.Padding(2)
        Me.YR9_3.Name = "YR9_3"
        Me.YR9_3.Size = New System.Drawing.Size(56, 23)
        Me.YR9_3.TabIndex = 407
        Me.TextBox35.Location = New System.Drawing.Point(5, 204)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(54, 23)
        Me.TextBox35.TabIndex = 406
        Me.TextBox35.Text = "50年"
        Me.SIGXR9_2.Location = New System.Drawing.Point(228, 181)
        Me.SIGXR9_2.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR9_2.Name = "SIGXR9_2"
        Me.SIGXR9_2.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR9_2.TabIndex = 405
        Me.XR9_2.Location = New System.Drawing.Point(137, 181)
        Me.XR9_2.Margin = New System.Windows.Forms.Padding(2)
        Me.XR9_2.Name = "XR9_2"
        Me.XR9_2.Size = New System.Drawing.Size(81, 23)
        Me.XR9_2.TabIndex = 404
        Me.YR9_2.Location = New System.Drawing.Point(66, 181)
        Me.YR9_2.Margin = New System.Windows.Forms.Padding(2)
        Me.YR9_2.Name = "YR9_2"
        Me.YR9_2.Size = New System.Drawing.Size(56, 23)
        Me.YR9_2.TabIndex = 403
        Me.TextBox47.Location = New System.Drawing.Point(5, 181)
        Me.TextBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(54, 23)
        Me.TextBox47.TabIndex = 402
        Me.TextBox47.Text = "20年"
        Me.SIGXR9_1.Location = New System.Drawing.Point(228, 157)
        Me.SIGXR9_1.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR9_1.Name = "SIGXR9_1"
        Me.SIGXR9_1.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR9_1.TabIndex = 401
        Me.XR9_1.Location = New System.Drawing.Point(137, 157)
        Me.XR9_1.Margin = New System.Windows.Forms.Padding(2)
        Me.XR9_1.Name = "XR9_1"
        Me.XR9_1.Size = New System.Drawing.Size(81, 23)
        Me.XR9_1.TabIndex = 400
        Me.YR9_1.Location = New System.Drawing.Point(66, 157)
        Me.YR9_1.Margin = New System.Windows.Forms.Padding(2)
        Me.YR9_1.Name = "YR9_1"
        Me.YR9_1.Size = New System.Drawing.Size(56, 23)
        Me.YR9_1.TabIndex = 399
        Me.TextBox51.Location = New System.Drawing.Point(5, 157)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(54, 23)
        Me.TextBox51.TabIndex = 398
        Me.TextBox51.Text = "10年"
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(5, 140)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(280, 15)
        Me.Label71.TabIndex = 397
        Me.Label71.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        Me.REC9.Location = New System.Drawing.Point(232, 108)
        Me.REC9.Margin = New System.Windows.Forms.Padding(2)
        Me.REC9.Name = "REC9"
        Me.REC9.Size = New System.Drawing.Size(47, 23)
        Me.REC9.TabIndex = 396
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(170, 108)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(63, 15)
        Me.Label80.TabIndex = 395
        Me.Label80.Text = "REC基準="
        Me.DO95_9.Location = New System.Drawing.Point(232, 82)
        Me.DO95_9.Margin = New System.Windows.Forms.Padding(2)
        Me.DO95_9.Name = "DO95_9"
        Me.DO95_9.Size = New System.Drawing.Size(47, 23)
        Me.DO95_9.TabIndex = 394
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(116, 82)
        Me.Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(122, 15)
        Me.Label89.TabIndex = 393
        Me.Label89.Text = "向上DOL基準(95%)="
        Me.DOL05_9.Location = New System.Drawing.Point(232, 59)
        Me.DOL05_9.Margin = New System.Windows.Forms.Padding(2)
        Me.DOL05_9.Name = "DOL05_9"
        Me.DOL05_9.Size = New System.Drawing.Size(47, 23)
        Me.DOL05_9.TabIndex = 392
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(123, 59)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(115, 15)
        Me.Label91.TabIndex = 391
        Me.Label91.Text = "向下DOL基準(5%)="
        Me.MIR_9.Location = New System.Drawing.Point(66, 81)
        Me.MIR_9.Margin = New System.Windows.Forms.Padding(2)
        Me.MIR_9.Name = "MIR_9"
        Me.MIR_9.Size = New System.Drawing.Size(47, 23)
        Me.MIR_9.TabIndex = 390
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 85)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 15)
        Me.Label92.TabIndex = 389
        Me.Label92.Text = "MIR基準="
        Me.RR_9.Location = New System.Drawing.Point(66, 59)
        Me.RR_9.Margin = New System.Windows.Forms.Padding(2)
        Me.RR_9.Name = "RR_9"
        Me.RR_9.Size = New System.Drawing.Size(47, 23)
        Me.RR_9.TabIndex = 388
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(5, 61)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 15)
        Me.Label93.TabIndex = 387
        Me.Label93.Text = "相關係數="
        Me.Pro9b.Location = New System.Drawing.Point(220, 30)
        Me.Pro9b.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro9b.Name = "Pro9b"
        Me.Pro9b.Size = New System.Drawing.Size(58, 23)
        Me.Pro9b.TabIndex = 386
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(150, 33)
        Me.Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(68, 15)
        Me.Label94.TabIndex = 385
        Me.Label94.Text = "位置母數 B:"
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(15, 36)
        Me.Label95.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(69, 15)
        Me.Label95.TabIndex = 384
        Me.Label95.Text = "尺度母數 A:"
        Me.Pro9a.Location = New System.Drawing.Point(85, 31)
        Me.Pro9a.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro9a.Name = "Pro9a"
        Me.Pro9a.Size = New System.Drawing.Size(63, 23)
        Me.Pro9a.TabIndex = 383
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(22, 9)
        Me.Label96.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(114, 15)
        Me.Label96.TabIndex = 418
        Me.Label96.Text = "Weibull分佈(k=1.0)"
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(50, 7)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(114, 15)
        Me.Label97.TabIndex = 419
        Me.Label97.Text = "Weibull分佈(k=2.0)"
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft JhengHei UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label98.Location = New System.Drawing.Point(451, 28)
        Me.Label98.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(137, 20)
        Me.Label98.TabIndex = 420
        Me.Label98.Text = "最適極值分佈函數"
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(323, 78)
        Me.Label99.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(97, 15)
        Me.Label99.TabIndex = 421
        Me.Label99.Text = "依相關係數判定 :"
        Me.BestMIR.Location = New System.Drawing.Point(419, 55)
        Me.BestMIR.Margin = New System.Windows.Forms.Padding(2)
        Me.BestMIR.Name = "BestMIR"
        Me.BestMIR.Size = New System.Drawing.Size(189, 23)
        Me.BestMIR.TabIndex = 422
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(347, 56)
        Me.Label100.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(72, 15)
        Me.Label100.TabIndex = 423
        Me.Label100.Text = "依MIR判定 :"
        Me.BestRR.Location = New System.Drawing.Point(419, 82)
        Me.BestRR.Margin = New System.Windows.Forms.Padding(2)
        Me.BestRR.Name = "BestRR"
        Me.BestRR.Size = New System.Drawing.Size(189, 23)
        Me.BestRR.TabIndex = 424
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SIGXR1_5)
        Me.Panel1.Controls.Add(Me.XR1_5)
        Me.Panel1.Controls.Add(Me.YR1_5)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.SIGXR1_4)
        Me.Panel1.Controls.Add(Me.XR1_4)
        Me.Panel1.Controls.Add(Me.YR1_4)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.SIGXR1_3)
        Me.Panel1.Controls.Add(Me.XR1_3)
        Me.Panel1.Controls.Add(Me.YR1_3)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.SIGXR1_2)
        Me.Panel1.Controls.Add(Me.XR1_2)
        Me.Panel1.Controls.Add(Me.YR1_2)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.SIGXR1_1)
        Me.Panel1.Controls.Add(Me.XR1_1)
        Me.Panel1.Controls.Add(Me.YR1_1)
        Me.Panel1.Controls.Add(Me.Return1_1)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.REC1)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.DO95_1)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.DOL05_1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.MIR_1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.RR_1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Pro1b)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Pro1a)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(8, 327)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(311, 286)
        Me.Panel1.TabIndex = 426
        Me.SIGXR1_5.Location = New System.Drawing.Point(239, 249)
        Me.SIGXR1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR1_5.Name = "SIGXR1_5"
        Me.SIGXR1_5.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR1_5.TabIndex = 164
        Me.XR1_5.Location = New System.Drawing.Point(148, 249)
        Me.XR1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.XR1_5.Name = "XR1_5"
        Me.XR1_5.Size = New System.Drawing.Size(81, 23)
        Me.XR1_5.TabIndex = 163
        Me.YR1_5.Location = New System.Drawing.Point(77, 249)
        Me.YR1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.YR1_5.Name = "YR1_5"
        Me.YR1_5.Size = New System.Drawing.Size(56, 23)
        Me.YR1_5.TabIndex = 162
        Me.TextBox17.Location = New System.Drawing.Point(16, 249)
        Me.TextBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(54, 23)
        Me.TextBox17.TabIndex = 161
        Me.TextBox17.Text = "200年"
        Me.SIGXR1_4.Location = New System.Drawing.Point(239, 226)
        Me.SIGXR1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR1_4.Name = "SIGXR1_4"
        Me.SIGXR1_4.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR1_4.TabIndex = 160
        Me.XR1_4.Location = New System.Drawing.Point(148, 226)
        Me.XR1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.XR1_4.Name = "XR1_4"
        Me.XR1_4.Size = New System.Drawing.Size(81, 23)
        Me.XR1_4.TabIndex = 159
        Me.YR1_4.Location = New System.Drawing.Point(77, 226)
        Me.YR1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.YR1_4.Name = "YR1_4"
        Me.YR1_4.Size = New System.Drawing.Size(56, 23)
        Me.YR1_4.TabIndex = 158
        Me.TextBox9.Location = New System.Drawing.Point(16, 226)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(54, 23)
        Me.TextBox9.TabIndex = 157
        Me.TextBox9.Text = "100年"
        Me.SIGXR1_3.Location = New System.Drawing.Point(239, 202)
        Me.SIGXR1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR1_3.Name = "SIGXR1_3"
        Me.SIGXR1_3.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR1_3.TabIndex = 156
        Me.XR1_3.Location = New System.Drawing.Point(148, 202)
        Me.XR1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.XR1_3.Name = "XR1_3"
        Me.XR1_3.Size = New System.Drawing.Size(81, 23)
        Me.XR1_3.TabIndex = 155
        Me.YR1_3.Location = New System.Drawing.Point(77, 202)
        Me.YR1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.YR1_3.Name = "YR1_3"
        Me.YR1_3.Size = New System.Drawing.Size(56, 23)
        Me.YR1_3.TabIndex = 154
        Me.TextBox13.Location = New System.Drawing.Point(16, 202)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(54, 23)
        Me.TextBox13.TabIndex = 153
        Me.TextBox13.Text = "50年"
        Me.SIGXR1_2.Location = New System.Drawing.Point(239, 179)
        Me.SIGXR1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR1_2.Name = "SIGXR1_2"
        Me.SIGXR1_2.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR1_2.TabIndex = 152
        Me.XR1_2.Location = New System.Drawing.Point(148, 179)
        Me.XR1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.XR1_2.Name = "XR1_2"
        Me.XR1_2.Size = New System.Drawing.Size(81, 23)
        Me.XR1_2.TabIndex = 151
        Me.YR1_2.Location = New System.Drawing.Point(77, 179)
        Me.YR1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.YR1_2.Name = "YR1_2"
        Me.YR1_2.Size = New System.Drawing.Size(56, 23)
        Me.YR1_2.TabIndex = 150
        Me.TextBox5.Location = New System.Drawing.Point(16, 179)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(54, 23)
        Me.TextBox5.TabIndex = 149
        Me.TextBox5.Text = "20年"
        Me.SIGXR1_1.Location = New System.Drawing.Point(239, 155)
        Me.SIGXR1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.SIGXR1_1.Name = "SIGXR1_1"
        Me.SIGXR1_1.Size = New System.Drawing.Size(49, 23)
        Me.SIGXR1_1.TabIndex = 148
        Me.XR1_1.Location = New System.Drawing.Point(148, 155)
        Me.XR1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.XR1_1.Name = "XR1_1"
        Me.XR1_1.Size = New System.Drawing.Size(81, 23)
        Me.XR1_1.TabIndex = 147
        Me.YR1_1.Location = New System.Drawing.Point(77, 155)
        Me.YR1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.YR1_1.Name = "YR1_1"
        Me.YR1_1.Size = New System.Drawing.Size(56, 23)
        Me.YR1_1.TabIndex = 146
        Me.Return1_1.Location = New System.Drawing.Point(16, 155)
        Me.Return1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.Return1_1.Name = "Return1_1"
        Me.Return1_1.Size = New System.Drawing.Size(54, 23)
        Me.Return1_1.TabIndex = 145
        Me.Return1_1.Text = "10年"
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 138)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(280, 15)
        Me.Label19.TabIndex = 144
        Me.Label19.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        Me.REC1.Location = New System.Drawing.Point(242, 106)
        Me.REC1.Margin = New System.Windows.Forms.Padding(2)
        Me.REC1.Name = "REC1"
        Me.REC1.Size = New System.Drawing.Size(47, 23)
        Me.REC1.TabIndex = 143
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(181, 106)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 15)
        Me.Label18.TabIndex = 142
        Me.Label18.Text = "REC基準="
        Me.DO95_1.Location = New System.Drawing.Point(242, 80)
        Me.DO95_1.Margin = New System.Windows.Forms.Padding(2)
        Me.DO95_1.Name = "DO95_1"
        Me.DO95_1.Size = New System.Drawing.Size(47, 23)
        Me.DO95_1.TabIndex = 141
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(127, 80)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 15)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "向上DOL基準(95%)="
        Me.DOL05_1.Location = New System.Drawing.Point(242, 57)
        Me.DOL05_1.Margin = New System.Windows.Forms.Padding(2)
        Me.DOL05_1.Name = "DOL05_1"
        Me.DOL05_1.Size = New System.Drawing.Size(47, 23)
        Me.DOL05_1.TabIndex = 139
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(134, 57)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(115, 15)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = "向下DOL基準(5%)="
        Me.MIR_1.Location = New System.Drawing.Point(76, 79)
        Me.MIR_1.Margin = New System.Windows.Forms.Padding(2)
        Me.MIR_1.Name = "MIR_1"
        Me.MIR_1.Size = New System.Drawing.Size(47, 23)
        Me.MIR_1.TabIndex = 137
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 83)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 15)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "MIR基準="
        Me.RR_1.Location = New System.Drawing.Point(76, 57)
        Me.RR_1.Margin = New System.Windows.Forms.Padding(2)
        Me.RR_1.Name = "RR_1"
        Me.RR_1.Size = New System.Drawing.Size(47, 23)
        Me.RR_1.TabIndex = 135
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 15)
        Me.Label12.TabIndex = 134
        Me.Label12.Text = "相關係數="
        Me.Pro1b.Location = New System.Drawing.Point(231, 28)
        Me.Pro1b.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro1b.Name = "Pro1b"
        Me.Pro1b.Size = New System.Drawing.Size(58, 23)
        Me.Pro1b.TabIndex = 133
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 31)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 15)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "位置母數 B:"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 34)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 15)
        Me.Label7.TabIndex = 131
        Me.Label7.Text = "尺度母數 A:"
        Me.Pro1a.Location = New System.Drawing.Point(95, 29)
        Me.Pro1a.Margin = New System.Windows.Forms.Padding(2)
        Me.Pro1a.Name = "Pro1a"
        Me.Pro1a.Size = New System.Drawing.Size(63, 23)
        Me.Pro1a.TabIndex = 130
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 12)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 15)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Gumbel I 型分佈"
        Me.Panel3.AutoScroll = True
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label90)
        Me.Panel3.Controls.Add(Me.Pro3a)
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.Pro3b)
        Me.Panel3.Controls.Add(Me.Label50)
        Me.Panel3.Controls.Add(Me.RR_3)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Controls.Add(Me.MIR_3)
        Me.Panel3.Controls.Add(Me.Label48)
        Me.Panel3.Controls.Add(Me.DOL05_3)
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.DO95_3)
        Me.Panel3.Controls.Add(Me.Label46)
        Me.Panel3.Controls.Add(Me.REC3)
        Me.Panel3.Controls.Add(Me.Label45)
        Me.Panel3.Controls.Add(Me.TextBox73)
        Me.Panel3.Controls.Add(Me.YR3_1)
        Me.Panel3.Controls.Add(Me.XR3_1)
        Me.Panel3.Controls.Add(Me.SIGXR3_1)
        Me.Panel3.Controls.Add(Me.TextBox69)
        Me.Panel3.Controls.Add(Me.YR3_2)
        Me.Panel3.Controls.Add(Me.XR3_2)
        Me.Panel3.Controls.Add(Me.SIGXR3_2)
        Me.Panel3.Controls.Add(Me.TextBox65)
        Me.Panel3.Controls.Add(Me.YR3_3)
        Me.Panel3.Controls.Add(Me.XR3_3)
        Me.Panel3.Controls.Add(Me.SIGXR3_3)
        Me.Panel3.Controls.Add(Me.TextBox61)
        Me.Panel3.Controls.Add(Me.YR3_4)
        Me.Panel3.Controls.Add(Me.XR3_4)
        Me.Panel3.Controls.Add(Me.SIGXR3_4)
        Me.Panel3.Controls.Add(Me.TextBox57)
        Me.Panel3.Controls.Add(Me.YR3_5)
        Me.Panel3.Controls.Add(Me.XR3_5)
        Me.Panel3.Controls.Add(Me.SIGXR3_5)
        Me.Panel3.Location = New System.Drawing.Point(636, 327)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(307, 286)
        Me.Panel3.TabIndex = 428
        Me.Panel4.AutoScroll = True
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label102)
        Me.Panel4.Controls.Add(Me.Label103)
        Me.Panel4.Controls.Add(Me.Pro4a)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label35)
        Me.Panel4.Controls.Add(Me.Pro4b)
        Me.Panel4.Controls.Add(Me.Label34)
        Me.Panel4.Controls.Add(Me.RR_4)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.MIR_4)
        Me.Panel4.Controls.Add(Me.Label32)
        Me.Panel4.Controls.Add(Me.DOL05_4)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.DO95_4)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.REC4)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.TextBox46)
        Me.Panel4.Controls.Add(Me.YR4_1)
        Me.Panel4.Controls.Add(Me.XR4_1)
        Me.Panel4.Controls.Add(Me.SIGXR4_1)
        Me.Panel4.Controls.Add(Me.TextBox42)
        Me.Panel4.Controls.Add(Me.YR4_2)
        Me.Panel4.Controls.Add(Me.XR4_2)
        Me.Panel4.Controls.Add(Me.SIGXR4_2)
        Me.Panel4.Controls.Add(Me.TextBox31)
        Me.Panel4.Controls.Add(Me.YR4_3)
        Me.Panel4.Controls.Add(Me.XR4_3)
        Me.Panel4.Controls.Add(Me.SIGXR4_3)
        Me.Panel4.Controls.Add(Me.TextBox26)
        Me.Panel4.Controls.Add(Me.YR4_4)
        Me.Panel4.Controls.Add(Me.XR4_4)
        Me.Panel4.Controls.Add(Me.SIGXR4_4)
        Me.Panel4.Controls.Add(Me.TextBox21)
        Me.Panel4.Controls.Add(Me.YR4_5)
        Me.Panel4.Controls.Add(Me.XR4_5)
        Me.Panel4.Controls.Add(Me.SIGXR4_5)
        Me.Panel4.Location = New System.Drawing.Point(956, 327)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(311, 286)
        Me.Panel4.TabIndex = 429
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(146, 7)
        Me.Label102.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(125, 15)
        Me.Label102.TabIndex = 440
        Me.Label102.Text = "Gumbel I I型(k=10/2)"
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(16, 10)
        Me.Label103.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(125, 15)
        Me.Label103.TabIndex = 439
        Me.Label103.Text = "Gumbel I I型(k=10/2)"
        Me.Panel2.AutoScroll = True
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.SIGXR2_5)
        Me.Panel2.Controls.Add(Me.XR2_5)
        Me.Panel2.Controls.Add(Me.YR2_5)
        Me.Panel2.Controls.Add(Me.TextBox20)
        Me.Panel2.Controls.Add(Me.SIGXR2_4)
        Me.Panel2.Controls.Add(Me.XR2_4)
        Me.Panel2.Controls.Add(Me.YR2_4)
        Me.Panel2.Controls.Add(Me.TextBox24)
        Me.Panel2.Controls.Add(Me.SIGXR2_3)
        Me.Panel2.Controls.Add(Me.XR2_3)
        Me.Panel2.Controls.Add(Me.YR2_3)
        Me.Panel2.Controls.Add(Me.TextBox28)
        Me.Panel2.Controls.Add(Me.SIGXR2_2)
        Me.Panel2.Controls.Add(Me.XR2_2)
        Me.Panel2.Controls.Add(Me.YR2_2)
        Me.Panel2.Controls.Add(Me.TextBox32)
        Me.Panel2.Controls.Add(Me.SIGXR2_1)
        Me.Panel2.Controls.Add(Me.XR2_1)
        Me.Panel2.Controls.Add(Me.YR2_1)
        Me.Panel2.Controls.Add(Me.TextBox36)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.REC2)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.DO95_2)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.DOL05_2)
        Me.Panel2.Controls.Add(Me.Label24)
    End Sub

End Class
