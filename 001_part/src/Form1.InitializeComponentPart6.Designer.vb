Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Btn_Setting
        '
        Me.Btn_Setting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_Setting.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_Setting.Location = New System.Drawing.Point(1003, 512)
        Me.Btn_Setting.Name = "Btn_Setting"
        Me.Btn_Setting.Size = New System.Drawing.Size(75, 43)
        Me.Btn_Setting.TabIndex = 91
        Me.Btn_Setting.Text = "設　定"
        Me.Btn_Setting.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(231, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(856, 5)
        Me.Panel2.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(100, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(987, 5)
        Me.Panel1.TabIndex = 1
        '
        'Lbl_Setting
        '
        Me.Lbl_Setting.AutoSize = True
        Me.Lbl_Setting.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Setting.Location = New System.Drawing.Point(6, 12)
        Me.Lbl_Setting.Name = "Lbl_Setting"
        Me.Lbl_Setting.Size = New System.Drawing.Size(88, 28)
        Me.Lbl_Setting.TabIndex = 0
        Me.Lbl_Setting.Text = "初期設定"
        '
        'TAB2_SEI
        '
        Me.TAB2_SEI.AllowDrop = True
        Me.TAB2_SEI.AutoScroll = True
        Me.TAB2_SEI.BackColor = System.Drawing.Color.Transparent
        Me.TAB2_SEI.BackgroundImage = My.Resources.Resources.ピンクグラ3
        Me.TAB2_SEI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TAB2_SEI.Controls.Add(Me.Split_Seiseki1)
        Me.TAB2_SEI.Controls.Add(Me.Panel3)
        Me.TAB2_SEI.Controls.Add(Me.Panel4)
        Me.TAB2_SEI.Location = New System.Drawing.Point(4, 22)
        Me.TAB2_SEI.Name = "TAB2_SEI"
        Me.TAB2_SEI.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB2_SEI.Size = New System.Drawing.Size(1086, 563)
        Me.TAB2_SEI.TabIndex = 1
        Me.TAB2_SEI.Text = "各　教　科"
        '
        'Split_Seiseki1
        '
        Me.Split_Seiseki1.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Split_Seiseki1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Split_Seiseki1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Split_Seiseki1.Location = New System.Drawing.Point(3, 3)
        Me.Split_Seiseki1.Name = "Split_Seiseki1"
        Me.Split_Seiseki1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Split_Seiseki1.Panel1
        '
        Me.Split_Seiseki1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel58)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Taiiku4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kateika1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kateika2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kateika3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kateika4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kateika)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel48)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Zukou1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Zukou2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Zukou3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Zukou4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Zukou)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Taiiku)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Taiiku1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Taiiku3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Taiiku2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Rika1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Rika2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Rika3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Rika4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Rika)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Syakai1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Syakai2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Syakai3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Syakai4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Syakai)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel56)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel55)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel47)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel46)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel45)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Panel44)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Pn_line1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo5)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Kokugo)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Sansuu1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Sansuu2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Sansuu3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Sansuu4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Sansuu)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Seikatsu1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Seikatsu2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Seikatsu3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Seikatsu)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Ongaku1)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Ongaku2)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Ongaku3)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Ongaku4)
        Me.Split_Seiseki1.Panel1.Controls.Add(Me.Ongaku)
        Me.Split_Seiseki1.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        '
        'Split_Seiseki1.Panel2
        '
        Me.Split_Seiseki1.Panel2.AutoScroll = True
        Me.Split_Seiseki1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line8)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line9)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel11)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel10)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel9)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel8)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel7)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel6)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Panel5)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line6)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line5)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line7)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line4)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line3)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line2)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.Line1)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name40)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name35)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name39)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name1)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name38)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name34)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name37)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name33)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name36)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name29)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name32)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name28)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name31)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name24)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name30)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name27)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name2)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name26)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name23)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name3)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name22)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name4)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name21)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name25)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name5)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name6)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name19)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name7)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name18)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name8)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name17)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name9)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name16)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name20)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name10)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name11)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name14)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name15)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name13)
        Me.Split_Seiseki1.Panel2.Controls.Add(Me.P_Name12)
        Me.Split_Seiseki1.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolTip_Shimei.SetToolTip(Me.Split_Seiseki1.Panel2, "評価はダブルクリックで変更できます。")
        Me.Split_Seiseki1.Size = New System.Drawing.Size(1080, 557)
        Me.Split_Seiseki1.SplitterDistance = 110
        Me.Split_Seiseki1.TabIndex = 80
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel58.Location = New System.Drawing.Point(853, 8)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(5, 100)
        Me.Panel58.TabIndex = 167
        '
        'Taiiku4
        '
        Me.Taiiku4.AutoSize = True
        Me.Taiiku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Taiiku4.Location = New System.Drawing.Point(929, 33)
        Me.Taiiku4.Name = "Taiiku4"
        Me.Taiiku4.Size = New System.Drawing.Size(17, 72)
        Me.Taiiku4.TabIndex = 166
        Me.Taiiku4.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解"
        '
        'Kateika1
        '
        Me.Kateika1.AutoSize = True
        Me.Kateika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kateika1.Location = New System.Drawing.Point(768, 33)
        Me.Kateika1.Name = "Kateika1"
        Me.Kateika1.Size = New System.Drawing.Size(17, 72)
        Me.Kateika1.TabIndex = 161
        Me.Kateika1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Kateika2
        '
        Me.Kateika2.AutoSize = True
        Me.Kateika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kateika2.Location = New System.Drawing.Point(791, 33)
        Me.Kateika2.Name = "Kateika2"
        Me.Kateika2.Size = New System.Drawing.Size(17, 72)
        Me.Kateika2.TabIndex = 162
        Me.Kateika2.Text = "創" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "工" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "夫"
        '
        'Kateika3
        '
        Me.Kateika3.AutoSize = True
        Me.Kateika3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kateika3.Location = New System.Drawing.Point(814, 33)
        Me.Kateika3.Name = "Kateika3"
        Me.Kateika3.Size = New System.Drawing.Size(17, 72)
        Me.Kateika3.TabIndex = 163
        Me.Kateika3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能"
        '
        'Kateika4
        '
        Me.Kateika4.AutoSize = True
        Me.Kateika4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kateika4.Location = New System.Drawing.Point(837, 33)
        Me.Kateika4.Name = "Kateika4"
        Me.Kateika4.Size = New System.Drawing.Size(17, 72)
        Me.Kateika4.TabIndex = 164
        Me.Kateika4.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解"
        '
        'Kateika
        '
        Me.Kateika.AutoSize = True
        Me.Kateika.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kateika.Location = New System.Drawing.Point(785, 12)
        Me.Kateika.Name = "Kateika"
        Me.Kateika.Size = New System.Drawing.Size(55, 15)
        Me.Kateika.TabIndex = 165
        Me.Kateika.Text = "家庭科"
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel48.Location = New System.Drawing.Point(761, 8)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(5, 100)
        Me.Panel48.TabIndex = 160
        '
        'Zukou1
        '
        Me.Zukou1.AutoSize = True
        Me.Zukou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zukou1.Location = New System.Drawing.Point(676, 33)
        Me.Zukou1.Name = "Zukou1"
        Me.Zukou1.Size = New System.Drawing.Size(17, 72)
        Me.Zukou1.TabIndex = 151
        Me.Zukou1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Zukou2
        '
        Me.Zukou2.AutoSize = True
        Me.Zukou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zukou2.Location = New System.Drawing.Point(699, 33)
        Me.Zukou2.Name = "Zukou2"
        Me.Zukou2.Size = New System.Drawing.Size(17, 72)
        Me.Zukou2.TabIndex = 152
        Me.Zukou2.Text = "発" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "想" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "構" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "想"
        '
        'Zukou3
        '
        Me.Zukou3.AutoSize = True
        Me.Zukou3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zukou3.Location = New System.Drawing.Point(722, 33)
        Me.Zukou3.Name = "Zukou3"
        Me.Zukou3.Size = New System.Drawing.Size(17, 72)
        Me.Zukou3.TabIndex = 153
        Me.Zukou3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能"
        '
        'Zukou4
        '
        Me.Zukou4.AutoSize = True
        Me.Zukou4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zukou4.Location = New System.Drawing.Point(745, 33)
        Me.Zukou4.Name = "Zukou4"
        Me.Zukou4.Size = New System.Drawing.Size(17, 72)
        Me.Zukou4.TabIndex = 154
        Me.Zukou4.Text = "鑑" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "賞"
        '
        'Zukou
        '
        Me.Zukou.AutoSize = True
        Me.Zukou.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Zukou.Location = New System.Drawing.Point(693, 12)
        Me.Zukou.Name = "Zukou"
        Me.Zukou.Size = New System.Drawing.Size(50, 15)
        Me.Zukou.TabIndex = 155
        Me.Zukou.Text = "図　工"
        '
        'Taiiku
        '
        Me.Taiiku.AutoSize = True
        Me.Taiiku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Taiiku.Location = New System.Drawing.Point(877, 12)
        Me.Taiiku.Name = "Taiiku"
        Me.Taiiku.Size = New System.Drawing.Size(50, 15)
        Me.Taiiku.TabIndex = 159
        Me.Taiiku.Text = "体　育"
        '
        'Taiiku1
        '
        Me.Taiiku1.AutoSize = True
        Me.Taiiku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Taiiku1.Location = New System.Drawing.Point(860, 33)
        Me.Taiiku1.Name = "Taiiku1"
        Me.Taiiku1.Size = New System.Drawing.Size(17, 72)
        Me.Taiiku1.TabIndex = 156
        Me.Taiiku1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Taiiku3
        '
        Me.Taiiku3.AutoSize = True
        Me.Taiiku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Taiiku3.Location = New System.Drawing.Point(906, 33)
        Me.Taiiku3.Name = "Taiiku3"
        Me.Taiiku3.Size = New System.Drawing.Size(17, 72)
        Me.Taiiku3.TabIndex = 158
        Me.Taiiku3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能"
        '
        'Taiiku2
        '
        Me.Taiiku2.AutoSize = True
        Me.Taiiku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Taiiku2.Location = New System.Drawing.Point(883, 33)
        Me.Taiiku2.Name = "Taiiku2"
        Me.Taiiku2.Size = New System.Drawing.Size(17, 72)
        Me.Taiiku2.TabIndex = 157
        Me.Taiiku2.Text = "思" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "判" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "断"
        '
        'Rika1
        '
        Me.Rika1.AutoSize = True
        Me.Rika1.BackColor = System.Drawing.Color.Transparent
        Me.Rika1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rika1.Location = New System.Drawing.Point(423, 33)
        Me.Rika1.Name = "Rika1"
        Me.Rika1.Size = New System.Drawing.Size(17, 72)
        Me.Rika1.TabIndex = 67
        Me.Rika1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Rika2
        '
        Me.Rika2.AutoSize = True
        Me.Rika2.BackColor = System.Drawing.Color.Transparent
        Me.Rika2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rika2.Location = New System.Drawing.Point(446, 33)
        Me.Rika2.Name = "Rika2"
        Me.Rika2.Size = New System.Drawing.Size(17, 72)
        Me.Rika2.TabIndex = 68
        Me.Rika2.Text = "科" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "学" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "思" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考"
        '
        'Rika3
        '
        Me.Rika3.AutoSize = True
        Me.Rika3.BackColor = System.Drawing.Color.Transparent
        Me.Rika3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rika3.Location = New System.Drawing.Point(469, 33)
        Me.Rika3.Name = "Rika3"
        Me.Rika3.Size = New System.Drawing.Size(17, 72)
        Me.Rika3.TabIndex = 69
        Me.Rika3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現"
        '
        'Rika4
        '
        Me.Rika4.AutoSize = True
        Me.Rika4.BackColor = System.Drawing.Color.Transparent
        Me.Rika4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rika4.Location = New System.Drawing.Point(492, 33)
        Me.Rika4.Name = "Rika4"
        Me.Rika4.Size = New System.Drawing.Size(17, 72)
        Me.Rika4.TabIndex = 70
        Me.Rika4.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解"
        '
        'Rika
        '
        Me.Rika.AutoSize = True
        Me.Rika.BackColor = System.Drawing.Color.Transparent
        Me.Rika.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Rika.Location = New System.Drawing.Point(440, 12)
        Me.Rika.Name = "Rika"
        Me.Rika.Size = New System.Drawing.Size(50, 15)
        Me.Rika.TabIndex = 71
        Me.Rika.Text = "理　科"
        '
        'Syakai1
        '
        Me.Syakai1.AutoSize = True
        Me.Syakai1.BackColor = System.Drawing.Color.Transparent
        Me.Syakai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Syakai1.Location = New System.Drawing.Point(242, 32)
        Me.Syakai1.Name = "Syakai1"
        Me.Syakai1.Size = New System.Drawing.Size(17, 72)
        Me.Syakai1.TabIndex = 62
        Me.Syakai1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Syakai2
        '
        Me.Syakai2.AutoSize = True
        Me.Syakai2.BackColor = System.Drawing.Color.Transparent
        Me.Syakai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Syakai2.Location = New System.Drawing.Point(263, 32)
        Me.Syakai2.Name = "Syakai2"
        Me.Syakai2.Size = New System.Drawing.Size(17, 72)
        Me.Syakai2.TabIndex = 63
        Me.Syakai2.Text = "思" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "判" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "断"
        '
        'Syakai3
        '
        Me.Syakai3.AutoSize = True
        Me.Syakai3.BackColor = System.Drawing.Color.Transparent
        Me.Syakai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Syakai3.Location = New System.Drawing.Point(286, 32)
        Me.Syakai3.Name = "Syakai3"
        Me.Syakai3.Size = New System.Drawing.Size(17, 72)
        Me.Syakai3.TabIndex = 64
        Me.Syakai3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現"
        '
        'Syakai4
        '
        Me.Syakai4.AutoSize = True
        Me.Syakai4.BackColor = System.Drawing.Color.Transparent
        Me.Syakai4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Syakai4.Location = New System.Drawing.Point(309, 32)
        Me.Syakai4.Name = "Syakai4"
        Me.Syakai4.Size = New System.Drawing.Size(17, 72)
        Me.Syakai4.TabIndex = 65
        Me.Syakai4.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解"
        '
        'Syakai
        '
        Me.Syakai.AutoSize = True
        Me.Syakai.BackColor = System.Drawing.Color.Transparent
        Me.Syakai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Syakai.Location = New System.Drawing.Point(259, 11)
        Me.Syakai.Name = "Syakai"
        Me.Syakai.Size = New System.Drawing.Size(50, 15)
        Me.Syakai.TabIndex = 66
        Me.Syakai.Text = "社　会"
        '
        'Panel56
        '
        Me.Panel56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel56.Location = New System.Drawing.Point(418, 9)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(5, 98)
        Me.Panel56.TabIndex = 58
        '
        'Panel55
        '
        Me.Panel55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel55.Location = New System.Drawing.Point(326, 9)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(5, 98)
        Me.Panel55.TabIndex = 61
        '
        'Panel47
        '
        Me.Panel47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel47.Location = New System.Drawing.Point(668, 9)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(5, 98)
        Me.Panel47.TabIndex = 59
        '
        'Panel46
        '
        Me.Panel46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel46.Location = New System.Drawing.Point(578, 9)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(5, 98)
        Me.Panel46.TabIndex = 58
        '
        'Panel45
        '
        Me.Panel45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel45.Location = New System.Drawing.Point(510, 9)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(5, 98)
        Me.Panel45.TabIndex = 57
        '
        'Panel44
        '
        Me.Panel44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel44.Location = New System.Drawing.Point(235, 9)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(5, 98)
        Me.Panel44.TabIndex = 56
        '
        'Pn_line1
        '
        Me.Pn_line1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Pn_line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Pn_line1.Location = New System.Drawing.Point(117, 9)
        Me.Pn_line1.Name = "Pn_line1"
        Me.Pn_line1.Size = New System.Drawing.Size(5, 98)
        Me.Pn_line1.TabIndex = 55
        '
        'Kokugo4
        '
        Me.Kokugo4.AutoSize = True
        Me.Kokugo4.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo4.Location = New System.Drawing.Point(195, 33)
        Me.Kokugo4.Name = "Kokugo4"
        Me.Kokugo4.Size = New System.Drawing.Size(17, 72)
        Me.Kokugo4.TabIndex = 26
        Me.Kokugo4.Text = "読" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "む" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "力"
        '
        'Kokugo1
        '
        Me.Kokugo1.AutoSize = True
        Me.Kokugo1.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo1.Location = New System.Drawing.Point(126, 33)
        Me.Kokugo1.Name = "Kokugo1"
        Me.Kokugo1.Size = New System.Drawing.Size(17, 72)
        Me.Kokugo1.TabIndex = 13
        Me.Kokugo1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Kokugo2
        '
        Me.Kokugo2.AutoSize = True
        Me.Kokugo2.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo2.Location = New System.Drawing.Point(149, 33)
        Me.Kokugo2.Name = "Kokugo2"
        Me.Kokugo2.Size = New System.Drawing.Size(17, 72)
        Me.Kokugo2.TabIndex = 15
        Me.Kokugo2.Text = "話" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "す" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "聞" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "力"
        '
        'Kokugo3
        '
        Me.Kokugo3.AutoSize = True
        Me.Kokugo3.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo3.Location = New System.Drawing.Point(172, 33)
        Me.Kokugo3.Name = "Kokugo3"
        Me.Kokugo3.Size = New System.Drawing.Size(17, 72)
        Me.Kokugo3.TabIndex = 25
        Me.Kokugo3.Text = "書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "く" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "力"
        '
        'Kokugo5
        '
        Me.Kokugo5.AutoSize = True
        Me.Kokugo5.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo5.Location = New System.Drawing.Point(218, 33)
        Me.Kokugo5.Name = "Kokugo5"
        Me.Kokugo5.Size = New System.Drawing.Size(17, 72)
        Me.Kokugo5.TabIndex = 27
        Me.Kokugo5.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能"
        '
        'Kokugo
        '
        Me.Kokugo.AutoSize = True
        Me.Kokugo.BackColor = System.Drawing.Color.Transparent
        Me.Kokugo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kokugo.Location = New System.Drawing.Point(156, 11)
        Me.Kokugo.Name = "Kokugo"
        Me.Kokugo.Size = New System.Drawing.Size(50, 15)
        Me.Kokugo.TabIndex = 28
        Me.Kokugo.Text = "国　語"
        '
        'Sansuu1
        '
        Me.Sansuu1.AutoSize = True
        Me.Sansuu1.BackColor = System.Drawing.Color.Transparent
        Me.Sansuu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sansuu1.Location = New System.Drawing.Point(334, 32)
        Me.Sansuu1.Name = "Sansuu1"
        Me.Sansuu1.Size = New System.Drawing.Size(17, 72)
        Me.Sansuu1.TabIndex = 29
        Me.Sansuu1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Sansuu2
        '
        Me.Sansuu2.AutoSize = True
        Me.Sansuu2.BackColor = System.Drawing.Color.Transparent
        Me.Sansuu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sansuu2.Location = New System.Drawing.Point(357, 32)
        Me.Sansuu2.Name = "Sansuu2"
        Me.Sansuu2.Size = New System.Drawing.Size(17, 72)
        Me.Sansuu2.TabIndex = 30
        Me.Sansuu2.Text = "数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "学" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "思" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考"
        '
        'Sansuu3
        '
        Me.Sansuu3.AutoSize = True
        Me.Sansuu3.BackColor = System.Drawing.Color.Transparent
        Me.Sansuu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sansuu3.Location = New System.Drawing.Point(380, 32)
        Me.Sansuu3.Name = "Sansuu3"
        Me.Sansuu3.Size = New System.Drawing.Size(17, 72)
        Me.Sansuu3.TabIndex = 31
        Me.Sansuu3.Text = "表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理"
        '
        'Sansuu4
        '
        Me.Sansuu4.AutoSize = True
        Me.Sansuu4.BackColor = System.Drawing.Color.Transparent
        Me.Sansuu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sansuu4.Location = New System.Drawing.Point(403, 32)
        Me.Sansuu4.Name = "Sansuu4"
        Me.Sansuu4.Size = New System.Drawing.Size(17, 72)
        Me.Sansuu4.TabIndex = 32
        Me.Sansuu4.Text = "知" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "識" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "解"
        '
        'Sansuu
        '
        Me.Sansuu.AutoSize = True
        Me.Sansuu.BackColor = System.Drawing.Color.Transparent
        Me.Sansuu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sansuu.Location = New System.Drawing.Point(351, 11)
        Me.Sansuu.Name = "Sansuu"
        Me.Sansuu.Size = New System.Drawing.Size(50, 15)
        Me.Sansuu.TabIndex = 34
        Me.Sansuu.Text = "算　数"
        '
        'Seikatsu1
        '
        Me.Seikatsu1.AutoSize = True
        Me.Seikatsu1.BackColor = System.Drawing.Color.Transparent
        Me.Seikatsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Seikatsu1.Location = New System.Drawing.Point(516, 33)
        Me.Seikatsu1.Name = "Seikatsu1"
        Me.Seikatsu1.Size = New System.Drawing.Size(17, 72)
        Me.Seikatsu1.TabIndex = 35
        Me.Seikatsu1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Seikatsu2
        '
        Me.Seikatsu2.AutoSize = True
        Me.Seikatsu2.BackColor = System.Drawing.Color.Transparent
        Me.Seikatsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Seikatsu2.Location = New System.Drawing.Point(539, 33)
        Me.Seikatsu2.Name = "Seikatsu2"
        Me.Seikatsu2.Size = New System.Drawing.Size(17, 72)
        Me.Seikatsu2.TabIndex = 36
        Me.Seikatsu2.Text = "思" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "考" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "判" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "断"
        '
        'Seikatsu3
        '
        Me.Seikatsu3.AutoSize = True
        Me.Seikatsu3.BackColor = System.Drawing.Color.Transparent
        Me.Seikatsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Seikatsu3.Location = New System.Drawing.Point(562, 33)
        Me.Seikatsu3.Name = "Seikatsu3"
        Me.Seikatsu3.Size = New System.Drawing.Size(17, 72)
        Me.Seikatsu3.TabIndex = 37
        Me.Seikatsu3.Text = "環" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "境" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "自" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "気" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "付"
        '
        'Seikatsu
        '
        Me.Seikatsu.AutoSize = True
        Me.Seikatsu.BackColor = System.Drawing.Color.Transparent
        Me.Seikatsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Seikatsu.Location = New System.Drawing.Point(521, 12)
        Me.Seikatsu.Name = "Seikatsu"
        Me.Seikatsu.Size = New System.Drawing.Size(50, 15)
        Me.Seikatsu.TabIndex = 39
        Me.Seikatsu.Text = "生　活"
        '
        'Ongaku1
        '
        Me.Ongaku1.AutoSize = True
        Me.Ongaku1.BackColor = System.Drawing.Color.Transparent
        Me.Ongaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ongaku1.Location = New System.Drawing.Point(584, 33)
        Me.Ongaku1.Name = "Ongaku1"
        Me.Ongaku1.Size = New System.Drawing.Size(17, 72)
        Me.Ongaku1.TabIndex = 40
        Me.Ongaku1.Text = "関" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "心" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "欲" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'Ongaku2
        '
        Me.Ongaku2.AutoSize = True
        Me.Ongaku2.BackColor = System.Drawing.Color.Transparent
        Me.Ongaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ongaku2.Location = New System.Drawing.Point(607, 33)
        Me.Ongaku2.Name = "Ongaku2"
        Me.Ongaku2.Size = New System.Drawing.Size(17, 72)
        Me.Ongaku2.TabIndex = 41
        Me.Ongaku2.Text = "表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "工" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "夫"
        '
        'Ongaku3
        '
        Me.Ongaku3.AutoSize = True
        Me.Ongaku3.BackColor = System.Drawing.Color.Transparent
        Me.Ongaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ongaku3.Location = New System.Drawing.Point(630, 33)
        Me.Ongaku3.Name = "Ongaku3"
        Me.Ongaku3.Size = New System.Drawing.Size(17, 72)
        Me.Ongaku3.TabIndex = 42
        Me.Ongaku3.Text = "技" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "能"
        '
        'Ongaku4
        '
        Me.Ongaku4.AutoSize = True
        Me.Ongaku4.BackColor = System.Drawing.Color.Transparent
        Me.Ongaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ongaku4.Location = New System.Drawing.Point(653, 33)
        Me.Ongaku4.Name = "Ongaku4"
        Me.Ongaku4.Size = New System.Drawing.Size(17, 72)
        Me.Ongaku4.TabIndex = 43
        Me.Ongaku4.Text = "鑑" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "賞"
        '
        'Ongaku
        '
        Me.Ongaku.AutoSize = True
        Me.Ongaku.BackColor = System.Drawing.Color.Transparent
        Me.Ongaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Ongaku.Location = New System.Drawing.Point(601, 12)
        Me.Ongaku.Name = "Ongaku"
        Me.Ongaku.Size = New System.Drawing.Size(50, 15)
        Me.Ongaku.TabIndex = 44
        Me.Ongaku.Text = "音　楽"
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line8.Location = New System.Drawing.Point(761, 0)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(5, 1087)
        Me.Line8.TabIndex = 104
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line9.Location = New System.Drawing.Point(853, 0)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(5, 1087)
        Me.Line9.TabIndex = 105
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Silver
        Me.Panel11.Location = New System.Drawing.Point(0, 949)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(960, 5)
        Me.Panel11.TabIndex = 103
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Silver
        Me.Panel10.Location = New System.Drawing.Point(0, 814)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(960, 5)
        Me.Panel10.TabIndex = 102
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Silver
        Me.Panel9.Location = New System.Drawing.Point(0, 679)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(960, 5)
        Me.Panel9.TabIndex = 101
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Silver
        Me.Panel8.Location = New System.Drawing.Point(0, 543)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(960, 5)
        Me.Panel8.TabIndex = 101
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Silver
        Me.Panel7.Location = New System.Drawing.Point(0, 408)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(960, 5)
        Me.Panel7.TabIndex = 101
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Silver
        Me.Panel6.Location = New System.Drawing.Point(0, 271)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(960, 5)
        Me.Panel6.TabIndex = 101
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Location = New System.Drawing.Point(0, 135)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(960, 5)
        Me.Panel5.TabIndex = 100
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line6.Location = New System.Drawing.Point(578, 0)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(5, 1087)
        Me.Line6.TabIndex = 96
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line5.Location = New System.Drawing.Point(510, 0)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(5, 1087)
        Me.Line5.TabIndex = 95
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line7.Location = New System.Drawing.Point(668, 0)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(5, 1087)
        Me.Line7.TabIndex = 99
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line4.Location = New System.Drawing.Point(418, 0)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(5, 1087)
        Me.Line4.TabIndex = 94
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line3.Location = New System.Drawing.Point(326, 0)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(5, 1087)
        Me.Line3.TabIndex = 93
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line2.Location = New System.Drawing.Point(235, 0)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(5, 1087)
        Me.Line2.TabIndex = 92
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line1.Location = New System.Drawing.Point(117, 0)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(5, 1087)
        Me.Line1.TabIndex = 91
        '
        'P_Name40
        '
        Me.P_Name40.Controls.Add(Me.Lbl40Tai_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Tai_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Kate_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Tai_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Tai_1)
        Me.P_Name40.Controls.Add(Me.Lbl40Zu_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Kate_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Kate_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Kate_1)
        Me.P_Name40.Controls.Add(Me.Lbl40Zu_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Zu_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Zu_1)
        Me.P_Name40.Controls.Add(Me.Lbl40On_4)
        Me.P_Name40.Controls.Add(Me.Lbl40On_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Sei_3)
        Me.P_Name40.Controls.Add(Me.Lbl40On_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Rika_4)
        Me.P_Name40.Controls.Add(Me.Lbl40On_1)
        Me.P_Name40.Controls.Add(Me.Lbl40Sei_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Sei_1)
        Me.P_Name40.Controls.Add(Me.Lbl40Rika_3)
        Me.P_Name40.Controls.Add(Me.Lbl40San_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Rika_2)
        Me.P_Name40.Controls.Add(Me.Lbl40San_1)
        Me.P_Name40.Controls.Add(Me.Lbl40Rika_1)
        Me.P_Name40.Controls.Add(Me.Lbl40San_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Sya_2)
        Me.P_Name40.Controls.Add(Me.Lbl40San_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Sya_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Koku_4)
        Me.P_Name40.Controls.Add(Me.Lbl40Sya_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Sya_1)
        Me.P_Name40.Controls.Add(Me.Name40)
        Me.P_Name40.Controls.Add(Me.Lbl40Koku_5)
        Me.P_Name40.Controls.Add(Me.Lbl40Koku_3)
        Me.P_Name40.Controls.Add(Me.Lbl40Koku_2)
        Me.P_Name40.Controls.Add(Me.Lbl40Koku_1)
        Me.P_Name40.Location = New System.Drawing.Point(2, 1062)
        Me.P_Name40.Name = "P_Name40"
        Me.P_Name40.Size = New System.Drawing.Size(960, 21)
        Me.P_Name40.TabIndex = 90
        '
        'Lbl40Tai_2
        '
        Me.Lbl40Tai_2.AutoSize = True
        Me.Lbl40Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl40Tai_2.Name = "Lbl40Tai_2"
    End Sub

End Class
