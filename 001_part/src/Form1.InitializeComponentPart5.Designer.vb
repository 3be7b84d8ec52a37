Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Rad_Kimatsu
        '
        Me.Rad_Kimatsu.Location = New System.Drawing.Point(4, 38)
        Me.Rad_Kimatsu.Name = "Rad_Kimatsu"
        Me.Rad_Kimatsu.Size = New System.Drawing.Size(100, 19)
        Me.Rad_Kimatsu.TabIndex = 98
        Me.Rad_Kimatsu.Text = "学年末評価"
        Me.Rad_Kimatsu.UseVisualStyleBackColor = True
        '
        'Rad_Kouki
        '
        Me.Rad_Kouki.AutoSize = True
        Me.Rad_Kouki.Location = New System.Drawing.Point(65, 16)
        Me.Rad_Kouki.Name = "Rad_Kouki"
        Me.Rad_Kouki.Size = New System.Drawing.Size(55, 19)
        Me.Rad_Kouki.TabIndex = 1
        Me.Rad_Kouki.Text = "後期"
        Me.Rad_Kouki.UseVisualStyleBackColor = True
        '
        'Rad_Zenki
        '
        Me.Rad_Zenki.AutoSize = True
        Me.Rad_Zenki.Checked = True
        Me.Rad_Zenki.Location = New System.Drawing.Point(4, 16)
        Me.Rad_Zenki.Name = "Rad_Zenki"
        Me.Rad_Zenki.Size = New System.Drawing.Size(55, 19)
        Me.Rad_Zenki.TabIndex = 0
        Me.Rad_Zenki.TabStop = True
        Me.Rad_Zenki.Text = "前期"
        Me.Rad_Zenki.UseVisualStyleBackColor = True
        '
        'GrRad_Gaknen
        '
        Me.GrRad_Gaknen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_6NEN)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_5NEN)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_4NEN)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_3NEN)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_2NEN)
        Me.GrRad_Gaknen.Controls.Add(Me.Rad_1NEN)
        Me.GrRad_Gaknen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrRad_Gaknen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GrRad_Gaknen.Location = New System.Drawing.Point(651, 48)
        Me.GrRad_Gaknen.Name = "GrRad_Gaknen"
        Me.GrRad_Gaknen.Size = New System.Drawing.Size(298, 41)
        Me.GrRad_Gaknen.TabIndex = 8
        Me.GrRad_Gaknen.TabStop = False
        Me.GrRad_Gaknen.Tag = "1"
        Me.GrRad_Gaknen.Text = "学年"
        Me.ToolTip_Shimei.SetToolTip(Me.GrRad_Gaknen, "学年を選んでください。")
        '
        'Rad_6NEN
        '
        Me.Rad_6NEN.AutoSize = True
        Me.Rad_6NEN.Location = New System.Drawing.Point(243, 16)
        Me.Rad_6NEN.Name = "Rad_6NEN"
        Me.Rad_6NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_6NEN.TabIndex = 5
        Me.Rad_6NEN.TabStop = True
        Me.Rad_6NEN.Text = "6年"
        Me.Rad_6NEN.UseVisualStyleBackColor = True
        '
        'Rad_5NEN
        '
        Me.Rad_5NEN.AutoSize = True
        Me.Rad_5NEN.Location = New System.Drawing.Point(196, 16)
        Me.Rad_5NEN.Name = "Rad_5NEN"
        Me.Rad_5NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_5NEN.TabIndex = 4
        Me.Rad_5NEN.TabStop = True
        Me.Rad_5NEN.Text = "5年"
        Me.Rad_5NEN.UseVisualStyleBackColor = True
        '
        'Rad_4NEN
        '
        Me.Rad_4NEN.AutoSize = True
        Me.Rad_4NEN.Location = New System.Drawing.Point(149, 16)
        Me.Rad_4NEN.Name = "Rad_4NEN"
        Me.Rad_4NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_4NEN.TabIndex = 3
        Me.Rad_4NEN.TabStop = True
        Me.Rad_4NEN.Text = "4年"
        Me.Rad_4NEN.UseVisualStyleBackColor = True
        '
        'Rad_3NEN
        '
        Me.Rad_3NEN.AutoSize = True
        Me.Rad_3NEN.Location = New System.Drawing.Point(102, 16)
        Me.Rad_3NEN.Name = "Rad_3NEN"
        Me.Rad_3NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_3NEN.TabIndex = 2
        Me.Rad_3NEN.TabStop = True
        Me.Rad_3NEN.Text = "3年"
        Me.Rad_3NEN.UseVisualStyleBackColor = True
        '
        'Rad_2NEN
        '
        Me.Rad_2NEN.AutoSize = True
        Me.Rad_2NEN.Location = New System.Drawing.Point(55, 16)
        Me.Rad_2NEN.Name = "Rad_2NEN"
        Me.Rad_2NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_2NEN.TabIndex = 1
        Me.Rad_2NEN.TabStop = True
        Me.Rad_2NEN.Text = "2年"
        Me.Rad_2NEN.UseVisualStyleBackColor = True
        '
        'Rad_1NEN
        '
        Me.Rad_1NEN.AutoSize = True
        Me.Rad_1NEN.Location = New System.Drawing.Point(8, 16)
        Me.Rad_1NEN.Name = "Rad_1NEN"
        Me.Rad_1NEN.Size = New System.Drawing.Size(48, 19)
        Me.Rad_1NEN.TabIndex = 0
        Me.Rad_1NEN.TabStop = True
        Me.Rad_1NEN.Text = "1年"
        Me.Rad_1NEN.UseVisualStyleBackColor = True
        '
        'LB_S40
        '
        Me.LB_S40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S40.AutoSize = True
        Me.LB_S40.Location = New System.Drawing.Point(824, 473)
        Me.LB_S40.Name = "LB_S40"
        Me.LB_S40.Size = New System.Drawing.Size(17, 12)
        Me.LB_S40.TabIndex = 87
        Me.LB_S40.Text = "40"
        '
        'LB_S39
        '
        Me.LB_S39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S39.AutoSize = True
        Me.LB_S39.Location = New System.Drawing.Point(824, 445)
        Me.LB_S39.Name = "LB_S39"
        Me.LB_S39.Size = New System.Drawing.Size(17, 12)
        Me.LB_S39.TabIndex = 85
        Me.LB_S39.Text = "39"
        '
        'Txt_Name40
        '
        Me.Txt_Name40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name40.Location = New System.Drawing.Point(847, 470)
        Me.Txt_Name40.MaxLength = 50
        Me.Txt_Name40.Name = "Txt_Name40"
        Me.Txt_Name40.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name40.TabIndex = 88
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name40, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name39
        '
        Me.Txt_Name39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name39.Location = New System.Drawing.Point(847, 442)
        Me.Txt_Name39.MaxLength = 50
        Me.Txt_Name39.Name = "Txt_Name39"
        Me.Txt_Name39.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name39.TabIndex = 86
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name39, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S38
        '
        Me.LB_S38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S38.AutoSize = True
        Me.LB_S38.Location = New System.Drawing.Point(824, 417)
        Me.LB_S38.Name = "LB_S38"
        Me.LB_S38.Size = New System.Drawing.Size(17, 12)
        Me.LB_S38.TabIndex = 83
        Me.LB_S38.Text = "38"
        '
        'GrNum_Kumi
        '
        Me.GrNum_Kumi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrNum_Kumi.Controls.Add(Me.LbKumi)
        Me.GrNum_Kumi.Controls.Add(Me.Num_Kumi)
        Me.GrNum_Kumi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrNum_Kumi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GrNum_Kumi.Location = New System.Drawing.Point(966, 48)
        Me.GrNum_Kumi.Name = "GrNum_Kumi"
        Me.GrNum_Kumi.Size = New System.Drawing.Size(79, 41)
        Me.GrNum_Kumi.TabIndex = 9
        Me.GrNum_Kumi.TabStop = False
        Me.GrNum_Kumi.Text = "組"
        Me.ToolTip_Shimei.SetToolTip(Me.GrNum_Kumi, "組を選んでください。")
        '
        'LbKumi
        '
        Me.LbKumi.AutoSize = True
        Me.LbKumi.Location = New System.Drawing.Point(50, 19)
        Me.LbKumi.Name = "LbKumi"
        Me.LbKumi.Size = New System.Drawing.Size(22, 15)
        Me.LbKumi.TabIndex = 1
        Me.LbKumi.Text = "組"
        '
        'Num_Kumi
        '
        Me.Num_Kumi.Location = New System.Drawing.Point(7, 15)
        Me.Num_Kumi.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Num_Kumi.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Num_Kumi.Name = "Num_Kumi"
        Me.Num_Kumi.Size = New System.Drawing.Size(38, 22)
        Me.Num_Kumi.TabIndex = 0
        Me.Num_Kumi.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LB_S37
        '
        Me.LB_S37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S37.AutoSize = True
        Me.LB_S37.Location = New System.Drawing.Point(824, 389)
        Me.LB_S37.Name = "LB_S37"
        Me.LB_S37.Size = New System.Drawing.Size(17, 12)
        Me.LB_S37.TabIndex = 81
        Me.LB_S37.Text = "37"
        '
        'LB_S36
        '
        Me.LB_S36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S36.AutoSize = True
        Me.LB_S36.Location = New System.Drawing.Point(824, 361)
        Me.LB_S36.Name = "LB_S36"
        Me.LB_S36.Size = New System.Drawing.Size(17, 12)
        Me.LB_S36.TabIndex = 79
        Me.LB_S36.Text = "36"
        '
        'LB_S35
        '
        Me.LB_S35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S35.AutoSize = True
        Me.LB_S35.Location = New System.Drawing.Point(824, 301)
        Me.LB_S35.Name = "LB_S35"
        Me.LB_S35.Size = New System.Drawing.Size(17, 12)
        Me.LB_S35.TabIndex = 77
        Me.LB_S35.Text = "35"
        '
        'Txt_Name38
        '
        Me.Txt_Name38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name38.Location = New System.Drawing.Point(847, 414)
        Me.Txt_Name38.MaxLength = 50
        Me.Txt_Name38.Name = "Txt_Name38"
        Me.Txt_Name38.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name38.TabIndex = 84
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name38, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name37
        '
        Me.Txt_Name37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name37.Location = New System.Drawing.Point(847, 386)
        Me.Txt_Name37.MaxLength = 50
        Me.Txt_Name37.Name = "Txt_Name37"
        Me.Txt_Name37.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name37.TabIndex = 82
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name37, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name36
        '
        Me.Txt_Name36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name36.Location = New System.Drawing.Point(847, 358)
        Me.Txt_Name36.MaxLength = 50
        Me.Txt_Name36.Name = "Txt_Name36"
        Me.Txt_Name36.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name36.TabIndex = 80
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name36, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name35
        '
        Me.Txt_Name35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name35.Location = New System.Drawing.Point(847, 298)
        Me.Txt_Name35.MaxLength = 50
        Me.Txt_Name35.Name = "Txt_Name35"
        Me.Txt_Name35.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name35.TabIndex = 78
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name35, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S34
        '
        Me.LB_S34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S34.AutoSize = True
        Me.LB_S34.Location = New System.Drawing.Point(824, 273)
        Me.LB_S34.Name = "LB_S34"
        Me.LB_S34.Size = New System.Drawing.Size(17, 12)
        Me.LB_S34.TabIndex = 75
        Me.LB_S34.Text = "34"
        '
        'LB_S33
        '
        Me.LB_S33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S33.AutoSize = True
        Me.LB_S33.Location = New System.Drawing.Point(824, 245)
        Me.LB_S33.Name = "LB_S33"
        Me.LB_S33.Size = New System.Drawing.Size(17, 12)
        Me.LB_S33.TabIndex = 73
        Me.LB_S33.Text = "33"
        '
        'LB_S32
        '
        Me.LB_S32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S32.AutoSize = True
        Me.LB_S32.Location = New System.Drawing.Point(824, 217)
        Me.LB_S32.Name = "LB_S32"
        Me.LB_S32.Size = New System.Drawing.Size(17, 12)
        Me.LB_S32.TabIndex = 71
        Me.LB_S32.Text = "32"
        '
        'LB_S31
        '
        Me.LB_S31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S31.AutoSize = True
        Me.LB_S31.Location = New System.Drawing.Point(824, 189)
        Me.LB_S31.Name = "LB_S31"
        Me.LB_S31.Size = New System.Drawing.Size(17, 12)
        Me.LB_S31.TabIndex = 69
        Me.LB_S31.Text = "31"
        '
        'LB_S30
        '
        Me.LB_S30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S30.AutoSize = True
        Me.LB_S30.Location = New System.Drawing.Point(581, 473)
        Me.LB_S30.Name = "LB_S30"
        Me.LB_S30.Size = New System.Drawing.Size(17, 12)
        Me.LB_S30.TabIndex = 67
        Me.LB_S30.Text = "30"
        '
        'LB_S29
        '
        Me.LB_S29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S29.AutoSize = True
        Me.LB_S29.Location = New System.Drawing.Point(581, 445)
        Me.LB_S29.Name = "LB_S29"
        Me.LB_S29.Size = New System.Drawing.Size(17, 12)
        Me.LB_S29.TabIndex = 65
        Me.LB_S29.Text = "29"
        '
        'LB_S28
        '
        Me.LB_S28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S28.AutoSize = True
        Me.LB_S28.Location = New System.Drawing.Point(581, 417)
        Me.LB_S28.Name = "LB_S28"
        Me.LB_S28.Size = New System.Drawing.Size(17, 12)
        Me.LB_S28.TabIndex = 63
        Me.LB_S28.Text = "28"
        '
        'LB_S27
        '
        Me.LB_S27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S27.AutoSize = True
        Me.LB_S27.Location = New System.Drawing.Point(581, 389)
        Me.LB_S27.Name = "LB_S27"
        Me.LB_S27.Size = New System.Drawing.Size(17, 12)
        Me.LB_S27.TabIndex = 61
        Me.LB_S27.Text = "27"
        '
        'LB_S26
        '
        Me.LB_S26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S26.AutoSize = True
        Me.LB_S26.Location = New System.Drawing.Point(581, 361)
        Me.LB_S26.Name = "LB_S26"
        Me.LB_S26.Size = New System.Drawing.Size(17, 12)
        Me.LB_S26.TabIndex = 59
        Me.LB_S26.Text = "26"
        '
        'LB_S25
        '
        Me.LB_S25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S25.AutoSize = True
        Me.LB_S25.Location = New System.Drawing.Point(581, 301)
        Me.LB_S25.Name = "LB_S25"
        Me.LB_S25.Size = New System.Drawing.Size(17, 12)
        Me.LB_S25.TabIndex = 57
        Me.LB_S25.Text = "25"
        '
        'LB_S24
        '
        Me.LB_S24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S24.AutoSize = True
        Me.LB_S24.Location = New System.Drawing.Point(581, 273)
        Me.LB_S24.Name = "LB_S24"
        Me.LB_S24.Size = New System.Drawing.Size(17, 12)
        Me.LB_S24.TabIndex = 55
        Me.LB_S24.Text = "24"
        '
        'LB_S23
        '
        Me.LB_S23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S23.AutoSize = True
        Me.LB_S23.Location = New System.Drawing.Point(581, 245)
        Me.LB_S23.Name = "LB_S23"
        Me.LB_S23.Size = New System.Drawing.Size(17, 12)
        Me.LB_S23.TabIndex = 53
        Me.LB_S23.Text = "23"
        '
        'LB_S22
        '
        Me.LB_S22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S22.AutoSize = True
        Me.LB_S22.Location = New System.Drawing.Point(581, 217)
        Me.LB_S22.Name = "LB_S22"
        Me.LB_S22.Size = New System.Drawing.Size(17, 12)
        Me.LB_S22.TabIndex = 51
        Me.LB_S22.Text = "22"
        '
        'Txt_Name34
        '
        Me.Txt_Name34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name34.Location = New System.Drawing.Point(847, 270)
        Me.Txt_Name34.MaxLength = 50
        Me.Txt_Name34.Name = "Txt_Name34"
        Me.Txt_Name34.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name34.TabIndex = 76
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name34, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name33
        '
        Me.Txt_Name33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name33.Location = New System.Drawing.Point(847, 242)
        Me.Txt_Name33.MaxLength = 50
        Me.Txt_Name33.Name = "Txt_Name33"
        Me.Txt_Name33.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name33.TabIndex = 74
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name33, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name32
        '
        Me.Txt_Name32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name32.Location = New System.Drawing.Point(847, 214)
        Me.Txt_Name32.MaxLength = 50
        Me.Txt_Name32.Name = "Txt_Name32"
        Me.Txt_Name32.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name32.TabIndex = 72
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name32, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name31
        '
        Me.Txt_Name31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name31.Location = New System.Drawing.Point(847, 186)
        Me.Txt_Name31.MaxLength = 50
        Me.Txt_Name31.Name = "Txt_Name31"
        Me.Txt_Name31.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name31.TabIndex = 70
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name31, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name30
        '
        Me.Txt_Name30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name30.Location = New System.Drawing.Point(604, 470)
        Me.Txt_Name30.MaxLength = 50
        Me.Txt_Name30.Name = "Txt_Name30"
        Me.Txt_Name30.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name30.TabIndex = 68
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name30, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name28
        '
        Me.Txt_Name28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name28.Location = New System.Drawing.Point(604, 414)
        Me.Txt_Name28.MaxLength = 50
        Me.Txt_Name28.Name = "Txt_Name28"
        Me.Txt_Name28.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name28.TabIndex = 64
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name28, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name29
        '
        Me.Txt_Name29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name29.Location = New System.Drawing.Point(604, 442)
        Me.Txt_Name29.MaxLength = 50
        Me.Txt_Name29.Name = "Txt_Name29"
        Me.Txt_Name29.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name29.TabIndex = 66
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name29, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name27
        '
        Me.Txt_Name27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name27.Location = New System.Drawing.Point(604, 386)
        Me.Txt_Name27.MaxLength = 50
        Me.Txt_Name27.Name = "Txt_Name27"
        Me.Txt_Name27.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name27.TabIndex = 62
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name27, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name26
        '
        Me.Txt_Name26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name26.Location = New System.Drawing.Point(604, 358)
        Me.Txt_Name26.MaxLength = 50
        Me.Txt_Name26.Name = "Txt_Name26"
        Me.Txt_Name26.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name26.TabIndex = 60
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name26, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name25
        '
        Me.Txt_Name25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name25.Location = New System.Drawing.Point(604, 298)
        Me.Txt_Name25.MaxLength = 50
        Me.Txt_Name25.Name = "Txt_Name25"
        Me.Txt_Name25.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name25.TabIndex = 58
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name25, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name24
        '
        Me.Txt_Name24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name24.Location = New System.Drawing.Point(604, 270)
        Me.Txt_Name24.MaxLength = 50
        Me.Txt_Name24.Name = "Txt_Name24"
        Me.Txt_Name24.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name24.TabIndex = 56
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name24, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name23
        '
        Me.Txt_Name23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name23.Location = New System.Drawing.Point(604, 242)
        Me.Txt_Name23.MaxLength = 50
        Me.Txt_Name23.Name = "Txt_Name23"
        Me.Txt_Name23.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name23.TabIndex = 54
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name23, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S21
        '
        Me.LB_S21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_S21.AutoSize = True
        Me.LB_S21.Location = New System.Drawing.Point(581, 189)
        Me.LB_S21.Name = "LB_S21"
        Me.LB_S21.Size = New System.Drawing.Size(17, 12)
        Me.LB_S21.TabIndex = 49
        Me.LB_S21.Text = "21"
        '
        'Txt_Name22
        '
        Me.Txt_Name22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name22.Location = New System.Drawing.Point(604, 214)
        Me.Txt_Name22.MaxLength = 50
        Me.Txt_Name22.Name = "Txt_Name22"
        Me.Txt_Name22.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name22.TabIndex = 52
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name22, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name21
        '
        Me.Txt_Name21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name21.Location = New System.Drawing.Point(604, 186)
        Me.Txt_Name21.MaxLength = 50
        Me.Txt_Name21.Name = "Txt_Name21"
        Me.Txt_Name21.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name21.TabIndex = 50
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name21, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S20
        '
        Me.LB_S20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S20.AutoSize = True
        Me.LB_S20.Location = New System.Drawing.Point(320, 473)
        Me.LB_S20.Name = "LB_S20"
        Me.LB_S20.Size = New System.Drawing.Size(17, 12)
        Me.LB_S20.TabIndex = 47
        Me.LB_S20.Text = "20"
        '
        'LB_S19
        '
        Me.LB_S19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S19.AutoSize = True
        Me.LB_S19.Location = New System.Drawing.Point(320, 445)
        Me.LB_S19.Name = "LB_S19"
        Me.LB_S19.Size = New System.Drawing.Size(17, 12)
        Me.LB_S19.TabIndex = 45
        Me.LB_S19.Text = "19"
        '
        'Txt_Name20
        '
        Me.Txt_Name20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name20.Location = New System.Drawing.Point(343, 470)
        Me.Txt_Name20.MaxLength = 50
        Me.Txt_Name20.Name = "Txt_Name20"
        Me.Txt_Name20.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name20.TabIndex = 48
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name20, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name19
        '
        Me.Txt_Name19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name19.Location = New System.Drawing.Point(343, 442)
        Me.Txt_Name19.MaxLength = 50
        Me.Txt_Name19.Name = "Txt_Name19"
        Me.Txt_Name19.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name19.TabIndex = 46
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name19, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S18
        '
        Me.LB_S18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S18.AutoSize = True
        Me.LB_S18.Location = New System.Drawing.Point(320, 417)
        Me.LB_S18.Name = "LB_S18"
        Me.LB_S18.Size = New System.Drawing.Size(17, 12)
        Me.LB_S18.TabIndex = 43
        Me.LB_S18.Text = "18"
        '
        'LB_S17
        '
        Me.LB_S17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S17.AutoSize = True
        Me.LB_S17.Location = New System.Drawing.Point(320, 389)
        Me.LB_S17.Name = "LB_S17"
        Me.LB_S17.Size = New System.Drawing.Size(17, 12)
        Me.LB_S17.TabIndex = 41
        Me.LB_S17.Text = "17"
        '
        'LB_S16
        '
        Me.LB_S16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S16.AutoSize = True
        Me.LB_S16.Location = New System.Drawing.Point(320, 361)
        Me.LB_S16.Name = "LB_S16"
        Me.LB_S16.Size = New System.Drawing.Size(17, 12)
        Me.LB_S16.TabIndex = 39
        Me.LB_S16.Text = "16"
        '
        'LB_S15
        '
        Me.LB_S15.AutoSize = True
        Me.LB_S15.Location = New System.Drawing.Point(320, 301)
        Me.LB_S15.Name = "LB_S15"
        Me.LB_S15.Size = New System.Drawing.Size(17, 12)
        Me.LB_S15.TabIndex = 37
        Me.LB_S15.Text = "15"
        '
        'Txt_Name18
        '
        Me.Txt_Name18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name18.Location = New System.Drawing.Point(343, 414)
        Me.Txt_Name18.MaxLength = 50
        Me.Txt_Name18.Name = "Txt_Name18"
        Me.Txt_Name18.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name18.TabIndex = 44
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name18, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name17
        '
        Me.Txt_Name17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name17.Location = New System.Drawing.Point(343, 386)
        Me.Txt_Name17.MaxLength = 50
        Me.Txt_Name17.Name = "Txt_Name17"
        Me.Txt_Name17.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name17.TabIndex = 42
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name17, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name16
        '
        Me.Txt_Name16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name16.Location = New System.Drawing.Point(343, 358)
        Me.Txt_Name16.MaxLength = 50
        Me.Txt_Name16.Name = "Txt_Name16"
        Me.Txt_Name16.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name16.TabIndex = 40
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name16, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name15
        '
        Me.Txt_Name15.Location = New System.Drawing.Point(343, 298)
        Me.Txt_Name15.MaxLength = 50
        Me.Txt_Name15.Name = "Txt_Name15"
        Me.Txt_Name15.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name15.TabIndex = 38
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name15, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S14
        '
        Me.LB_S14.AutoSize = True
        Me.LB_S14.Location = New System.Drawing.Point(320, 273)
        Me.LB_S14.Name = "LB_S14"
        Me.LB_S14.Size = New System.Drawing.Size(17, 12)
        Me.LB_S14.TabIndex = 35
        Me.LB_S14.Text = "14"
        '
        'LB_S13
        '
        Me.LB_S13.AutoSize = True
        Me.LB_S13.Location = New System.Drawing.Point(320, 245)
        Me.LB_S13.Name = "LB_S13"
        Me.LB_S13.Size = New System.Drawing.Size(17, 12)
        Me.LB_S13.TabIndex = 33
        Me.LB_S13.Text = "13"
        '
        'LB_S12
        '
        Me.LB_S12.AutoSize = True
        Me.LB_S12.Location = New System.Drawing.Point(320, 217)
        Me.LB_S12.Name = "LB_S12"
        Me.LB_S12.Size = New System.Drawing.Size(17, 12)
        Me.LB_S12.TabIndex = 31
        Me.LB_S12.Text = "12"
        '
        'LB_S11
        '
        Me.LB_S11.AutoSize = True
        Me.LB_S11.Location = New System.Drawing.Point(320, 189)
        Me.LB_S11.Name = "LB_S11"
        Me.LB_S11.Size = New System.Drawing.Size(17, 12)
        Me.LB_S11.TabIndex = 29
        Me.LB_S11.Text = "11"
        '
        'LB_S10
        '
        Me.LB_S10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S10.AutoSize = True
        Me.LB_S10.Location = New System.Drawing.Point(87, 473)
        Me.LB_S10.Name = "LB_S10"
        Me.LB_S10.Size = New System.Drawing.Size(17, 12)
        Me.LB_S10.TabIndex = 27
        Me.LB_S10.Text = "10"
        '
        'LB_S9
        '
        Me.LB_S9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S9.AutoSize = True
        Me.LB_S9.Location = New System.Drawing.Point(93, 445)
        Me.LB_S9.Name = "LB_S9"
        Me.LB_S9.Size = New System.Drawing.Size(11, 12)
        Me.LB_S9.TabIndex = 25
        Me.LB_S9.Text = "9"
        '
        'LB_S8
        '
        Me.LB_S8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S8.AutoSize = True
        Me.LB_S8.Location = New System.Drawing.Point(93, 417)
        Me.LB_S8.Name = "LB_S8"
        Me.LB_S8.Size = New System.Drawing.Size(11, 12)
        Me.LB_S8.TabIndex = 23
        Me.LB_S8.Text = "8"
        '
        'LB_S7
        '
        Me.LB_S7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S7.AutoSize = True
        Me.LB_S7.Location = New System.Drawing.Point(93, 389)
        Me.LB_S7.Name = "LB_S7"
        Me.LB_S7.Size = New System.Drawing.Size(11, 12)
        Me.LB_S7.TabIndex = 21
        Me.LB_S7.Text = "7"
        '
        'LB_S6
        '
        Me.LB_S6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LB_S6.AutoSize = True
        Me.LB_S6.Location = New System.Drawing.Point(93, 361)
        Me.LB_S6.Name = "LB_S6"
        Me.LB_S6.Size = New System.Drawing.Size(11, 12)
        Me.LB_S6.TabIndex = 19
        Me.LB_S6.Text = "6"
        '
        'LB_S5
        '
        Me.LB_S5.AutoSize = True
        Me.LB_S5.Location = New System.Drawing.Point(93, 301)
        Me.LB_S5.Name = "LB_S5"
        Me.LB_S5.Size = New System.Drawing.Size(11, 12)
        Me.LB_S5.TabIndex = 17
        Me.LB_S5.Text = "5"
        '
        'LB_S4
        '
        Me.LB_S4.AutoSize = True
        Me.LB_S4.Location = New System.Drawing.Point(93, 273)
        Me.LB_S4.Name = "LB_S4"
        Me.LB_S4.Size = New System.Drawing.Size(11, 12)
        Me.LB_S4.TabIndex = 15
        Me.LB_S4.Text = "4"
        '
        'LB_S3
        '
        Me.LB_S3.AutoSize = True
        Me.LB_S3.Location = New System.Drawing.Point(93, 245)
        Me.LB_S3.Name = "LB_S3"
        Me.LB_S3.Size = New System.Drawing.Size(11, 12)
        Me.LB_S3.TabIndex = 13
        Me.LB_S3.Text = "3"
        '
        'LB_S2
        '
        Me.LB_S2.AutoSize = True
        Me.LB_S2.Location = New System.Drawing.Point(93, 217)
        Me.LB_S2.Name = "LB_S2"
        Me.LB_S2.Size = New System.Drawing.Size(11, 12)
        Me.LB_S2.TabIndex = 11
        Me.LB_S2.Text = "2"
        '
        'LbSeitoshimei
        '
        Me.LbSeitoshimei.AutoSize = True
        Me.LbSeitoshimei.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbSeitoshimei.Location = New System.Drawing.Point(18, 150)
        Me.LbSeitoshimei.Name = "LbSeitoshimei"
        Me.LbSeitoshimei.Size = New System.Drawing.Size(98, 21)
        Me.LbSeitoshimei.TabIndex = 8
        Me.LbSeitoshimei.Text = "生徒氏名"
        '
        'Txt_Name14
        '
        Me.Txt_Name14.Location = New System.Drawing.Point(343, 270)
        Me.Txt_Name14.MaxLength = 50
        Me.Txt_Name14.Name = "Txt_Name14"
        Me.Txt_Name14.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name14.TabIndex = 36
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name14, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name13
        '
        Me.Txt_Name13.Location = New System.Drawing.Point(343, 242)
        Me.Txt_Name13.MaxLength = 50
        Me.Txt_Name13.Name = "Txt_Name13"
        Me.Txt_Name13.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name13.TabIndex = 34
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name13, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name12
        '
        Me.Txt_Name12.Location = New System.Drawing.Point(343, 214)
        Me.Txt_Name12.MaxLength = 50
        Me.Txt_Name12.Name = "Txt_Name12"
        Me.Txt_Name12.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name12.TabIndex = 32
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name12, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name11
        '
        Me.Txt_Name11.Location = New System.Drawing.Point(343, 186)
        Me.Txt_Name11.MaxLength = 50
        Me.Txt_Name11.Name = "Txt_Name11"
        Me.Txt_Name11.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name11.TabIndex = 30
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name11, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name10
        '
        Me.Txt_Name10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name10.Location = New System.Drawing.Point(110, 470)
        Me.Txt_Name10.MaxLength = 50
        Me.Txt_Name10.Name = "Txt_Name10"
        Me.Txt_Name10.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name10.TabIndex = 28
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name10, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name8
        '
        Me.Txt_Name8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name8.Location = New System.Drawing.Point(110, 414)
        Me.Txt_Name8.MaxLength = 50
        Me.Txt_Name8.Name = "Txt_Name8"
        Me.Txt_Name8.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name8.TabIndex = 24
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name8, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name9
        '
        Me.Txt_Name9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name9.Location = New System.Drawing.Point(110, 442)
        Me.Txt_Name9.MaxLength = 50
        Me.Txt_Name9.Name = "Txt_Name9"
        Me.Txt_Name9.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name9.TabIndex = 26
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name9, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name7
        '
        Me.Txt_Name7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name7.Location = New System.Drawing.Point(110, 386)
        Me.Txt_Name7.MaxLength = 50
        Me.Txt_Name7.Name = "Txt_Name7"
        Me.Txt_Name7.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name7.TabIndex = 22
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name7, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name6
        '
        Me.Txt_Name6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Txt_Name6.Location = New System.Drawing.Point(110, 358)
        Me.Txt_Name6.MaxLength = 50
        Me.Txt_Name6.Name = "Txt_Name6"
        Me.Txt_Name6.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name6.TabIndex = 20
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name6, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name5
        '
        Me.Txt_Name5.Location = New System.Drawing.Point(110, 298)
        Me.Txt_Name5.MaxLength = 50
        Me.Txt_Name5.Name = "Txt_Name5"
        Me.Txt_Name5.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name5.TabIndex = 18
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name5, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name4
        '
        Me.Txt_Name4.Location = New System.Drawing.Point(110, 270)
        Me.Txt_Name4.MaxLength = 50
        Me.Txt_Name4.Name = "Txt_Name4"
        Me.Txt_Name4.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name4.TabIndex = 16
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name4, "Enterボタンでフォーカスが次に移ります。")
        '
        'Txt_Name3
        '
        Me.Txt_Name3.Location = New System.Drawing.Point(110, 242)
        Me.Txt_Name3.MaxLength = 50
        Me.Txt_Name3.Name = "Txt_Name3"
        Me.Txt_Name3.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name3.TabIndex = 14
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name3, "Enterボタンでフォーカスが次に移ります。")
        '
        'LB_S1
        '
        Me.LB_S1.AutoSize = True
        Me.LB_S1.Location = New System.Drawing.Point(93, 189)
        Me.LB_S1.Name = "LB_S1"
        Me.LB_S1.Size = New System.Drawing.Size(11, 12)
        Me.LB_S1.TabIndex = 9
        Me.LB_S1.Text = "1"
        '
        'Txt_Name2
        '
        Me.Txt_Name2.Location = New System.Drawing.Point(110, 214)
        Me.Txt_Name2.MaxLength = 50
        Me.Txt_Name2.Name = "Txt_Name2"
        Me.Txt_Name2.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name2.TabIndex = 12
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name2, "Enterボタンでフォーカスが次に移ります。")
        '
        'Btn_SetCSVLoad
        '
        Me.Btn_SetCSVLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_SetCSVLoad.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SetCSVLoad.Enabled = False
        Me.Btn_SetCSVLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_SetCSVLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_SetCSVLoad.Location = New System.Drawing.Point(89, 512)
        Me.Btn_SetCSVLoad.Name = "Btn_SetCSVLoad"
        Me.Btn_SetCSVLoad.Size = New System.Drawing.Size(131, 21)
        Me.Btn_SetCSVLoad.TabIndex = 89
        Me.Btn_SetCSVLoad.Text = "生徒氏名読込"
        Me.Btn_SetCSVLoad.UseVisualStyleBackColor = False
        Me.Btn_SetCSVLoad.Visible = False
        '
        'Txt_Name1
        '
        Me.Txt_Name1.Location = New System.Drawing.Point(110, 186)
        Me.Txt_Name1.MaxLength = 50
        Me.Txt_Name1.Name = "Txt_Name1"
        Me.Txt_Name1.Size = New System.Drawing.Size(150, 19)
        Me.Txt_Name1.TabIndex = 10
        Me.ToolTip_Shimei.SetToolTip(Me.Txt_Name1, "Enterボタンでフォーカスが次に移ります。")
        '
        'Btn_SetBackLoad
        '
        Me.Btn_SetBackLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Btn_SetBackLoad.BackColor = System.Drawing.Color.Transparent
        Me.Btn_SetBackLoad.Enabled = False
        Me.Btn_SetBackLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_SetBackLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_SetBackLoad.Location = New System.Drawing.Point(89, 534)
        Me.Btn_SetBackLoad.Name = "Btn_SetBackLoad"
        Me.Btn_SetBackLoad.Size = New System.Drawing.Size(131, 21)
        Me.Btn_SetBackLoad.TabIndex = 90
        Me.Btn_SetBackLoad.Text = "バックアップデータ読込"
        Me.Btn_SetBackLoad.UseVisualStyleBackColor = False
        Me.Btn_SetBackLoad.Visible = False
        '
        'LbTannin
        '
        Me.LbTannin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LbTannin.AutoSize = True
        Me.LbTannin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbTannin.Location = New System.Drawing.Point(802, 108)
        Me.LbTannin.Name = "LbTannin"
        Me.LbTannin.Size = New System.Drawing.Size(72, 16)
        Me.LbTannin.TabIndex = 6
        Me.LbTannin.Text = "担任氏名"
        '
        'LbNendo
        '
        Me.LbNendo.AutoSize = True
        Me.LbNendo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbNendo.Location = New System.Drawing.Point(214, 65)
        Me.LbNendo.Name = "LbNendo"
        Me.LbNendo.Size = New System.Drawing.Size(40, 16)
        Me.LbNendo.TabIndex = 5
        Me.LbNendo.Text = "年度"
        '
        'LbHeisei
        '
        Me.LbHeisei.AutoSize = True
        Me.LbHeisei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LbHeisei.Location = New System.Drawing.Point(123, 65)
        Me.LbHeisei.Name = "LbHeisei"
        Me.LbHeisei.Size = New System.Drawing.Size(40, 16)
        Me.LbHeisei.TabIndex = 3
        Me.LbHeisei.Text = "平成"
        '
        'TxtTannin
        '
        Me.TxtTannin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtTannin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtTannin.Location = New System.Drawing.Point(883, 105)
        Me.TxtTannin.Name = "TxtTannin"
        Me.TxtTannin.Size = New System.Drawing.Size(145, 23)
        Me.TxtTannin.TabIndex = 7
        '
        'Txt_Heisei
        '
        Me.Txt_Heisei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Txt_Heisei.Location = New System.Drawing.Point(164, 62)
        Me.Txt_Heisei.Name = "Txt_Heisei"
        Me.Txt_Heisei.Size = New System.Drawing.Size(46, 23)
        Me.Txt_Heisei.TabIndex = 4
        '
        'Btn_Setting
        '
        Me.Btn_Setting.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Setting.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
