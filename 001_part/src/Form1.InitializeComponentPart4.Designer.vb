Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'ExcelVisibleToolStripMenuItem
        '
        Me.ExcelVisibleToolStripMenuItem.CheckOnClick = True
        Me.ExcelVisibleToolStripMenuItem.Name = "ExcelVisibleToolStripMenuItem"
        Me.ExcelVisibleToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExcelVisibleToolStripMenuItem.Text = "Excel Visible"
        '
        'ツールToolStripMenuItem
        '
        Me.ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.認証ToolStripMenuItem, Me.ToolStripSeparator3, Me.書出セル番号変更ToolStripMenuItem})
        Me.ツールToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ツールToolStripMenuItem.Name = "ツールToolStripMenuItem"
        Me.ツールToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ツールToolStripMenuItem.Text = "ツール"
        '
        '認証ToolStripMenuItem
        '
        Me.認証ToolStripMenuItem.Name = "認証ToolStripMenuItem"
        Me.認証ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.認証ToolStripMenuItem.Text = "認証"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(169, 6)
        '
        '書出セル番号変更ToolStripMenuItem
        '
        Me.書出セル番号変更ToolStripMenuItem.Enabled = False
        Me.書出セル番号変更ToolStripMenuItem.Name = "書出セル番号変更ToolStripMenuItem"
        Me.書出セル番号変更ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.書出セル番号変更ToolStripMenuItem.Text = "書出セル番号変更"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem1, Me.ToolStripSeparator1, Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'ヘルプToolStripMenuItem1
        '
        Me.ヘルプToolStripMenuItem1.Enabled = False
        Me.ヘルプToolStripMenuItem1.Name = "ヘルプToolStripMenuItem1"
        Me.ヘルプToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ヘルプToolStripMenuItem1.Text = "ヘルプ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = ""
        Me.TabControl1.Controls.Add(Me.TAB1_SET)
        Me.TabControl1.Controls.Add(Me.TAB2_SEI)
        Me.TabControl1.Controls.Add(Me.TAB3_SEI2)
        Me.TabControl1.Controls.Add(Me.Tab4_INFO)
        Me.TabControl1.Controls.Add(Me.Tab5_HP)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1094, 589)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        '
        'TAB1_SET
        '
        Me.TAB1_SET.AutoScroll = True
        Me.TAB1_SET.BackColor = System.Drawing.Color.Transparent
        Me.TAB1_SET.BackgroundImage = My.Resources.Resources.ピンクグラ3
        Me.TAB1_SET.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N36)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N26)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N16)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N6)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N38)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N28)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N18)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N8)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N33)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N23)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N13)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N3)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N40)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N30)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N20)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N10)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N35)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N25)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N15)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N5)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N37)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N27)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N17)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N7)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N39)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N29)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N19)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N9)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N32)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N22)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N12)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N2)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N34)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N24)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N14)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N4)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N31)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N21)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N11)
        Me.TAB1_SET.Controls.Add(Me.Com_DanJyo_N1)
        Me.TAB1_SET.Controls.Add(Me.CheckBox1)
        Me.TAB1_SET.Controls.Add(Me.SettingClear)
        Me.TAB1_SET.Controls.Add(Me.GroupBox1)
        Me.TAB1_SET.Controls.Add(Me.GrRad_Gaknen)
        Me.TAB1_SET.Controls.Add(Me.LB_S40)
        Me.TAB1_SET.Controls.Add(Me.LB_S39)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name40)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name39)
        Me.TAB1_SET.Controls.Add(Me.LB_S38)
        Me.TAB1_SET.Controls.Add(Me.GrNum_Kumi)
        Me.TAB1_SET.Controls.Add(Me.LB_S37)
        Me.TAB1_SET.Controls.Add(Me.LB_S36)
        Me.TAB1_SET.Controls.Add(Me.LB_S35)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name38)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name37)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name36)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name35)
        Me.TAB1_SET.Controls.Add(Me.LB_S34)
        Me.TAB1_SET.Controls.Add(Me.LB_S33)
        Me.TAB1_SET.Controls.Add(Me.LB_S32)
        Me.TAB1_SET.Controls.Add(Me.LB_S31)
        Me.TAB1_SET.Controls.Add(Me.LB_S30)
        Me.TAB1_SET.Controls.Add(Me.LB_S29)
        Me.TAB1_SET.Controls.Add(Me.LB_S28)
        Me.TAB1_SET.Controls.Add(Me.LB_S27)
        Me.TAB1_SET.Controls.Add(Me.LB_S26)
        Me.TAB1_SET.Controls.Add(Me.LB_S25)
        Me.TAB1_SET.Controls.Add(Me.LB_S24)
        Me.TAB1_SET.Controls.Add(Me.LB_S23)
        Me.TAB1_SET.Controls.Add(Me.LB_S22)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name34)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name33)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name32)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name31)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name30)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name28)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name29)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name27)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name26)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name25)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name24)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name23)
        Me.TAB1_SET.Controls.Add(Me.LB_S21)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name22)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name21)
        Me.TAB1_SET.Controls.Add(Me.LB_S20)
        Me.TAB1_SET.Controls.Add(Me.LB_S19)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name20)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name19)
        Me.TAB1_SET.Controls.Add(Me.LB_S18)
        Me.TAB1_SET.Controls.Add(Me.LB_S17)
        Me.TAB1_SET.Controls.Add(Me.LB_S16)
        Me.TAB1_SET.Controls.Add(Me.LB_S15)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name18)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name17)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name16)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name15)
        Me.TAB1_SET.Controls.Add(Me.LB_S14)
        Me.TAB1_SET.Controls.Add(Me.LB_S13)
        Me.TAB1_SET.Controls.Add(Me.LB_S12)
        Me.TAB1_SET.Controls.Add(Me.LB_S11)
        Me.TAB1_SET.Controls.Add(Me.LB_S10)
        Me.TAB1_SET.Controls.Add(Me.LB_S9)
        Me.TAB1_SET.Controls.Add(Me.LB_S8)
        Me.TAB1_SET.Controls.Add(Me.LB_S7)
        Me.TAB1_SET.Controls.Add(Me.LB_S6)
        Me.TAB1_SET.Controls.Add(Me.LB_S5)
        Me.TAB1_SET.Controls.Add(Me.LB_S4)
        Me.TAB1_SET.Controls.Add(Me.LB_S3)
        Me.TAB1_SET.Controls.Add(Me.LB_S2)
        Me.TAB1_SET.Controls.Add(Me.LbSeitoshimei)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name14)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name13)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name12)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name11)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name10)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name8)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name9)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name7)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name6)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name5)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name4)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name3)
        Me.TAB1_SET.Controls.Add(Me.LB_S1)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name2)
        Me.TAB1_SET.Controls.Add(Me.Btn_SetCSVLoad)
        Me.TAB1_SET.Controls.Add(Me.Txt_Name1)
        Me.TAB1_SET.Controls.Add(Me.Btn_SetBackLoad)
        Me.TAB1_SET.Controls.Add(Me.LbTannin)
        Me.TAB1_SET.Controls.Add(Me.LbNendo)
        Me.TAB1_SET.Controls.Add(Me.LbHeisei)
        Me.TAB1_SET.Controls.Add(Me.TxtTannin)
        Me.TAB1_SET.Controls.Add(Me.Txt_Heisei)
        Me.TAB1_SET.Controls.Add(Me.Btn_Setting)
        Me.TAB1_SET.Controls.Add(Me.Panel2)
        Me.TAB1_SET.Controls.Add(Me.Panel1)
        Me.TAB1_SET.Controls.Add(Me.Lbl_Setting)
        Me.TAB1_SET.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TAB1_SET.Location = New System.Drawing.Point(4, 22)
        Me.TAB1_SET.Name = "TAB1_SET"
        Me.TAB1_SET.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB1_SET.Size = New System.Drawing.Size(1086, 563)
        Me.TAB1_SET.TabIndex = 0
        Me.TAB1_SET.Text = "初期設定"
        '
        'Com_DanJyo_N36
        '
        Me.Com_DanJyo_N36.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N36.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N36.FormattingEnabled = True
        Me.Com_DanJyo_N36.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N36.Location = New System.Drawing.Point(1002, 358)
        Me.Com_DanJyo_N36.Name = "Com_DanJyo_N36"
        Me.Com_DanJyo_N36.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N36.TabIndex = 97
        '
        'Com_DanJyo_N26
        '
        Me.Com_DanJyo_N26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N26.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N26.FormattingEnabled = True
        Me.Com_DanJyo_N26.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N26.Location = New System.Drawing.Point(760, 358)
        Me.Com_DanJyo_N26.Name = "Com_DanJyo_N26"
        Me.Com_DanJyo_N26.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N26.TabIndex = 97
        '
        'Com_DanJyo_N16
        '
        Me.Com_DanJyo_N16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N16.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N16.FormattingEnabled = True
        Me.Com_DanJyo_N16.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N16.Location = New System.Drawing.Point(499, 358)
        Me.Com_DanJyo_N16.Name = "Com_DanJyo_N16"
        Me.Com_DanJyo_N16.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N16.TabIndex = 97
        '
        'Com_DanJyo_N6
        '
        Me.Com_DanJyo_N6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N6.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N6.FormattingEnabled = True
        Me.Com_DanJyo_N6.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N6.Location = New System.Drawing.Point(266, 358)
        Me.Com_DanJyo_N6.Name = "Com_DanJyo_N6"
        Me.Com_DanJyo_N6.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N6.TabIndex = 97
        '
        'Com_DanJyo_N38
        '
        Me.Com_DanJyo_N38.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N38.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N38.FormattingEnabled = True
        Me.Com_DanJyo_N38.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N38.Location = New System.Drawing.Point(1002, 414)
        Me.Com_DanJyo_N38.Name = "Com_DanJyo_N38"
        Me.Com_DanJyo_N38.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N38.TabIndex = 97
        '
        'Com_DanJyo_N28
        '
        Me.Com_DanJyo_N28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N28.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N28.FormattingEnabled = True
        Me.Com_DanJyo_N28.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N28.Location = New System.Drawing.Point(760, 414)
        Me.Com_DanJyo_N28.Name = "Com_DanJyo_N28"
        Me.Com_DanJyo_N28.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N28.TabIndex = 97
        '
        'Com_DanJyo_N18
        '
        Me.Com_DanJyo_N18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N18.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N18.FormattingEnabled = True
        Me.Com_DanJyo_N18.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N18.Location = New System.Drawing.Point(499, 414)
        Me.Com_DanJyo_N18.Name = "Com_DanJyo_N18"
        Me.Com_DanJyo_N18.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N18.TabIndex = 97
        '
        'Com_DanJyo_N8
        '
        Me.Com_DanJyo_N8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N8.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N8.FormattingEnabled = True
        Me.Com_DanJyo_N8.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N8.Location = New System.Drawing.Point(266, 414)
        Me.Com_DanJyo_N8.Name = "Com_DanJyo_N8"
        Me.Com_DanJyo_N8.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N8.TabIndex = 97
        '
        'Com_DanJyo_N33
        '
        Me.Com_DanJyo_N33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N33.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N33.FormattingEnabled = True
        Me.Com_DanJyo_N33.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N33.Location = New System.Drawing.Point(1002, 242)
        Me.Com_DanJyo_N33.Name = "Com_DanJyo_N33"
        Me.Com_DanJyo_N33.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N33.TabIndex = 97
        '
        'Com_DanJyo_N23
        '
        Me.Com_DanJyo_N23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N23.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N23.FormattingEnabled = True
        Me.Com_DanJyo_N23.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N23.Location = New System.Drawing.Point(760, 242)
        Me.Com_DanJyo_N23.Name = "Com_DanJyo_N23"
        Me.Com_DanJyo_N23.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N23.TabIndex = 97
        '
        'Com_DanJyo_N13
        '
        Me.Com_DanJyo_N13.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N13.FormattingEnabled = True
        Me.Com_DanJyo_N13.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N13.Location = New System.Drawing.Point(499, 242)
        Me.Com_DanJyo_N13.Name = "Com_DanJyo_N13"
        Me.Com_DanJyo_N13.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N13.TabIndex = 97
        '
        'Com_DanJyo_N3
        '
        Me.Com_DanJyo_N3.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N3.FormattingEnabled = True
        Me.Com_DanJyo_N3.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N3.Location = New System.Drawing.Point(266, 242)
        Me.Com_DanJyo_N3.Name = "Com_DanJyo_N3"
        Me.Com_DanJyo_N3.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N3.TabIndex = 97
        '
        'Com_DanJyo_N40
        '
        Me.Com_DanJyo_N40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N40.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N40.FormattingEnabled = True
        Me.Com_DanJyo_N40.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N40.Location = New System.Drawing.Point(1002, 471)
        Me.Com_DanJyo_N40.Name = "Com_DanJyo_N40"
        Me.Com_DanJyo_N40.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N40.TabIndex = 97
        '
        'Com_DanJyo_N30
        '
        Me.Com_DanJyo_N30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N30.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N30.FormattingEnabled = True
        Me.Com_DanJyo_N30.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N30.Location = New System.Drawing.Point(760, 471)
        Me.Com_DanJyo_N30.Name = "Com_DanJyo_N30"
        Me.Com_DanJyo_N30.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N30.TabIndex = 97
        '
        'Com_DanJyo_N20
        '
        Me.Com_DanJyo_N20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N20.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N20.FormattingEnabled = True
        Me.Com_DanJyo_N20.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N20.Location = New System.Drawing.Point(499, 471)
        Me.Com_DanJyo_N20.Name = "Com_DanJyo_N20"
        Me.Com_DanJyo_N20.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N20.TabIndex = 97
        '
        'Com_DanJyo_N10
        '
        Me.Com_DanJyo_N10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N10.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N10.FormattingEnabled = True
        Me.Com_DanJyo_N10.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N10.Location = New System.Drawing.Point(266, 471)
        Me.Com_DanJyo_N10.Name = "Com_DanJyo_N10"
        Me.Com_DanJyo_N10.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N10.TabIndex = 97
        '
        'Com_DanJyo_N35
        '
        Me.Com_DanJyo_N35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N35.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N35.FormattingEnabled = True
        Me.Com_DanJyo_N35.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N35.Location = New System.Drawing.Point(1002, 299)
        Me.Com_DanJyo_N35.Name = "Com_DanJyo_N35"
        Me.Com_DanJyo_N35.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N35.TabIndex = 97
        '
        'Com_DanJyo_N25
        '
        Me.Com_DanJyo_N25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N25.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N25.FormattingEnabled = True
        Me.Com_DanJyo_N25.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N25.Location = New System.Drawing.Point(760, 299)
        Me.Com_DanJyo_N25.Name = "Com_DanJyo_N25"
        Me.Com_DanJyo_N25.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N25.TabIndex = 97
        '
        'Com_DanJyo_N15
        '
        Me.Com_DanJyo_N15.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N15.FormattingEnabled = True
        Me.Com_DanJyo_N15.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N15.Location = New System.Drawing.Point(499, 299)
        Me.Com_DanJyo_N15.Name = "Com_DanJyo_N15"
        Me.Com_DanJyo_N15.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N15.TabIndex = 97
        '
        'Com_DanJyo_N5
        '
        Me.Com_DanJyo_N5.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N5.FormattingEnabled = True
        Me.Com_DanJyo_N5.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N5.Location = New System.Drawing.Point(266, 299)
        Me.Com_DanJyo_N5.Name = "Com_DanJyo_N5"
        Me.Com_DanJyo_N5.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N5.TabIndex = 97
        '
        'Com_DanJyo_N37
        '
        Me.Com_DanJyo_N37.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N37.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N37.FormattingEnabled = True
        Me.Com_DanJyo_N37.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N37.Location = New System.Drawing.Point(1002, 386)
        Me.Com_DanJyo_N37.Name = "Com_DanJyo_N37"
        Me.Com_DanJyo_N37.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N37.TabIndex = 97
        '
        'Com_DanJyo_N27
        '
        Me.Com_DanJyo_N27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N27.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N27.FormattingEnabled = True
        Me.Com_DanJyo_N27.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N27.Location = New System.Drawing.Point(760, 386)
        Me.Com_DanJyo_N27.Name = "Com_DanJyo_N27"
        Me.Com_DanJyo_N27.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N27.TabIndex = 97
        '
        'Com_DanJyo_N17
        '
        Me.Com_DanJyo_N17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N17.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N17.FormattingEnabled = True
        Me.Com_DanJyo_N17.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N17.Location = New System.Drawing.Point(499, 386)
        Me.Com_DanJyo_N17.Name = "Com_DanJyo_N17"
        Me.Com_DanJyo_N17.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N17.TabIndex = 97
        '
        'Com_DanJyo_N7
        '
        Me.Com_DanJyo_N7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N7.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N7.FormattingEnabled = True
        Me.Com_DanJyo_N7.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N7.Location = New System.Drawing.Point(266, 386)
        Me.Com_DanJyo_N7.Name = "Com_DanJyo_N7"
        Me.Com_DanJyo_N7.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N7.TabIndex = 97
        '
        'Com_DanJyo_N39
        '
        Me.Com_DanJyo_N39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N39.FormattingEnabled = True
        Me.Com_DanJyo_N39.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N39.Location = New System.Drawing.Point(1002, 442)
        Me.Com_DanJyo_N39.Name = "Com_DanJyo_N39"
        Me.Com_DanJyo_N39.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N39.TabIndex = 97
        '
        'Com_DanJyo_N29
        '
        Me.Com_DanJyo_N29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N29.FormattingEnabled = True
        Me.Com_DanJyo_N29.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N29.Location = New System.Drawing.Point(760, 442)
        Me.Com_DanJyo_N29.Name = "Com_DanJyo_N29"
        Me.Com_DanJyo_N29.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N29.TabIndex = 97
        '
        'Com_DanJyo_N19
        '
        Me.Com_DanJyo_N19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N19.FormattingEnabled = True
        Me.Com_DanJyo_N19.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N19.Location = New System.Drawing.Point(499, 442)
        Me.Com_DanJyo_N19.Name = "Com_DanJyo_N19"
        Me.Com_DanJyo_N19.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N19.TabIndex = 97
        '
        'Com_DanJyo_N9
        '
        Me.Com_DanJyo_N9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N9.FormattingEnabled = True
        Me.Com_DanJyo_N9.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N9.Location = New System.Drawing.Point(266, 442)
        Me.Com_DanJyo_N9.Name = "Com_DanJyo_N9"
        Me.Com_DanJyo_N9.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N9.TabIndex = 97
        '
        'Com_DanJyo_N32
        '
        Me.Com_DanJyo_N32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N32.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N32.FormattingEnabled = True
        Me.Com_DanJyo_N32.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N32.Location = New System.Drawing.Point(1002, 214)
        Me.Com_DanJyo_N32.Name = "Com_DanJyo_N32"
        Me.Com_DanJyo_N32.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N32.TabIndex = 97
        '
        'Com_DanJyo_N22
        '
        Me.Com_DanJyo_N22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N22.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N22.FormattingEnabled = True
        Me.Com_DanJyo_N22.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N22.Location = New System.Drawing.Point(760, 214)
        Me.Com_DanJyo_N22.Name = "Com_DanJyo_N22"
        Me.Com_DanJyo_N22.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N22.TabIndex = 97
        '
        'Com_DanJyo_N12
        '
        Me.Com_DanJyo_N12.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N12.FormattingEnabled = True
        Me.Com_DanJyo_N12.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N12.Location = New System.Drawing.Point(499, 214)
        Me.Com_DanJyo_N12.Name = "Com_DanJyo_N12"
        Me.Com_DanJyo_N12.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N12.TabIndex = 97
        '
        'Com_DanJyo_N2
        '
        Me.Com_DanJyo_N2.AutoCompleteCustomSource.AddRange(New String() {"男", "女"})
        Me.Com_DanJyo_N2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N2.FormattingEnabled = True
        Me.Com_DanJyo_N2.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N2.Location = New System.Drawing.Point(266, 214)
        Me.Com_DanJyo_N2.Name = "Com_DanJyo_N2"
        Me.Com_DanJyo_N2.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N2.TabIndex = 97
        '
        'Com_DanJyo_N34
        '
        Me.Com_DanJyo_N34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N34.FormattingEnabled = True
        Me.Com_DanJyo_N34.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N34.Location = New System.Drawing.Point(1002, 270)
        Me.Com_DanJyo_N34.Name = "Com_DanJyo_N34"
        Me.Com_DanJyo_N34.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N34.TabIndex = 97
        '
        'Com_DanJyo_N24
        '
        Me.Com_DanJyo_N24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N24.FormattingEnabled = True
        Me.Com_DanJyo_N24.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N24.Location = New System.Drawing.Point(760, 270)
        Me.Com_DanJyo_N24.Name = "Com_DanJyo_N24"
        Me.Com_DanJyo_N24.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N24.TabIndex = 97
        '
        'Com_DanJyo_N14
        '
        Me.Com_DanJyo_N14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N14.FormattingEnabled = True
        Me.Com_DanJyo_N14.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N14.Location = New System.Drawing.Point(499, 270)
        Me.Com_DanJyo_N14.Name = "Com_DanJyo_N14"
        Me.Com_DanJyo_N14.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N14.TabIndex = 97
        '
        'Com_DanJyo_N4
        '
        Me.Com_DanJyo_N4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N4.FormattingEnabled = True
        Me.Com_DanJyo_N4.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N4.Location = New System.Drawing.Point(266, 270)
        Me.Com_DanJyo_N4.Name = "Com_DanJyo_N4"
        Me.Com_DanJyo_N4.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N4.TabIndex = 97
        '
        'Com_DanJyo_N31
        '
        Me.Com_DanJyo_N31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N31.FormattingEnabled = True
        Me.Com_DanJyo_N31.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N31.Location = New System.Drawing.Point(1002, 185)
        Me.Com_DanJyo_N31.Name = "Com_DanJyo_N31"
        Me.Com_DanJyo_N31.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N31.TabIndex = 97
        '
        'Com_DanJyo_N21
        '
        Me.Com_DanJyo_N21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_DanJyo_N21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N21.FormattingEnabled = True
        Me.Com_DanJyo_N21.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N21.Location = New System.Drawing.Point(760, 185)
        Me.Com_DanJyo_N21.Name = "Com_DanJyo_N21"
        Me.Com_DanJyo_N21.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N21.TabIndex = 97
        '
        'Com_DanJyo_N11
        '
        Me.Com_DanJyo_N11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N11.FormattingEnabled = True
        Me.Com_DanJyo_N11.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N11.Location = New System.Drawing.Point(499, 185)
        Me.Com_DanJyo_N11.Name = "Com_DanJyo_N11"
        Me.Com_DanJyo_N11.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N11.TabIndex = 97
        '
        'Com_DanJyo_N1
        '
        Me.Com_DanJyo_N1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_DanJyo_N1.FormattingEnabled = True
        Me.Com_DanJyo_N1.Items.AddRange(New Object() {"男", "女"})
        Me.Com_DanJyo_N1.Location = New System.Drawing.Point(266, 185)
        Me.Com_DanJyo_N1.Name = "Com_DanJyo_N1"
        Me.Com_DanJyo_N1.Size = New System.Drawing.Size(36, 20)
        Me.Com_DanJyo_N1.TabIndex = 97
        '
        'CheckBox1
        '
        Me.CheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(876, 539)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(121, 16)
        Me.CheckBox1.TabIndex = 96
        Me.CheckBox1.Text = "出欠席データも同期"
        Me.ToolTip_Shimei.SetToolTip(Me.CheckBox1, "エクセルのシート1で書き換えたものを個票に反映させる事ができます。")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'SettingClear
        '
        Me.SettingClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SettingClear.BackColor = System.Drawing.Color.Transparent
        Me.SettingClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SettingClear.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SettingClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SettingClear.Location = New System.Drawing.Point(8, 512)
        Me.SettingClear.Name = "SettingClear"
        Me.SettingClear.Size = New System.Drawing.Size(75, 43)
        Me.SettingClear.TabIndex = 95
        Me.SettingClear.Text = "Clear"
        Me.SettingClear.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Rad_Kimatsu)
        Me.GroupBox1.Controls.Add(Me.Rad_Kouki)
        Me.GroupBox1.Controls.Add(Me.Rad_Zenki)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(339, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(124, 63)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "学期"
        '
        'Rad_Kimatsu
        '
        Me.Rad_Kimatsu.AutoSize = True
    End Sub

End Class
