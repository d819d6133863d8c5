Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        FileName = New TextBox()
        Button1 = New Button()
        Label10 = New Label()
        Label11 = New Label()
        Label16 = New Label()
        Label39 = New Label()
        MaxLow = New TextBox()
        Label40 = New Label()
        Filter = New TextBox()
        Label41 = New Label()
        Label42 = New Label()
        Max = New TextBox()
        DataAfter = New TextBox()
        Label43 = New Label()
        Label44 = New Label()
        AvrgeO = New TextBox()
        UseRatio = New TextBox()
        Label36 = New Label()
        YearA = New TextBox()
        Label17 = New Label()
        DataN = New TextBox()
        Label5 = New Label()
        Label6 = New Label()
        Averge = New TextBox()
        Deviation = New TextBox()
        LineH = New TextBox()
        Label4 = New Label()
        SIGXR4_5 = New TextBox()
        Pro3a = New TextBox()
        Label52 = New Label()
        Label51 = New Label()
        Pro3b = New TextBox()
        Label50 = New Label()
        RR_3 = New TextBox()
        Label49 = New Label()
        MIR_3 = New TextBox()
        Label48 = New Label()
        DOL05_3 = New TextBox()
        Label47 = New Label()
        DO95_3 = New TextBox()
        Label46 = New Label()
        REC3 = New TextBox()
        Label45 = New Label()
        TextBox73 = New TextBox()
        YR3_1 = New TextBox()
        XR3_1 = New TextBox()
        SIGXR3_1 = New TextBox()
        TextBox69 = New TextBox()
        YR3_2 = New TextBox()
        XR3_2 = New TextBox()
        SIGXR3_2 = New TextBox()
        TextBox65 = New TextBox()
        YR3_3 = New TextBox()
        XR3_3 = New TextBox()
        SIGXR3_3 = New TextBox()
        TextBox61 = New TextBox()
        YR3_4 = New TextBox()
        XR3_4 = New TextBox()
        SIGXR3_4 = New TextBox()
        TextBox57 = New TextBox()
        YR3_5 = New TextBox()
        XR3_5 = New TextBox()
        SIGXR3_5 = New TextBox()
        Pro4a = New TextBox()
        Label37 = New Label()
        Label35 = New Label()
        Pro4b = New TextBox()
        Label34 = New Label()
        RR_4 = New TextBox()
        Label33 = New Label()
        MIR_4 = New TextBox()
        Label32 = New Label()
        DOL05_4 = New TextBox()
        Label31 = New Label()
        DO95_4 = New TextBox()
        Label30 = New Label()
        REC4 = New TextBox()
        Label29 = New Label()
        TextBox46 = New TextBox()
        YR4_1 = New TextBox()
        XR4_1 = New TextBox()
        SIGXR4_1 = New TextBox()
        TextBox42 = New TextBox()
        YR4_2 = New TextBox()
        XR4_2 = New TextBox()
        SIGXR4_2 = New TextBox()
        TextBox31 = New TextBox()
        YR4_3 = New TextBox()
        XR4_3 = New TextBox()
        SIGXR4_3 = New TextBox()
        TextBox26 = New TextBox()
        YR4_4 = New TextBox()
        XR4_4 = New TextBox()
        SIGXR4_4 = New TextBox()
        TextBox21 = New TextBox()
        YR4_5 = New TextBox()
        XR4_5 = New TextBox()
        SIGXR6_5 = New TextBox()
        XR6_5 = New TextBox()
        YR6_5 = New TextBox()
        TextBox84 = New TextBox()
        SIGXR6_4 = New TextBox()
        XR6_4 = New TextBox()
        YR6_4 = New TextBox()
        TextBox88 = New TextBox()
        SIGXR6_3 = New TextBox()
        XR6_3 = New TextBox()
        YR6_3 = New TextBox()
        TextBox92 = New TextBox()
        SIGXR6_2 = New TextBox()
        XR6_2 = New TextBox()
        YR6_2 = New TextBox()
        TextBox96 = New TextBox()
        SIGXR6_1 = New TextBox()
        XR6_1 = New TextBox()
        YR6_1 = New TextBox()
        TextBox100 = New TextBox()
        Label54 = New Label()
        REC6 = New TextBox()
        Label55 = New Label()
        DO95_6 = New TextBox()
        Label56 = New Label()
        DOL05_6 = New TextBox()
        Label57 = New Label()
        MIR_6 = New TextBox()
        Label58 = New Label()
        RR_6 = New TextBox()
        Label59 = New Label()
        Pro6b = New TextBox()
        Label60 = New Label()
        Label61 = New Label()
        Pro6a = New TextBox()
        Label62 = New Label()
        SIGXR5_5 = New TextBox()
        XR5_5 = New TextBox()
        YR5_5 = New TextBox()
        TextBox111 = New TextBox()
        SIGXR5_4 = New TextBox()
        XR5_4 = New TextBox()
        YR5_4 = New TextBox()
        TextBox115 = New TextBox()
        SIGXR5_3 = New TextBox()
        XR5_3 = New TextBox()
        YR5_3 = New TextBox()
        TextBox119 = New TextBox()
        XR5_2 = New TextBox()
        YR5_2 = New TextBox()
        TextBox123 = New TextBox()
        SIGXR5_1 = New TextBox()
        XR5_1 = New TextBox()
        YR5_1 = New TextBox()
        TextBox127 = New TextBox()
        Label63 = New Label()
        REC5 = New TextBox()
        Label64 = New Label()
        DO95_5 = New TextBox()
        Label65 = New Label()
        DOL05_5 = New TextBox()
        Label66 = New Label()
        MIR_5 = New TextBox()
        Label67 = New Label()
        RR_5 = New TextBox()
        Label68 = New Label()
        Pro5b = New TextBox()
        Label69 = New Label()
        Label70 = New Label()
        Pro5a = New TextBox()
        SIGXR8_5 = New TextBox()
        XR8_5 = New TextBox()
        YR8_5 = New TextBox()
        TextBox138 = New TextBox()
        SIGXR8_4 = New TextBox()
        XR8_4 = New TextBox()
        YR8_4 = New TextBox()
        TextBox142 = New TextBox()
        SIGXR8_3 = New TextBox()
        XR8_3 = New TextBox()
        YR8_3 = New TextBox()
        TextBox146 = New TextBox()
        SIGXR8_2 = New TextBox()
        XR8_2 = New TextBox()
        YR8_2 = New TextBox()
        TextBox150 = New TextBox()
        SIGXR8_1 = New TextBox()
        XR8_1 = New TextBox()
        YR8_1 = New TextBox()
        TextBox154 = New TextBox()
        Label72 = New Label()
        REC8 = New TextBox()
        Label73 = New Label()
        DO95_8 = New TextBox()
        Label74 = New Label()
        DOL05_8 = New TextBox()
        Label75 = New Label()
        MIR_8 = New TextBox()
        Label76 = New Label()
        RR_8 = New TextBox()
        Label77 = New Label()
        Pro8b = New TextBox()
        Label78 = New Label()
        Label79 = New Label()
        Pro8a = New TextBox()
        SIGXR7_5 = New TextBox()
        XR7_5 = New TextBox()
        YR7_5 = New TextBox()
        TextBox165 = New TextBox()
        SIGXR7_4 = New TextBox()
        XR7_4 = New TextBox()
        YR7_4 = New TextBox()
        TextBox169 = New TextBox()
        SIGXR7_3 = New TextBox()
        XR7_3 = New TextBox()
        YR7_3 = New TextBox()
        TextBox173 = New TextBox()
        SIGXR7_2 = New TextBox()
        XR7_2 = New TextBox()
        YR7_2 = New TextBox()
        TextBox177 = New TextBox()
        SIGXR7_1 = New TextBox()
        XR7_1 = New TextBox()
        YR7_1 = New TextBox()
        TextBox181 = New TextBox()
        Label81 = New Label()
        REC7 = New TextBox()
        Label82 = New Label()
        DO95_7 = New TextBox()
        Label83 = New Label()
        DOL05_7 = New TextBox()
        Label84 = New Label()
        MIR_7 = New TextBox()
        Label85 = New Label()
        RR_7 = New TextBox()
        Label86 = New Label()
        Pro7b = New TextBox()
        Label87 = New Label()
        Label88 = New Label()
        Pro7a = New TextBox()
        Label90 = New Label()
        Label53 = New Label()
        SIGXR9_5 = New TextBox()
        XR9_5 = New TextBox()
        YR9_5 = New TextBox()
        TextBox22 = New TextBox()
        SIGXR9_4 = New TextBox()
        XR9_4 = New TextBox()
        YR9_4 = New TextBox()
        TextBox29 = New TextBox()
        SIGXR9_3 = New TextBox()
        XR9_3 = New TextBox()
        YR9_3 = New TextBox()
        TextBox35 = New TextBox()
        SIGXR9_2 = New TextBox()
        XR9_2 = New TextBox()
        YR9_2 = New TextBox()
        TextBox47 = New TextBox()
        SIGXR9_1 = New TextBox()
        XR9_1 = New TextBox()
        YR9_1 = New TextBox()
        TextBox51 = New TextBox()
        Label71 = New Label()
        REC9 = New TextBox()
        Label80 = New Label()
        DO95_9 = New TextBox()
        Label89 = New Label()
        DOL05_9 = New TextBox()
        Label91 = New Label()
        MIR_9 = New TextBox()
        Label92 = New Label()
        RR_9 = New TextBox()
        Label93 = New Label()
        Pro9b = New TextBox()
        Label94 = New Label()
        Label95 = New Label()
        Pro9a = New TextBox()
        Label96 = New Label()
        Label97 = New Label()
        Label98 = New Label()
        Label99 = New Label()
        BestMIR = New TextBox()
        Label100 = New Label()
        BestRR = New TextBox()
        Panel1 = New Panel()
        SIGXR1_5 = New TextBox()
        XR1_5 = New TextBox()
        YR1_5 = New TextBox()
        TextBox17 = New TextBox()
        SIGXR1_4 = New TextBox()
        XR1_4 = New TextBox()
        YR1_4 = New TextBox()
        TextBox9 = New TextBox()
        SIGXR1_3 = New TextBox()
        XR1_3 = New TextBox()
        YR1_3 = New TextBox()
        TextBox13 = New TextBox()
        SIGXR1_2 = New TextBox()
        XR1_2 = New TextBox()
        YR1_2 = New TextBox()
        TextBox5 = New TextBox()
        SIGXR1_1 = New TextBox()
        XR1_1 = New TextBox()
        YR1_1 = New TextBox()
        Return1_1 = New TextBox()
        Label19 = New Label()
        REC1 = New TextBox()
        Label18 = New Label()
        DO95_1 = New TextBox()
        Label15 = New Label()
        DOL05_1 = New TextBox()
        Label14 = New Label()
        MIR_1 = New TextBox()
        Label13 = New Label()
        RR_1 = New TextBox()
        Label12 = New Label()
        Pro1b = New TextBox()
        Label9 = New Label()
        Label7 = New Label()
        Pro1a = New TextBox()
        Label8 = New Label()
        Panel3 = New Panel()
        Panel4 = New Panel()
        Label102 = New Label()
        Label103 = New Label()
        Panel2 = New Panel()
        SIGXR2_5 = New TextBox()
        XR2_5 = New TextBox()
        YR2_5 = New TextBox()
        TextBox20 = New TextBox()
        SIGXR2_4 = New TextBox()
        XR2_4 = New TextBox()
        YR2_4 = New TextBox()
        TextBox24 = New TextBox()
        SIGXR2_3 = New TextBox()
        XR2_3 = New TextBox()
        YR2_3 = New TextBox()
        TextBox28 = New TextBox()
        SIGXR2_2 = New TextBox()
        XR2_2 = New TextBox()
        YR2_2 = New TextBox()
        TextBox32 = New TextBox()
        SIGXR2_1 = New TextBox()
        XR2_1 = New TextBox()
        YR2_1 = New TextBox()
        TextBox36 = New TextBox()
        Label21 = New Label()
        REC2 = New TextBox()
        Label22 = New Label()
        DO95_2 = New TextBox()
        Label23 = New Label()
        DOL05_2 = New TextBox()
        Label24 = New Label()
        MIR_2 = New TextBox()
        Label25 = New Label()
        RR_2 = New TextBox()
        Label26 = New Label()
        Pro2b = New TextBox()
        Label27 = New Label()
        Label28 = New Label()
        Pro2a = New TextBox()
        Label20 = New Label()
        Panel7 = New Panel()
        Panel9 = New Panel()
        Panel6 = New Panel()
        Panel5 = New Panel()
        SIGXR5_2 = New TextBox()
        Panel8 = New Panel()
        Label101 = New Label()
        Button2 = New Button()
        Label38 = New Label()
        Panel1.SuspendLayout()
        Panel3.SuspendLayout()
        Panel4.SuspendLayout()
        Panel2.SuspendLayout()
        Panel7.SuspendLayout()
        Panel9.SuspendLayout()
        Panel6.SuspendLayout()
        Panel5.SuspendLayout()
        Panel8.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(2, 0)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(0, 15)
        Label1.TabIndex = 0
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(4, 61)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(64, 15)
        Label2.TabIndex = 1
        Label2.Text = "分析檔名="
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft JhengHei UI", 11F, FontStyle.Bold)
        Label3.Location = New Point(255, 0)
        Label3.Margin = New Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(341, 19)
        Label3.TabIndex = 2
        Label3.Text = "再現值推算    王大同    2022/07/02  2026/01/03" & vbCrLf
        ' 
        ' FileName
        ' 
        FileName.BackColor = SystemColors.Info
        FileName.Location = New Point(69, 59)
        FileName.Margin = New Padding(2)
        FileName.Name = "FileName"
        FileName.Size = New Size(127, 23)
        FileName.TabIndex = 9
        FileName.Text = "ReturnPeriod.txt"
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.GradientActiveCaption
        Button1.Font = New Font("Microsoft JhengHei UI", 10F, FontStyle.Bold)
        Button1.Location = New Point(347, 114)
        Button1.Margin = New Padding(2)
        Button1.Name = "Button1"
        Button1.Size = New Size(73, 22)
        Button1.TabIndex = 16
        Button1.Text = "分    析"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Font = New Font("Microsoft JhengHei UI", 10F)
        Label10.Location = New Point(40, 37)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(64, 18)
        Label10.TabIndex = 22
        Label10.Text = "輸入條件"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Font = New Font("Microsoft JhengHei UI", 10F)
        Label11.Location = New Point(214, 31)
        Label11.Margin = New Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New Size(64, 18)
        Label11.TabIndex = 23
        Label11.Text = "計算結果"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Location = New Point(59, 296)
        Label16.Margin = New Padding(2, 0, 2, 0)
        Label16.Name = "Label16"
        Label16.Size = New Size(0, 15)
        Label16.TabIndex = 32
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.Location = New Point(10, 187)
        Label39.Margin = New Padding(2, 0, 2, 0)
        Label39.Name = "Label39"
        Label39.Size = New Size(97, 15)
        Label39.TabIndex = 57
        Label39.Text = "極大值下限h11="
        ' 
        ' MaxLow
        ' 
        MaxLow.BackColor = SystemColors.Info
        MaxLow.Location = New Point(105, 185)
        MaxLow.Margin = New Padding(2)
        MaxLow.Name = "MaxLow"
        MaxLow.Size = New Size(42, 23)
        MaxLow.TabIndex = 58
        MaxLow.Text = "0"
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.Location = New Point(34, 215)
        Label40.Margin = New Padding(2, 0, 2, 0)
        Label40.Name = "Label40"
        Label40.Size = New Size(73, 15)
        Label40.TabIndex = 59
        Label40.Text = "篩選值h12="
        ' 
        ' Filter
        ' 
        Filter.BackColor = SystemColors.Info
        Filter.Location = New Point(107, 212)
        Filter.Margin = New Padding(2)
        Filter.Name = "Filter"
        Filter.Size = New Size(40, 23)
        Filter.TabIndex = 60
        Filter.Text = "0"
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.Location = New Point(209, 59)
        Label41.Margin = New Padding(2, 0, 2, 0)
        Label41.Name = "Label41"
        Label41.Size = New Size(75, 15)
        Label41.TabIndex = 61
        Label41.Text = "極大值數nt="
        ' 
        ' Label42
        ' 
        Label42.AutoSize = True
        Label42.Location = New Point(185, 81)
        Label42.Margin = New Padding(2, 0, 2, 0)
        Label42.Name = "Label42"
        Label42.Size = New Size(102, 15)
        Label42.TabIndex = 62
        Label42.Text = "篩選後資料數nn="
        ' 
        ' Max
        ' 
        Max.BackColor = SystemColors.Window
        Max.Location = New Point(285, 54)
        Max.Margin = New Padding(2)
        Max.Name = "Max"
        Max.Size = New Size(35, 23)
        Max.TabIndex = 63
        ' 
        ' DataAfter
        ' 
        DataAfter.BackColor = SystemColors.Window
        DataAfter.Location = New Point(284, 81)
        DataAfter.Margin = New Padding(2)
        DataAfter.Name = "DataAfter"
        DataAfter.Size = New Size(36, 23)
        DataAfter.TabIndex = 64
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.Location = New Point(188, 106)
        Label43.Margin = New Padding(2, 0, 2, 0)
        Label43.Name = "Label43"
        Label43.Size = New Size(97, 15)
        Label43.TabIndex = 65
        Label43.Text = "平均發生率lam="
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.Location = New Point(196, 131)
        Label44.Margin = New Padding(2, 0, 2, 0)
        Label44.Name = "Label44"
        Label44.Size = New Size(90, 15)
        Label44.TabIndex = 66
        Label44.Text = "資料採用率nu="
        ' 
        ' AvrgeO
        ' 
        AvrgeO.BackColor = SystemColors.Window
        AvrgeO.Location = New Point(285, 106)
        AvrgeO.Margin = New Padding(2)
        AvrgeO.Name = "AvrgeO"
        AvrgeO.Size = New Size(35, 23)
        AvrgeO.TabIndex = 67
        ' 
        ' UseRatio
        ' 
        UseRatio.BackColor = SystemColors.Window
        UseRatio.Location = New Point(285, 129)
        UseRatio.Margin = New Padding(2)
        UseRatio.Name = "UseRatio"
        UseRatio.Size = New Size(35, 23)
        UseRatio.TabIndex = 68
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.Location = New Point(13, 134)
        Label36.Margin = New Padding(2, 0, 2, 0)
        Label36.Name = "Label36"
        Label36.Size = New Size(93, 15)
        Label36.TabIndex = 69
        Label36.Text = "分析年數years="
        ' 
        ' YearA
        ' 
        YearA.BackColor = SystemColors.Info
        YearA.Location = New Point(105, 130)
        YearA.Margin = New Padding(2)
        YearA.Name = "YearA"
        YearA.Size = New Size(42, 23)
        YearA.TabIndex = 70
        YearA.Text = "25"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Location = New Point(23, 160)
        Label17.Margin = New Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(85, 15)
        Label17.TabIndex = 71
        Label17.Text = "資料數ndata="
        ' 
        ' DataN
        ' 
        DataN.BackColor = SystemColors.Info
        DataN.Location = New Point(105, 158)
        DataN.Margin = New Padding(2)
        DataN.Name = "DataN"
        DataN.Size = New Size(40, 23)
        DataN.TabIndex = 72
        DataN.Text = "25"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(218, 158)
        Label5.Margin = New Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(69, 15)
        Label5.TabIndex = 86
        Label5.Text = "平均值xm="
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(190, 179)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(99, 15)
        Label6.TabIndex = 87
        Label6.Text = "不偏標準偏差xs="
        ' 
        ' Averge
        ' 
        Averge.BackColor = SystemColors.Window
        Averge.Location = New Point(286, 153)
        Averge.Margin = New Padding(2)
        Averge.Name = "Averge"
        Averge.Size = New Size(33, 23)
        Averge.TabIndex = 89
        ' 
        ' Deviation
        ' 
        Deviation.BackColor = SystemColors.Window
        Deviation.Location = New Point(286, 179)
        Deviation.Margin = New Padding(2)
        Deviation.Name = "Deviation"
        Deviation.Size = New Size(33, 23)
        Deviation.TabIndex = 90
        ' 
        ' LineH
        ' 
        LineH.BackColor = SystemColors.Info
        LineH.Location = New Point(102, 106)
        LineH.Margin = New Padding(2)
        LineH.Name = "LineH"
        LineH.Size = New Size(44, 23)
        LineH.TabIndex = 93
        LineH.Text = "0"
        LineH.Visible = False
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(38, 108)
        Label4.Margin = New Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(64, 15)
        Label4.TabIndex = 92
        Label4.Text = "檔頭行數="
        Label4.Visible = False
        ' 
        ' SIGXR4_5
        ' 
        SIGXR4_5.Location = New Point(237, 250)
        SIGXR4_5.Margin = New Padding(2)
        SIGXR4_5.Name = "SIGXR4_5"
        SIGXR4_5.Size = New Size(49, 23)
        SIGXR4_5.TabIndex = 236
        ' 
        ' Pro3a
        ' 
        Pro3a.Location = New Point(91, 31)
        Pro3a.Margin = New Padding(2)
        Pro3a.Name = "Pro3a"
        Pro3a.Size = New Size(63, 23)
        Pro3a.TabIndex = 166
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.Location = New Point(22, 36)
        Label52.Margin = New Padding(2, 0, 2, 0)
        Label52.Name = "Label52"
        Label52.Size = New Size(69, 15)
        Label52.TabIndex = 167
        Label52.Text = "尺度母數 A:"
        ' 
        ' Label51
        ' 
        Label51.AutoSize = True
        Label51.Location = New Point(157, 33)
        Label51.Margin = New Padding(2, 0, 2, 0)
        Label51.Name = "Label51"
        Label51.Size = New Size(68, 15)
        Label51.TabIndex = 168
        Label51.Text = "位置母數 B:"
        ' 
        ' Pro3b
        ' 
        Pro3b.Location = New Point(227, 30)
        Pro3b.Margin = New Padding(2)
        Pro3b.Name = "Pro3b"
        Pro3b.Size = New Size(58, 23)
        Pro3b.TabIndex = 169
        ' 
        ' Label50
        ' 
        Label50.AutoSize = True
        Label50.Location = New Point(11, 61)
        Label50.Margin = New Padding(2, 0, 2, 0)
        Label50.Name = "Label50"
        Label50.Size = New Size(64, 15)
        Label50.TabIndex = 170
        Label50.Text = "相關係數="
        ' 
        ' RR_3
        ' 
        RR_3.Location = New Point(72, 59)
        RR_3.Margin = New Padding(2)
        RR_3.Name = "RR_3"
        RR_3.Size = New Size(47, 23)
        RR_3.TabIndex = 171
        ' 
        ' Label49
        ' 
        Label49.AutoSize = True
        Label49.Location = New Point(13, 85)
        Label49.Margin = New Padding(2, 0, 2, 0)
        Label49.Name = "Label49"
        Label49.Size = New Size(63, 15)
        Label49.TabIndex = 172
        Label49.Text = "MIR基準="
        ' 
        ' MIR_3
        ' 
        MIR_3.Location = New Point(72, 81)
        MIR_3.Margin = New Padding(2)
        MIR_3.Name = "MIR_3"
        MIR_3.Size = New Size(47, 23)
        MIR_3.TabIndex = 173
        ' 
        ' Label48
        ' 
        Label48.AutoSize = True
        Label48.Location = New Point(129, 59)
        Label48.Margin = New Padding(2, 0, 2, 0)
        Label48.Name = "Label48"
        Label48.Size = New Size(115, 15)
        Label48.TabIndex = 174
        Label48.Text = "向下DOL基準(5%)="
        ' 
        ' DOL05_3
        ' 
        DOL05_3.Location = New Point(238, 59)
        DOL05_3.Margin = New Padding(2)
        DOL05_3.Name = "DOL05_3"
        DOL05_3.Size = New Size(47, 23)
        DOL05_3.TabIndex = 175
        ' 
        ' Label47
        ' 
        Label47.AutoSize = True
        Label47.Location = New Point(123, 82)
        Label47.Margin = New Padding(2, 0, 2, 0)
        Label47.Name = "Label47"
        Label47.Size = New Size(122, 15)
        Label47.TabIndex = 176
        Label47.Text = "向上DOL基準(95%)="
        ' 
        ' DO95_3
        ' 
        DO95_3.Location = New Point(238, 82)
        DO95_3.Margin = New Padding(2)
        DO95_3.Name = "DO95_3"
        DO95_3.Size = New Size(47, 23)
        DO95_3.TabIndex = 177
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.Location = New Point(176, 108)
        Label46.Margin = New Padding(2, 0, 2, 0)
        Label46.Name = "Label46"
        Label46.Size = New Size(63, 15)
        Label46.TabIndex = 178
        Label46.Text = "REC基準="
        ' 
        ' REC3
        ' 
        REC3.Location = New Point(238, 108)
        REC3.Margin = New Padding(2)
        REC3.Name = "REC3"
        REC3.Size = New Size(47, 23)
        REC3.TabIndex = 179
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.Location = New Point(11, 140)
        Label45.Margin = New Padding(2, 0, 2, 0)
        Label45.Name = "Label45"
        Label45.Size = New Size(280, 15)
        Label45.TabIndex = 180
        Label45.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        ' 
        ' TextBox73
        ' 
        TextBox73.Location = New Point(11, 157)
        TextBox73.Margin = New Padding(2)
        TextBox73.Name = "TextBox73"
        TextBox73.Size = New Size(54, 23)
        TextBox73.TabIndex = 181
        TextBox73.Text = "10年"
        ' 
        ' YR3_1
        ' 
        YR3_1.Location = New Point(73, 157)
        YR3_1.Margin = New Padding(2)
        YR3_1.Name = "YR3_1"
        YR3_1.Size = New Size(56, 23)
        YR3_1.TabIndex = 182
        ' 
        ' XR3_1
        ' 
        XR3_1.Location = New Point(144, 157)
        XR3_1.Margin = New Padding(2)
        XR3_1.Name = "XR3_1"
        XR3_1.Size = New Size(81, 23)
        XR3_1.TabIndex = 183
        ' 
        ' SIGXR3_1
        ' 
        SIGXR3_1.Location = New Point(234, 157)
        SIGXR3_1.Margin = New Padding(2)
        SIGXR3_1.Name = "SIGXR3_1"
        SIGXR3_1.Size = New Size(49, 23)
        SIGXR3_1.TabIndex = 184
        ' 
        ' TextBox69
        ' 
        TextBox69.Location = New Point(11, 181)
        TextBox69.Margin = New Padding(2)
        TextBox69.Name = "TextBox69"
        TextBox69.Size = New Size(54, 23)
        TextBox69.TabIndex = 185
        TextBox69.Text = "20年"
        ' 
        ' YR3_2
        ' 
        YR3_2.Location = New Point(73, 181)
        YR3_2.Margin = New Padding(2)
        YR3_2.Name = "YR3_2"
        YR3_2.Size = New Size(56, 23)
        YR3_2.TabIndex = 186
        ' 
        ' XR3_2
        ' 
        XR3_2.Location = New Point(144, 181)
        XR3_2.Margin = New Padding(2)
        XR3_2.Name = "XR3_2"
        XR3_2.Size = New Size(81, 23)
        XR3_2.TabIndex = 187
        ' 
        ' SIGXR3_2
        ' 
        SIGXR3_2.Location = New Point(234, 181)
        SIGXR3_2.Margin = New Padding(2)
        SIGXR3_2.Name = "SIGXR3_2"
        SIGXR3_2.Size = New Size(49, 23)
        SIGXR3_2.TabIndex = 188
        ' 
        ' TextBox65
        ' 
        TextBox65.Location = New Point(11, 204)
        TextBox65.Margin = New Padding(2)
        TextBox65.Name = "TextBox65"
        TextBox65.Size = New Size(54, 23)
        TextBox65.TabIndex = 189
        TextBox65.Text = "50年"
        ' 
        ' YR3_3
        ' 
        YR3_3.Location = New Point(73, 204)
        YR3_3.Margin = New Padding(2)
        YR3_3.Name = "YR3_3"
        YR3_3.Size = New Size(56, 23)
        YR3_3.TabIndex = 190
        ' 
        ' XR3_3
        ' 
        XR3_3.Location = New Point(144, 204)
        XR3_3.Margin = New Padding(2)
        XR3_3.Name = "XR3_3"
        XR3_3.Size = New Size(81, 23)
        XR3_3.TabIndex = 191
        ' 
        ' SIGXR3_3
        ' 
        SIGXR3_3.Location = New Point(234, 204)
        SIGXR3_3.Margin = New Padding(2)
        SIGXR3_3.Name = "SIGXR3_3"
        SIGXR3_3.Size = New Size(49, 23)
        SIGXR3_3.TabIndex = 192
        ' 
        ' TextBox61
        ' 
        TextBox61.Location = New Point(11, 228)
        TextBox61.Margin = New Padding(2)
        TextBox61.Name = "TextBox61"
        TextBox61.Size = New Size(54, 23)
        TextBox61.TabIndex = 193
        TextBox61.Text = "100年"
        ' 
        ' YR3_4
        ' 
        YR3_4.Location = New Point(73, 228)
        YR3_4.Margin = New Padding(2)
        YR3_4.Name = "YR3_4"
        YR3_4.Size = New Size(56, 23)
        YR3_4.TabIndex = 194
        ' 
        ' XR3_4
        ' 
        XR3_4.Location = New Point(144, 228)
        XR3_4.Margin = New Padding(2)
        XR3_4.Name = "XR3_4"
        XR3_4.Size = New Size(81, 23)
        XR3_4.TabIndex = 195
        ' 
        ' SIGXR3_4
        ' 
        SIGXR3_4.Location = New Point(234, 228)
        SIGXR3_4.Margin = New Padding(2)
        SIGXR3_4.Name = "SIGXR3_4"
        SIGXR3_4.Size = New Size(49, 23)
        SIGXR3_4.TabIndex = 196
        ' 
        ' TextBox57
        ' 
        TextBox57.Location = New Point(11, 251)
        TextBox57.Margin = New Padding(2)
        TextBox57.Name = "TextBox57"
        TextBox57.Size = New Size(54, 23)
        TextBox57.TabIndex = 197
        TextBox57.Text = "200年"
        ' 
        ' YR3_5
        ' 
        YR3_5.Location = New Point(73, 251)
        YR3_5.Margin = New Padding(2)
        YR3_5.Name = "YR3_5"
        YR3_5.Size = New Size(56, 23)
        YR3_5.TabIndex = 198
        ' 
        ' XR3_5
        ' 
        XR3_5.Location = New Point(144, 251)
        XR3_5.Margin = New Padding(2)
        XR3_5.Name = "XR3_5"
        XR3_5.Size = New Size(81, 23)
        XR3_5.TabIndex = 199
        ' 
        ' SIGXR3_5
        ' 
        SIGXR3_5.Location = New Point(234, 251)
        SIGXR3_5.Margin = New Padding(2)
        SIGXR3_5.Name = "SIGXR3_5"
        SIGXR3_5.Size = New Size(49, 23)
        SIGXR3_5.TabIndex = 200
        ' 
        ' Pro4a
        ' 
        Pro4a.Location = New Point(94, 30)
        Pro4a.Margin = New Padding(2)
        Pro4a.Name = "Pro4a"
        Pro4a.Size = New Size(63, 23)
        Pro4a.TabIndex = 202
        ' 
        ' Label37
        ' 
        Label37.AutoSize = True
        Label37.Location = New Point(24, 35)
        Label37.Margin = New Padding(2, 0, 2, 0)
        Label37.Name = "Label37"
        Label37.Size = New Size(69, 15)
        Label37.TabIndex = 203
        Label37.Text = "尺度母數 A:"
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.Location = New Point(159, 32)
        Label35.Margin = New Padding(2, 0, 2, 0)
        Label35.Name = "Label35"
        Label35.Size = New Size(68, 15)
        Label35.TabIndex = 204
        Label35.Text = "位置母數 B:"
        ' 
        ' Pro4b
        ' 
        Pro4b.Location = New Point(229, 29)
        Pro4b.Margin = New Padding(2)
        Pro4b.Name = "Pro4b"
        Pro4b.Size = New Size(58, 23)
        Pro4b.TabIndex = 205
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.Location = New Point(11, 59)
        Label34.Margin = New Padding(2, 0, 2, 0)
        Label34.Name = "Label34"
        Label34.Size = New Size(64, 15)
        Label34.TabIndex = 206
        Label34.Text = "相關係數="
        ' 
        ' RR_4
        ' 
        RR_4.Location = New Point(72, 57)
        RR_4.Margin = New Padding(2)
        RR_4.Name = "RR_4"
        RR_4.Size = New Size(49, 23)
        RR_4.TabIndex = 207
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.Location = New Point(13, 84)
        Label33.Margin = New Padding(2, 0, 2, 0)
        Label33.Name = "Label33"
        Label33.Size = New Size(63, 15)
        Label33.TabIndex = 208
        Label33.Text = "MIR基準="
        ' 
        ' MIR_4
        ' 
        MIR_4.Location = New Point(72, 80)
        MIR_4.Margin = New Padding(2)
        MIR_4.Name = "MIR_4"
        MIR_4.Size = New Size(49, 23)
        MIR_4.TabIndex = 209
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.Location = New Point(129, 59)
        Label32.Margin = New Padding(2, 0, 2, 0)
        Label32.Name = "Label32"
        Label32.Size = New Size(115, 15)
        Label32.TabIndex = 210
        Label32.Text = "向下DOL基準(5%)="
        ' 
        ' DOL05_4
        ' 
        DOL05_4.Location = New Point(238, 59)
        DOL05_4.Margin = New Padding(2)
        DOL05_4.Name = "DOL05_4"
        DOL05_4.Size = New Size(49, 23)
        DOL05_4.TabIndex = 211
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.Location = New Point(123, 83)
        Label31.Margin = New Padding(2, 0, 2, 0)
        Label31.Name = "Label31"
        Label31.Size = New Size(122, 15)
        Label31.TabIndex = 212
        Label31.Text = "向上DOL基準(95%)="
        ' 
        ' DO95_4
        ' 
        DO95_4.Location = New Point(238, 83)
        DO95_4.Margin = New Padding(2)
        DO95_4.Name = "DO95_4"
        DO95_4.Size = New Size(49, 23)
        DO95_4.TabIndex = 213
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.Location = New Point(176, 109)
        Label30.Margin = New Padding(2, 0, 2, 0)
        Label30.Name = "Label30"
        Label30.Size = New Size(63, 15)
        Label30.TabIndex = 214
        Label30.Text = "REC基準="
        ' 
        ' REC4
        ' 
        REC4.Location = New Point(238, 109)
        REC4.Margin = New Padding(2)
        REC4.Name = "REC4"
        REC4.Size = New Size(49, 23)
        REC4.TabIndex = 215
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.Location = New Point(14, 139)
        Label29.Margin = New Padding(2, 0, 2, 0)
        Label29.Name = "Label29"
        Label29.Size = New Size(280, 15)
        Label29.TabIndex = 216
        Label29.Text = "再現期間    基準化變量    再現機率統計量   標準偏差"
        ' 
        ' TextBox46
        ' 
        TextBox46.Location = New Point(14, 156)
        TextBox46.Margin = New Padding(2)
        TextBox46.Name = "TextBox46"
        TextBox46.Size = New Size(54, 23)
        TextBox46.TabIndex = 217
        TextBox46.Text = "10年"
        ' 
        ' YR4_1
        ' 
        YR4_1.Location = New Point(75, 156)
        YR4_1.Margin = New Padding(2)
        YR4_1.Name = "YR4_1"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub
End Class
