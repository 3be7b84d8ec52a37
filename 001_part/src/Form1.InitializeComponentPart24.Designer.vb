Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.Lbl12Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl12Koku_4.Name = "Lbl12Koku_4"
        Me.Lbl12Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Koku_4.TabIndex = 25
        Me.Lbl12Koku_4.Text = "B"
        Me.Lbl12Sya_3.AutoSize = True
        Me.Lbl12Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl12Sya_3.Name = "Lbl12Sya_3"
        Me.Lbl12Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sya_3.TabIndex = 26
        Me.Lbl12Sya_3.Text = "B"
        Me.Lbl12Sya_1.AutoSize = True
        Me.Lbl12Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl12Sya_1.Name = "Lbl12Sya_1"
        Me.Lbl12Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sya_1.TabIndex = 27
        Me.Lbl12Sya_1.Text = "B"
        Me.Name12.AutoSize = True
        Me.Name12.Location = New System.Drawing.Point(3, 6)
        Me.Name12.Name = "Name12"
        Me.Name12.Size = New System.Drawing.Size(46, 12)
        Me.Name12.TabIndex = 12
        Me.Name12.Text = "Name12"
        Me.Lbl12Koku_5.AutoSize = True
        Me.Lbl12Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl12Koku_5.Name = "Lbl12Koku_5"
        Me.Lbl12Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Koku_5.TabIndex = 26
        Me.Lbl12Koku_5.Text = "B"
        Me.Lbl12Koku_3.AutoSize = True
        Me.Lbl12Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl12Koku_3.Name = "Lbl12Koku_3"
        Me.Lbl12Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Koku_3.TabIndex = 24
        Me.Lbl12Koku_3.Text = "B"
        Me.Lbl12Koku_2.AutoSize = True
        Me.Lbl12Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl12Koku_2.Name = "Lbl12Koku_2"
        Me.Lbl12Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Koku_2.TabIndex = 16
        Me.Lbl12Koku_2.Text = "B"
        Me.Lbl12Koku_1.AutoSize = True
        Me.Lbl12Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl12Koku_1.Name = "Lbl12Koku_1"
        Me.Lbl12Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Koku_1.TabIndex = 14
        Me.Lbl12Koku_1.Text = "B"
        Me.Panel3.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Panel3.Location = New System.Drawing.Point(231, -63)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(434, 5)
        Me.Panel3.TabIndex = 10
        Me.Panel4.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel4.Location = New System.Drawing.Point(100, -68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(565, 5)
        Me.Panel4.TabIndex = 9
        Me.TAB3_SEI2.BackColor = System.Drawing.Color.Transparent
        Me.TAB3_SEI2.BackgroundImage = My.Resources.Resources.ピンクグラ3
        Me.TAB3_SEI2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TAB3_SEI2.Controls.Add(Me.Split_Seiseki2)
        Me.TAB3_SEI2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TAB3_SEI2.Location = New System.Drawing.Point(4, 22)
        Me.TAB3_SEI2.Name = "TAB3_SEI2"
        Me.TAB3_SEI2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB3_SEI2.Size = New System.Drawing.Size(1086, 563)
        Me.TAB3_SEI2.TabIndex = 3
        Me.TAB3_SEI2.Text = "特活・行動"
        Me.Split_Seiseki2.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Split_Seiseki2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Split_Seiseki2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Split_Seiseki2.Location = New System.Drawing.Point(3, 3)
        Me.Split_Seiseki2.Name = "Split_Seiseki2"
        Me.Split_Seiseki2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.Split_Seiseki2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Tokubetsu)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Panel63)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou10)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou5)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou6)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou7)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou9)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou8)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Panel62)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou4)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Tokubetsu1)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Tokubetsu2)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Tokubetsu3)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Tokubetsu4)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou1)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou3)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Koudou2)
        Me.Split_Seiseki2.Panel1.Controls.Add(Me.Panel59)
        Me.Split_Seiseki2.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Split_Seiseki2.Panel2.AutoScroll = True
        Me.Split_Seiseki2.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel18)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel17)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel16)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel15)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel14)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel13)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Panel12)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Line12)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Line13)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Line11)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.Line10)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name40_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name39_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name38_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name37_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name36_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name35_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name34_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name33_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name32_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name31_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name30_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name29_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name28_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name27_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name26_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name25_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name24_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name23_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name22_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name21_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name20_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name19_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name18_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name17_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name16_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name15_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name14_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name13_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name12_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name11_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name10_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name9_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name8_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name7_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name6_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name5_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name4_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name3_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name2_2)
        Me.Split_Seiseki2.Panel2.Controls.Add(Me.P_Name1_2)
        Me.Split_Seiseki2.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolTip_Shimei.SetToolTip(Me.Split_Seiseki2.Panel2, "評価はダブルクリックで変更できます。")
        Me.Split_Seiseki2.Size = New System.Drawing.Size(1080, 557)
        Me.Split_Seiseki2.SplitterDistance = 104
        Me.Split_Seiseki2.TabIndex = 0
        Me.Koudou.AutoSize = True
        Me.Koudou.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou.Location = New System.Drawing.Point(280, 6)
        Me.Koudou.Name = "Koudou"
        Me.Koudou.Size = New System.Drawing.Size(88, 15)
        Me.Koudou.TabIndex = 170
        Me.Koudou.Text = "行動のようす"
        Me.Tokubetsu.AutoSize = True
        Me.Tokubetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tokubetsu.Location = New System.Drawing.Point(131, 6)
        Me.Tokubetsu.Name = "Tokubetsu"
        Me.Tokubetsu.Size = New System.Drawing.Size(71, 15)
        Me.Tokubetsu.TabIndex = 169
        Me.Tokubetsu.Text = "特別活動"
        Me.Panel63.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Panel63.Location = New System.Drawing.Point(441, 3)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(5, 100)
        Me.Panel63.TabIndex = 168
        Me.Koudou10.AutoSize = True
        Me.Koudou10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou10.Location = New System.Drawing.Point(422, 27)
        Me.Koudou10.Name = "Koudou10"
        Me.Koudou10.Size = New System.Drawing.Size(17, 72)
        Me.Koudou10.TabIndex = 167
        Me.Koudou10.Text = vbCrLf & "公" & vbCrLf & vbCrLf & "共" & vbCrLf & vbCrLf & "心"
        Me.Koudou5.AutoSize = True
        Me.Koudou5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou5.Location = New System.Drawing.Point(308, 27)
        Me.Koudou5.Name = "Koudou5"
        Me.Koudou5.Size = New System.Drawing.Size(17, 72)
        Me.Koudou5.TabIndex = 165
        Me.Koudou5.Text = "創" & vbCrLf & "意" & vbCrLf & vbCrLf & vbCrLf & "工" & vbCrLf & "夫"
        Me.Koudou6.AutoSize = True
        Me.Koudou6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou6.Location = New System.Drawing.Point(331, 27)
        Me.Koudou6.Name = "Koudou6"
        Me.Koudou6.Size = New System.Drawing.Size(17, 72)
        Me.Koudou6.TabIndex = 166
        Me.Koudou6.Text = "思" & vbCrLf & "い" & vbCrLf & "や" & vbCrLf & "り" & vbCrLf & "協" & vbCrLf & "力"
        Me.Koudou7.AutoSize = True
        Me.Koudou7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou7.Location = New System.Drawing.Point(353, 27)
        Me.Koudou7.Name = "Koudou7"
        Me.Koudou7.Size = New System.Drawing.Size(17, 72)
        Me.Koudou7.TabIndex = 162
        Me.Koudou7.Text = "生" & vbCrLf & "命" & vbCrLf & vbCrLf & vbCrLf & "尊" & vbCrLf & "重"
        Me.Koudou9.AutoSize = True
        Me.Koudou9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou9.Location = New System.Drawing.Point(399, 27)
        Me.Koudou9.Name = "Koudou9"
        Me.Koudou9.Size = New System.Drawing.Size(17, 72)
        Me.Koudou9.TabIndex = 164
        Me.Koudou9.Text = "公" & vbCrLf & "正" & vbCrLf & vbCrLf & vbCrLf & "公" & vbCrLf & "平"
        Me.Koudou8.AutoSize = True
        Me.Koudou8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou8.Location = New System.Drawing.Point(376, 27)
        Me.Koudou8.Name = "Koudou8"
        Me.Koudou8.Size = New System.Drawing.Size(17, 72)
        Me.Koudou8.TabIndex = 163
        Me.Koudou8.Text = "勤" & vbCrLf & "労" & vbCrLf & vbCrLf & vbCrLf & "奉" & vbCrLf & "仕"
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Panel62.Location = New System.Drawing.Point(211, 2)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(5, 100)
        Me.Panel62.TabIndex = 161
        Me.Koudou4.AutoSize = True
        Me.Koudou4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou4.Location = New System.Drawing.Point(286, 27)
        Me.Koudou4.Name = "Koudou4"
        Me.Koudou4.Size = New System.Drawing.Size(17, 72)
        Me.Koudou4.TabIndex = 160
        Me.Koudou4.Text = vbCrLf & "責" & vbCrLf & vbCrLf & "任" & vbCrLf & vbCrLf & "感"
        Me.Tokubetsu1.AutoSize = True
        Me.Tokubetsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tokubetsu1.Location = New System.Drawing.Point(126, 27)
        Me.Tokubetsu1.Name = "Tokubetsu1"
        Me.Tokubetsu1.Size = New System.Drawing.Size(17, 72)
        Me.Tokubetsu1.TabIndex = 156
        Me.Tokubetsu1.Text = "学" & vbCrLf & "級" & vbCrLf & vbCrLf & vbCrLf & "活" & vbCrLf & "動"
        Me.Tokubetsu2.AutoSize = True
        Me.Tokubetsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tokubetsu2.Location = New System.Drawing.Point(149, 27)
        Me.Tokubetsu2.Name = "Tokubetsu2"
        Me.Tokubetsu2.Size = New System.Drawing.Size(17, 72)
        Me.Tokubetsu2.TabIndex = 157
        Me.Tokubetsu2.Text = "児" & vbCrLf & "童" & vbCrLf & "会" & vbCrLf & vbCrLf & "活" & vbCrLf & "動"
        Me.Tokubetsu3.AutoSize = True
        Me.Tokubetsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tokubetsu3.Location = New System.Drawing.Point(172, 27)
        Me.Tokubetsu3.Name = "Tokubetsu3"
        Me.Tokubetsu3.Size = New System.Drawing.Size(17, 72)
        Me.Tokubetsu3.TabIndex = 158
        Me.Tokubetsu3.Text = "ク" & vbCrLf & "ラ" & vbCrLf & "ブ" & vbCrLf & vbCrLf & "活" & vbCrLf & "動"
        Me.Tokubetsu4.AutoSize = True
        Me.Tokubetsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tokubetsu4.Location = New System.Drawing.Point(195, 27)
        Me.Tokubetsu4.Name = "Tokubetsu4"
        Me.Tokubetsu4.Size = New System.Drawing.Size(17, 72)
        Me.Tokubetsu4.TabIndex = 159
        Me.Tokubetsu4.Text = "学" & vbCrLf & "校" & vbCrLf & vbCrLf & vbCrLf & "行" & vbCrLf & "事"
        Me.Koudou1.AutoSize = True
        Me.Koudou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou1.Location = New System.Drawing.Point(217, 27)
        Me.Koudou1.Name = "Koudou1"
        Me.Koudou1.Size = New System.Drawing.Size(17, 72)
        Me.Koudou1.TabIndex = 153
        Me.Koudou1.Text = "基" & vbCrLf & "本" & vbCrLf & "生" & vbCrLf & "活" & vbCrLf & "習" & vbCrLf & "慣"
        Me.Koudou3.AutoSize = True
        Me.Koudou3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou3.Location = New System.Drawing.Point(263, 27)
        Me.Koudou3.Name = "Koudou3"
        Me.Koudou3.Size = New System.Drawing.Size(17, 72)
        Me.Koudou3.TabIndex = 155
        Me.Koudou3.Text = "自" & vbCrLf & "主" & vbCrLf & vbCrLf & vbCrLf & "自" & vbCrLf & "立"
        Me.Koudou2.AutoSize = True
        Me.Koudou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Koudou2.Location = New System.Drawing.Point(240, 27)
        Me.Koudou2.Name = "Koudou2"
        Me.Koudou2.Size = New System.Drawing.Size(17, 72)
        Me.Koudou2.TabIndex = 154
        Me.Koudou2.Text = "健" & vbCrLf & "康" & vbCrLf & "体" & vbCrLf & "力" & vbCrLf & "向" & vbCrLf & "上"
        Me.Panel59.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Panel59.Location = New System.Drawing.Point(117, 3)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(5, 100)
        Me.Panel59.TabIndex = 151
        Me.Panel18.BackColor = System.Drawing.Color.Silver
        Me.Panel18.Location = New System.Drawing.Point(0, 946)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(446, 5)
        Me.Panel18.TabIndex = 135
        Me.Panel17.BackColor = System.Drawing.Color.Silver
        Me.Panel17.Location = New System.Drawing.Point(0, 812)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(446, 5)
        Me.Panel17.TabIndex = 134
        Me.Panel16.BackColor = System.Drawing.Color.Silver
        Me.Panel16.Location = New System.Drawing.Point(0, 677)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(446, 5)
        Me.Panel16.TabIndex = 133
        Me.Panel15.BackColor = System.Drawing.Color.Silver
        Me.Panel15.Location = New System.Drawing.Point(0, 542)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(446, 5)
        Me.Panel15.TabIndex = 132
        Me.Panel14.BackColor = System.Drawing.Color.Silver
        Me.Panel14.Location = New System.Drawing.Point(0, 407)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(446, 5)
        Me.Panel14.TabIndex = 131
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.Location = New System.Drawing.Point(0, 272)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(446, 5)
        Me.Panel13.TabIndex = 130
        Me.Panel12.BackColor = System.Drawing.Color.Silver
        Me.Panel12.Location = New System.Drawing.Point(0, 137)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(446, 5)
        Me.Panel12.TabIndex = 129
        Me.Line12.BackColor = System.Drawing.Color.LawnGreen
        Me.Line12.Location = New System.Drawing.Point(324, 0)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(5, 1087)
        Me.Line12.TabIndex = 115
        Me.Line13.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Line13.Location = New System.Drawing.Point(441, 0)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(5, 1087)
        Me.Line13.TabIndex = 114
        Me.Line11.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Line11.Location = New System.Drawing.Point(211, 0)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(5, 1087)
        Me.Line11.TabIndex = 113
        Me.Line10.BackColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me.Line10.Location = New System.Drawing.Point(117, 0)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(5, 1087)
        Me.Line10.TabIndex = 112
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_9)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_7)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_4)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_6)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_10)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_1)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_8)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_5)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_3)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Kou_2)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Toku_4)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Toku_1)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Toku_3)
        Me.P_Name40_2.Controls.Add(Me.Lbl40Toku_2)
        Me.P_Name40_2.Controls.Add(Me.Name40_2)
        Me.P_Name40_2.Location = New System.Drawing.Point(2, 1060)
        Me.P_Name40_2.Name = "P_Name40_2"
        Me.P_Name40_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name40_2.TabIndex = 128
        Me.Lbl40Kou_9.AutoSize = True
        Me.Lbl40Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl40Kou_9.Name = "Lbl40Kou_9"
        Me.Lbl40Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_9.TabIndex = 97
        Me.Lbl40Kou_9.Text = "-"
        Me.Lbl40Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_7.AutoSize = True
        Me.Lbl40Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl40Kou_7.Name = "Lbl40Kou_7"
        Me.Lbl40Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_7.TabIndex = 40
        Me.Lbl40Kou_7.Text = "-"
        Me.Lbl40Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_4.AutoSize = True
        Me.Lbl40Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl40Kou_4.Name = "Lbl40Kou_4"
        Me.Lbl40Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_4.TabIndex = 41
        Me.Lbl40Kou_4.Text = "-"
        Me.Lbl40Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_6.AutoSize = True
        Me.Lbl40Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl40Kou_6.Name = "Lbl40Kou_6"
        Me.Lbl40Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_6.TabIndex = 35
        Me.Lbl40Kou_6.Text = "-"
        Me.Lbl40Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_10.AutoSize = True
        Me.Lbl40Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl40Kou_10.Name = "Lbl40Kou_10"
        Me.Lbl40Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_10.TabIndex = 94
        Me.Lbl40Kou_10.Text = "-"
        Me.Lbl40Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_1.AutoSize = True
        Me.Lbl40Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl40Kou_1.Name = "Lbl40Kou_1"
        Me.Lbl40Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_1.TabIndex = 29
        Me.Lbl40Kou_1.Text = "-"
        Me.Lbl40Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_8.AutoSize = True
        Me.Lbl40Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl40Kou_8.Name = "Lbl40Kou_8"
        Me.Lbl40Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_8.TabIndex = 96
        Me.Lbl40Kou_8.Text = "-"
        Me.Lbl40Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_5.AutoSize = True
        Me.Lbl40Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl40Kou_5.Name = "Lbl40Kou_5"
        Me.Lbl40Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_5.TabIndex = 30
        Me.Lbl40Kou_5.Text = "-"
        Me.Lbl40Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_3.AutoSize = True
        Me.Lbl40Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl40Kou_3.Name = "Lbl40Kou_3"
        Me.Lbl40Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_3.TabIndex = 37
        Me.Lbl40Kou_3.Text = "-"
        Me.Lbl40Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Kou_2.AutoSize = True
        Me.Lbl40Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl40Kou_2.Name = "Lbl40Kou_2"
        Me.Lbl40Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kou_2.TabIndex = 32
        Me.Lbl40Kou_2.Text = "-"
        Me.Lbl40Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Toku_4.AutoSize = True
        Me.Lbl40Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl40Toku_4.Name = "Lbl40Toku_4"
        Me.Lbl40Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Toku_4.TabIndex = 28
        Me.Lbl40Toku_4.Text = "-"
        Me.Lbl40Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Toku_1.AutoSize = True
        Me.Lbl40Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl40Toku_1.Name = "Lbl40Toku_1"
        Me.Lbl40Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Toku_1.TabIndex = 28
        Me.Lbl40Toku_1.Text = "-"
        Me.Lbl40Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Toku_3.AutoSize = True
        Me.Lbl40Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl40Toku_3.Name = "Lbl40Toku_3"
        Me.Lbl40Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Toku_3.TabIndex = 27
        Me.Lbl40Toku_3.Text = "-"
        Me.Lbl40Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl40Toku_2.AutoSize = True
        Me.Lbl40Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl40Toku_2.Name = "Lbl40Toku_2"
        Me.Lbl40Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Toku_2.TabIndex = 26
        Me.Lbl40Toku_2.Text = "-"
        Me.Lbl40Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Name40_2.AutoSize = True
        Me.Name40_2.Location = New System.Drawing.Point(3, 6)
        Me.Name40_2.Name = "Name40_2"
        Me.Name40_2.Size = New System.Drawing.Size(46, 12)
        Me.Name40_2.TabIndex = 12
        Me.Name40_2.Text = "Name40"
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_9)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_7)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_4)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_6)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_10)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_1)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_8)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_5)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_3)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Kou_2)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Toku_4)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Toku_1)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Toku_3)
        Me.P_Name39_2.Controls.Add(Me.Lbl39Toku_2)
        Me.P_Name39_2.Controls.Add(Me.Name39_2)
        Me.P_Name39_2.Location = New System.Drawing.Point(2, 1033)
        Me.P_Name39_2.Name = "P_Name39_2"
        Me.P_Name39_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name39_2.TabIndex = 128
        Me.Lbl39Kou_9.AutoSize = True
        Me.Lbl39Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl39Kou_9.Name = "Lbl39Kou_9"
        Me.Lbl39Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_9.TabIndex = 97
        Me.Lbl39Kou_9.Text = "-"
        Me.Lbl39Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_7.AutoSize = True
        Me.Lbl39Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl39Kou_7.Name = "Lbl39Kou_7"
        Me.Lbl39Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_7.TabIndex = 40
        Me.Lbl39Kou_7.Text = "-"
        Me.Lbl39Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_4.AutoSize = True
        Me.Lbl39Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl39Kou_4.Name = "Lbl39Kou_4"
        Me.Lbl39Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_4.TabIndex = 41
        Me.Lbl39Kou_4.Text = "-"
        Me.Lbl39Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_6.AutoSize = True
        Me.Lbl39Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl39Kou_6.Name = "Lbl39Kou_6"
        Me.Lbl39Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_6.TabIndex = 35
        Me.Lbl39Kou_6.Text = "-"
        Me.Lbl39Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_10.AutoSize = True
        Me.Lbl39Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl39Kou_10.Name = "Lbl39Kou_10"
        Me.Lbl39Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_10.TabIndex = 94
        Me.Lbl39Kou_10.Text = "-"
        Me.Lbl39Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_1.AutoSize = True
        Me.Lbl39Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl39Kou_1.Name = "Lbl39Kou_1"
        Me.Lbl39Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_1.TabIndex = 29
        Me.Lbl39Kou_1.Text = "-"
        Me.Lbl39Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_8.AutoSize = True
        Me.Lbl39Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl39Kou_8.Name = "Lbl39Kou_8"
        Me.Lbl39Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_8.TabIndex = 96
        Me.Lbl39Kou_8.Text = "-"
        Me.Lbl39Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_5.AutoSize = True
        Me.Lbl39Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl39Kou_5.Name = "Lbl39Kou_5"
        Me.Lbl39Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_5.TabIndex = 30
        Me.Lbl39Kou_5.Text = "-"
        Me.Lbl39Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_3.AutoSize = True
        Me.Lbl39Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl39Kou_3.Name = "Lbl39Kou_3"
        Me.Lbl39Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_3.TabIndex = 37
        Me.Lbl39Kou_3.Text = "-"
        Me.Lbl39Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Kou_2.AutoSize = True
        Me.Lbl39Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl39Kou_2.Name = "Lbl39Kou_2"
        Me.Lbl39Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kou_2.TabIndex = 32
        Me.Lbl39Kou_2.Text = "-"
        Me.Lbl39Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Toku_4.AutoSize = True
        Me.Lbl39Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl39Toku_4.Name = "Lbl39Toku_4"
        Me.Lbl39Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Toku_4.TabIndex = 28
        Me.Lbl39Toku_4.Text = "-"
        Me.Lbl39Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Toku_1.AutoSize = True
        Me.Lbl39Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl39Toku_1.Name = "Lbl39Toku_1"
        Me.Lbl39Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Toku_1.TabIndex = 28
        Me.Lbl39Toku_1.Text = "-"
        Me.Lbl39Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Toku_3.AutoSize = True
        Me.Lbl39Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl39Toku_3.Name = "Lbl39Toku_3"
        Me.Lbl39Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Toku_3.TabIndex = 27
        Me.Lbl39Toku_3.Text = "-"
        Me.Lbl39Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl39Toku_2.AutoSize = True
        Me.Lbl39Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl39Toku_2.Name = "Lbl39Toku_2"
        Me.Lbl39Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Toku_2.TabIndex = 26
        Me.Lbl39Toku_2.Text = "-"
        Me.Lbl39Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Name39_2.AutoSize = True
        Me.Name39_2.Location = New System.Drawing.Point(3, 6)
        Me.Name39_2.Name = "Name39_2"
        Me.Name39_2.Size = New System.Drawing.Size(46, 12)
        Me.Name39_2.TabIndex = 12
        Me.Name39_2.Text = "Name39"
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_9)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_7)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_4)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_6)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_10)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_1)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_8)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_5)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_3)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Kou_2)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Toku_4)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Toku_1)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Toku_3)
        Me.P_Name38_2.Controls.Add(Me.Lbl38Toku_2)
        Me.P_Name38_2.Controls.Add(Me.Name38_2)
        Me.P_Name38_2.Location = New System.Drawing.Point(2, 1006)
        Me.P_Name38_2.Name = "P_Name38_2"
        Me.P_Name38_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name38_2.TabIndex = 128
        Me.Lbl38Kou_9.AutoSize = True
        Me.Lbl38Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl38Kou_9.Name = "Lbl38Kou_9"
        Me.Lbl38Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_9.TabIndex = 97
        Me.Lbl38Kou_9.Text = "-"
        Me.Lbl38Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_7.AutoSize = True
        Me.Lbl38Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl38Kou_7.Name = "Lbl38Kou_7"
        Me.Lbl38Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_7.TabIndex = 40
        Me.Lbl38Kou_7.Text = "-"
        Me.Lbl38Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_4.AutoSize = True
        Me.Lbl38Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl38Kou_4.Name = "Lbl38Kou_4"
        Me.Lbl38Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_4.TabIndex = 41
        Me.Lbl38Kou_4.Text = "-"
        Me.Lbl38Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_6.AutoSize = True
        Me.Lbl38Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl38Kou_6.Name = "Lbl38Kou_6"
        Me.Lbl38Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_6.TabIndex = 35
        Me.Lbl38Kou_6.Text = "-"
        Me.Lbl38Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_10.AutoSize = True
        Me.Lbl38Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl38Kou_10.Name = "Lbl38Kou_10"
        Me.Lbl38Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_10.TabIndex = 94
        Me.Lbl38Kou_10.Text = "-"
        Me.Lbl38Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_1.AutoSize = True
        Me.Lbl38Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl38Kou_1.Name = "Lbl38Kou_1"
        Me.Lbl38Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_1.TabIndex = 29
        Me.Lbl38Kou_1.Text = "-"
        Me.Lbl38Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl38Kou_8.AutoSize = True
        Me.Lbl38Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
