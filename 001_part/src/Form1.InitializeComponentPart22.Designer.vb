Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'Lbl11Tai_4
        '
        Me.Lbl11Tai_4.TabIndex = 106
        Me.Lbl11Tai_4.Text = "B"
        '
        'Lbl11Kate_3
        '
        Me.Lbl11Kate_3.AutoSize = True
        Me.Lbl11Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl11Kate_3.Name = "Lbl11Kate_3"
        Me.Lbl11Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kate_3.TabIndex = 110
        Me.Lbl11Kate_3.Text = "B"
        '
        'Lbl11Tai_3
        '
        Me.Lbl11Tai_3.AutoSize = True
        Me.Lbl11Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl11Tai_3.Name = "Lbl11Tai_3"
        Me.Lbl11Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Tai_3.TabIndex = 105
        Me.Lbl11Tai_3.Text = "B"
        '
        'Lbl11Tai_1
        '
        Me.Lbl11Tai_1.AutoSize = True
        Me.Lbl11Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl11Tai_1.Name = "Lbl11Tai_1"
        Me.Lbl11Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Tai_1.TabIndex = 107
        Me.Lbl11Tai_1.Text = "B"
        '
        'Lbl11Zu_4
        '
        Me.Lbl11Zu_4.AutoSize = True
        Me.Lbl11Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl11Zu_4.Name = "Lbl11Zu_4"
        Me.Lbl11Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Zu_4.TabIndex = 102
        Me.Lbl11Zu_4.Text = "B"
        '
        'Lbl11Kate_4
        '
        Me.Lbl11Kate_4.AutoSize = True
        Me.Lbl11Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl11Kate_4.Name = "Lbl11Kate_4"
        Me.Lbl11Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kate_4.TabIndex = 103
        Me.Lbl11Kate_4.Text = "B"
        '
        'Lbl11Kate_2
        '
        Me.Lbl11Kate_2.AutoSize = True
        Me.Lbl11Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl11Kate_2.Name = "Lbl11Kate_2"
        Me.Lbl11Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kate_2.TabIndex = 108
        Me.Lbl11Kate_2.Text = "B"
        '
        'Lbl11Kate_1
        '
        Me.Lbl11Kate_1.AutoSize = True
        Me.Lbl11Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl11Kate_1.Name = "Lbl11Kate_1"
        Me.Lbl11Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kate_1.TabIndex = 104
        Me.Lbl11Kate_1.Text = "B"
        '
        'Lbl11Zu_3
        '
        Me.Lbl11Zu_3.AutoSize = True
        Me.Lbl11Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl11Zu_3.Name = "Lbl11Zu_3"
        Me.Lbl11Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Zu_3.TabIndex = 101
        Me.Lbl11Zu_3.Text = "B"
        '
        'Lbl11Zu_2
        '
        Me.Lbl11Zu_2.AutoSize = True
        Me.Lbl11Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl11Zu_2.Name = "Lbl11Zu_2"
        Me.Lbl11Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Zu_2.TabIndex = 100
        Me.Lbl11Zu_2.Text = "B"
        '
        'Lbl11Zu_1
        '
        Me.Lbl11Zu_1.AutoSize = True
        Me.Lbl11Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl11Zu_1.Name = "Lbl11Zu_1"
        Me.Lbl11Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Zu_1.TabIndex = 99
        Me.Lbl11Zu_1.Text = "B"
        '
        'Lbl11On_4
        '
        Me.Lbl11On_4.AutoSize = True
        Me.Lbl11On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl11On_4.Name = "Lbl11On_4"
        Me.Lbl11On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11On_4.TabIndex = 98
        Me.Lbl11On_4.Text = "B"
        '
        'Lbl11On_3
        '
        Me.Lbl11On_3.AutoSize = True
        Me.Lbl11On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl11On_3.Name = "Lbl11On_3"
        Me.Lbl11On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11On_3.TabIndex = 40
        Me.Lbl11On_3.Text = "B"
        '
        'Lbl11Sei_3
        '
        Me.Lbl11Sei_3.AutoSize = True
        Me.Lbl11Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl11Sei_3.Name = "Lbl11Sei_3"
        Me.Lbl11Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sei_3.TabIndex = 41
        Me.Lbl11Sei_3.Text = "B"
        '
        'Lbl11On_2
        '
        Me.Lbl11On_2.AutoSize = True
        Me.Lbl11On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl11On_2.Name = "Lbl11On_2"
        Me.Lbl11On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11On_2.TabIndex = 35
        Me.Lbl11On_2.Text = "B"
        '
        'Lbl11Rika_4
        '
        Me.Lbl11Rika_4.AutoSize = True
        Me.Lbl11Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl11Rika_4.Name = "Lbl11Rika_4"
        Me.Lbl11Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Rika_4.TabIndex = 29
        Me.Lbl11Rika_4.Text = "B"
        '
        'Lbl11On_1
        '
        Me.Lbl11On_1.AutoSize = True
        Me.Lbl11On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl11On_1.Name = "Lbl11On_1"
        Me.Lbl11On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11On_1.TabIndex = 30
        Me.Lbl11On_1.Text = "B"
        '
        'Lbl11Sei_2
        '
        Me.Lbl11Sei_2.AutoSize = True
        Me.Lbl11Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl11Sei_2.Name = "Lbl11Sei_2"
        Me.Lbl11Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sei_2.TabIndex = 37
        Me.Lbl11Sei_2.Text = "B"
        '
        'Lbl11Sei_1
        '
        Me.Lbl11Sei_1.AutoSize = True
        Me.Lbl11Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl11Sei_1.Name = "Lbl11Sei_1"
        Me.Lbl11Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sei_1.TabIndex = 32
        Me.Lbl11Sei_1.Text = "B"
        '
        'Lbl11Rika_3
        '
        Me.Lbl11Rika_3.AutoSize = True
        Me.Lbl11Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl11Rika_3.Name = "Lbl11Rika_3"
        Me.Lbl11Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Rika_3.TabIndex = 28
        Me.Lbl11Rika_3.Text = "B"
        '
        'Lbl11San_4
        '
        Me.Lbl11San_4.AutoSize = True
        Me.Lbl11San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl11San_4.Name = "Lbl11San_4"
        Me.Lbl11San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11San_4.TabIndex = 28
        Me.Lbl11San_4.Text = "B"
        '
        'Lbl11Rika_2
        '
        Me.Lbl11Rika_2.AutoSize = True
        Me.Lbl11Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl11Rika_2.Name = "Lbl11Rika_2"
        Me.Lbl11Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Rika_2.TabIndex = 27
        Me.Lbl11Rika_2.Text = "B"
        '
        'Lbl11San_1
        '
        Me.Lbl11San_1.AutoSize = True
        Me.Lbl11San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl11San_1.Name = "Lbl11San_1"
        Me.Lbl11San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11San_1.TabIndex = 28
        Me.Lbl11San_1.Text = "B"
        '
        'Lbl11Rika_1
        '
        Me.Lbl11Rika_1.AutoSize = True
        Me.Lbl11Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl11Rika_1.Name = "Lbl11Rika_1"
        Me.Lbl11Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Rika_1.TabIndex = 26
        Me.Lbl11Rika_1.Text = "B"
        '
        'Lbl11San_3
        '
        Me.Lbl11San_3.AutoSize = True
        Me.Lbl11San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl11San_3.Name = "Lbl11San_3"
        Me.Lbl11San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11San_3.TabIndex = 27
        Me.Lbl11San_3.Text = "B"
        '
        'Lbl11Sya_2
        '
        Me.Lbl11Sya_2.AutoSize = True
        Me.Lbl11Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl11Sya_2.Name = "Lbl11Sya_2"
        Me.Lbl11Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sya_2.TabIndex = 28
        Me.Lbl11Sya_2.Text = "B"
        '
        'Lbl11San_2
        '
        Me.Lbl11San_2.AutoSize = True
        Me.Lbl11San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl11San_2.Name = "Lbl11San_2"
        Me.Lbl11San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11San_2.TabIndex = 26
        Me.Lbl11San_2.Text = "B"
        '
        'Lbl11Sya_4
        '
        Me.Lbl11Sya_4.AutoSize = True
        Me.Lbl11Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl11Sya_4.Name = "Lbl11Sya_4"
        Me.Lbl11Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sya_4.TabIndex = 27
        Me.Lbl11Sya_4.Text = "B"
        '
        'Lbl11Koku_4
        '
        Me.Lbl11Koku_4.AutoSize = True
        Me.Lbl11Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl11Koku_4.Name = "Lbl11Koku_4"
        Me.Lbl11Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Koku_4.TabIndex = 25
        Me.Lbl11Koku_4.Text = "B"
        '
        'Lbl11Sya_3
        '
        Me.Lbl11Sya_3.AutoSize = True
        Me.Lbl11Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl11Sya_3.Name = "Lbl11Sya_3"
        Me.Lbl11Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sya_3.TabIndex = 26
        Me.Lbl11Sya_3.Text = "B"
        '
        'Lbl11Sya_1
        '
        Me.Lbl11Sya_1.AutoSize = True
        Me.Lbl11Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl11Sya_1.Name = "Lbl11Sya_1"
        Me.Lbl11Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Sya_1.TabIndex = 27
        Me.Lbl11Sya_1.Text = "B"
        '
        'Name11
        '
        Me.Name11.AutoSize = True
        Me.Name11.Location = New System.Drawing.Point(3, 6)
        Me.Name11.Name = "Name11"
        Me.Name11.Size = New System.Drawing.Size(46, 12)
        Me.Name11.TabIndex = 12
        Me.Name11.Text = "Name11"
        '
        'Lbl11Koku_5
        '
        Me.Lbl11Koku_5.AutoSize = True
        Me.Lbl11Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl11Koku_5.Name = "Lbl11Koku_5"
        Me.Lbl11Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Koku_5.TabIndex = 26
        Me.Lbl11Koku_5.Text = "B"
        '
        'Lbl11Koku_3
        '
        Me.Lbl11Koku_3.AutoSize = True
        Me.Lbl11Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl11Koku_3.Name = "Lbl11Koku_3"
        Me.Lbl11Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Koku_3.TabIndex = 24
        Me.Lbl11Koku_3.Text = "B"
        '
        'Lbl11Koku_2
        '
        Me.Lbl11Koku_2.AutoSize = True
        Me.Lbl11Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl11Koku_2.Name = "Lbl11Koku_2"
        Me.Lbl11Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Koku_2.TabIndex = 16
        Me.Lbl11Koku_2.Text = "B"
        '
        'Lbl11Koku_1
        '
        Me.Lbl11Koku_1.AutoSize = True
        Me.Lbl11Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl11Koku_1.Name = "Lbl11Koku_1"
        Me.Lbl11Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Koku_1.TabIndex = 14
        Me.Lbl11Koku_1.Text = "B"
        '
        'P_Name14
        '
        Me.P_Name14.Controls.Add(Me.Lbl14Tai_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Tai_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Kate_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Tai_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Tai_1)
        Me.P_Name14.Controls.Add(Me.Lbl14Zu_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Kate_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Kate_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Kate_1)
        Me.P_Name14.Controls.Add(Me.Lbl14Zu_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Zu_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Zu_1)
        Me.P_Name14.Controls.Add(Me.Lbl14On_4)
        Me.P_Name14.Controls.Add(Me.Lbl14On_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Sei_3)
        Me.P_Name14.Controls.Add(Me.Lbl14On_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Rika_4)
        Me.P_Name14.Controls.Add(Me.Lbl14On_1)
        Me.P_Name14.Controls.Add(Me.Lbl14Sei_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Sei_1)
        Me.P_Name14.Controls.Add(Me.Lbl14Rika_3)
        Me.P_Name14.Controls.Add(Me.Lbl14San_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Rika_2)
        Me.P_Name14.Controls.Add(Me.Lbl14San_1)
        Me.P_Name14.Controls.Add(Me.Lbl14Rika_1)
        Me.P_Name14.Controls.Add(Me.Lbl14San_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Sya_2)
        Me.P_Name14.Controls.Add(Me.Lbl14San_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Sya_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Koku_4)
        Me.P_Name14.Controls.Add(Me.Lbl14Sya_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Sya_1)
        Me.P_Name14.Controls.Add(Me.Name14)
        Me.P_Name14.Controls.Add(Me.Lbl14Koku_5)
        Me.P_Name14.Controls.Add(Me.Lbl14Koku_3)
        Me.P_Name14.Controls.Add(Me.Lbl14Koku_2)
        Me.P_Name14.Controls.Add(Me.Lbl14Koku_1)
        Me.P_Name14.Location = New System.Drawing.Point(2, 359)
        Me.P_Name14.Name = "P_Name14"
        Me.P_Name14.Size = New System.Drawing.Size(960, 21)
        Me.P_Name14.TabIndex = 68
        '
        'Lbl14Tai_2
        '
        Me.Lbl14Tai_2.AutoSize = True
        Me.Lbl14Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl14Tai_2.Name = "Lbl14Tai_2"
        Me.Lbl14Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Tai_2.TabIndex = 110
        Me.Lbl14Tai_2.Text = "B"
        '
        'Lbl14Tai_4
        '
        Me.Lbl14Tai_4.AutoSize = True
        Me.Lbl14Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl14Tai_4.Name = "Lbl14Tai_4"
        Me.Lbl14Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Tai_4.TabIndex = 107
        Me.Lbl14Tai_4.Text = "B"
        '
        'Lbl14Kate_3
        '
        Me.Lbl14Kate_3.AutoSize = True
        Me.Lbl14Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl14Kate_3.Name = "Lbl14Kate_3"
        Me.Lbl14Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kate_3.TabIndex = 111
        Me.Lbl14Kate_3.Text = "B"
        '
        'Lbl14Tai_3
        '
        Me.Lbl14Tai_3.AutoSize = True
        Me.Lbl14Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl14Tai_3.Name = "Lbl14Tai_3"
        Me.Lbl14Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Tai_3.TabIndex = 106
        Me.Lbl14Tai_3.Text = "B"
        '
        'Lbl14Tai_1
        '
        Me.Lbl14Tai_1.AutoSize = True
        Me.Lbl14Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl14Tai_1.Name = "Lbl14Tai_1"
        Me.Lbl14Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Tai_1.TabIndex = 108
        Me.Lbl14Tai_1.Text = "B"
        '
        'Lbl14Zu_4
        '
        Me.Lbl14Zu_4.AutoSize = True
        Me.Lbl14Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl14Zu_4.Name = "Lbl14Zu_4"
        Me.Lbl14Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Zu_4.TabIndex = 103
        Me.Lbl14Zu_4.Text = "B"
        '
        'Lbl14Kate_4
        '
        Me.Lbl14Kate_4.AutoSize = True
        Me.Lbl14Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl14Kate_4.Name = "Lbl14Kate_4"
        Me.Lbl14Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kate_4.TabIndex = 104
        Me.Lbl14Kate_4.Text = "B"
        '
        'Lbl14Kate_2
        '
        Me.Lbl14Kate_2.AutoSize = True
        Me.Lbl14Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl14Kate_2.Name = "Lbl14Kate_2"
        Me.Lbl14Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kate_2.TabIndex = 109
        Me.Lbl14Kate_2.Text = "B"
        '
        'Lbl14Kate_1
        '
        Me.Lbl14Kate_1.AutoSize = True
        Me.Lbl14Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl14Kate_1.Name = "Lbl14Kate_1"
        Me.Lbl14Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kate_1.TabIndex = 105
        Me.Lbl14Kate_1.Text = "B"
        '
        'Lbl14Zu_3
        '
        Me.Lbl14Zu_3.AutoSize = True
        Me.Lbl14Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl14Zu_3.Name = "Lbl14Zu_3"
        Me.Lbl14Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Zu_3.TabIndex = 102
        Me.Lbl14Zu_3.Text = "B"
        '
        'Lbl14Zu_2
        '
        Me.Lbl14Zu_2.AutoSize = True
        Me.Lbl14Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl14Zu_2.Name = "Lbl14Zu_2"
        Me.Lbl14Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Zu_2.TabIndex = 101
        Me.Lbl14Zu_2.Text = "B"
        '
        'Lbl14Zu_1
        '
        Me.Lbl14Zu_1.AutoSize = True
        Me.Lbl14Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl14Zu_1.Name = "Lbl14Zu_1"
        Me.Lbl14Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Zu_1.TabIndex = 100
        Me.Lbl14Zu_1.Text = "B"
        '
        'Lbl14On_4
        '
        Me.Lbl14On_4.AutoSize = True
        Me.Lbl14On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl14On_4.Name = "Lbl14On_4"
        Me.Lbl14On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14On_4.TabIndex = 99
        Me.Lbl14On_4.Text = "B"
        '
        'Lbl14On_3
        '
        Me.Lbl14On_3.AutoSize = True
        Me.Lbl14On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl14On_3.Name = "Lbl14On_3"
        Me.Lbl14On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14On_3.TabIndex = 40
        Me.Lbl14On_3.Text = "B"
        '
        'Lbl14Sei_3
        '
        Me.Lbl14Sei_3.AutoSize = True
        Me.Lbl14Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl14Sei_3.Name = "Lbl14Sei_3"
        Me.Lbl14Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sei_3.TabIndex = 41
        Me.Lbl14Sei_3.Text = "B"
        '
        'Lbl14On_2
        '
        Me.Lbl14On_2.AutoSize = True
        Me.Lbl14On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl14On_2.Name = "Lbl14On_2"
        Me.Lbl14On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14On_2.TabIndex = 35
        Me.Lbl14On_2.Text = "B"
        '
        'Lbl14Rika_4
        '
        Me.Lbl14Rika_4.AutoSize = True
        Me.Lbl14Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl14Rika_4.Name = "Lbl14Rika_4"
        Me.Lbl14Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Rika_4.TabIndex = 29
        Me.Lbl14Rika_4.Text = "B"
        '
        'Lbl14On_1
        '
        Me.Lbl14On_1.AutoSize = True
        Me.Lbl14On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl14On_1.Name = "Lbl14On_1"
        Me.Lbl14On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14On_1.TabIndex = 30
        Me.Lbl14On_1.Text = "B"
        '
        'Lbl14Sei_2
        '
        Me.Lbl14Sei_2.AutoSize = True
        Me.Lbl14Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl14Sei_2.Name = "Lbl14Sei_2"
        Me.Lbl14Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sei_2.TabIndex = 37
        Me.Lbl14Sei_2.Text = "B"
        '
        'Lbl14Sei_1
        '
        Me.Lbl14Sei_1.AutoSize = True
        Me.Lbl14Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl14Sei_1.Name = "Lbl14Sei_1"
        Me.Lbl14Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sei_1.TabIndex = 32
        Me.Lbl14Sei_1.Text = "B"
        '
        'Lbl14Rika_3
        '
        Me.Lbl14Rika_3.AutoSize = True
        Me.Lbl14Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl14Rika_3.Name = "Lbl14Rika_3"
        Me.Lbl14Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Rika_3.TabIndex = 28
        Me.Lbl14Rika_3.Text = "B"
        '
        'Lbl14San_4
        '
        Me.Lbl14San_4.AutoSize = True
        Me.Lbl14San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl14San_4.Name = "Lbl14San_4"
        Me.Lbl14San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14San_4.TabIndex = 28
        Me.Lbl14San_4.Text = "B"
        '
        'Lbl14Rika_2
        '
        Me.Lbl14Rika_2.AutoSize = True
        Me.Lbl14Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl14Rika_2.Name = "Lbl14Rika_2"
        Me.Lbl14Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Rika_2.TabIndex = 27
        Me.Lbl14Rika_2.Text = "B"
        '
        'Lbl14San_1
        '
        Me.Lbl14San_1.AutoSize = True
        Me.Lbl14San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl14San_1.Name = "Lbl14San_1"
        Me.Lbl14San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14San_1.TabIndex = 28
        Me.Lbl14San_1.Text = "B"
        '
        'Lbl14Rika_1
        '
        Me.Lbl14Rika_1.AutoSize = True
        Me.Lbl14Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl14Rika_1.Name = "Lbl14Rika_1"
        Me.Lbl14Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Rika_1.TabIndex = 26
        Me.Lbl14Rika_1.Text = "B"
        '
        'Lbl14San_3
        '
        Me.Lbl14San_3.AutoSize = True
        Me.Lbl14San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl14San_3.Name = "Lbl14San_3"
        Me.Lbl14San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14San_3.TabIndex = 27
        Me.Lbl14San_3.Text = "B"
        '
        'Lbl14Sya_2
        '
        Me.Lbl14Sya_2.AutoSize = True
        Me.Lbl14Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl14Sya_2.Name = "Lbl14Sya_2"
        Me.Lbl14Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sya_2.TabIndex = 28
        Me.Lbl14Sya_2.Text = "B"
        '
        'Lbl14San_2
        '
        Me.Lbl14San_2.AutoSize = True
        Me.Lbl14San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl14San_2.Name = "Lbl14San_2"
        Me.Lbl14San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14San_2.TabIndex = 26
        Me.Lbl14San_2.Text = "B"
        '
        'Lbl14Sya_4
        '
        Me.Lbl14Sya_4.AutoSize = True
        Me.Lbl14Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl14Sya_4.Name = "Lbl14Sya_4"
        Me.Lbl14Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sya_4.TabIndex = 27
        Me.Lbl14Sya_4.Text = "B"
        '
        'Lbl14Koku_4
        '
        Me.Lbl14Koku_4.AutoSize = True
        Me.Lbl14Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl14Koku_4.Name = "Lbl14Koku_4"
        Me.Lbl14Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Koku_4.TabIndex = 25
        Me.Lbl14Koku_4.Text = "B"
        '
        'Lbl14Sya_3
        '
        Me.Lbl14Sya_3.AutoSize = True
        Me.Lbl14Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl14Sya_3.Name = "Lbl14Sya_3"
        Me.Lbl14Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sya_3.TabIndex = 26
        Me.Lbl14Sya_3.Text = "B"
        '
        'Lbl14Sya_1
        '
        Me.Lbl14Sya_1.AutoSize = True
        Me.Lbl14Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl14Sya_1.Name = "Lbl14Sya_1"
        Me.Lbl14Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Sya_1.TabIndex = 27
        Me.Lbl14Sya_1.Text = "B"
        '
        'Name14
        '
        Me.Name14.AutoSize = True
        Me.Name14.Location = New System.Drawing.Point(3, 6)
        Me.Name14.Name = "Name14"
        Me.Name14.Size = New System.Drawing.Size(46, 12)
        Me.Name14.TabIndex = 12
        Me.Name14.Text = "Name14"
        '
        'Lbl14Koku_5
        '
        Me.Lbl14Koku_5.AutoSize = True
        Me.Lbl14Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl14Koku_5.Name = "Lbl14Koku_5"
        Me.Lbl14Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Koku_5.TabIndex = 26
        Me.Lbl14Koku_5.Text = "B"
        '
        'Lbl14Koku_3
        '
        Me.Lbl14Koku_3.AutoSize = True
        Me.Lbl14Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl14Koku_3.Name = "Lbl14Koku_3"
        Me.Lbl14Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Koku_3.TabIndex = 24
        Me.Lbl14Koku_3.Text = "B"
        '
        'Lbl14Koku_2
        '
        Me.Lbl14Koku_2.AutoSize = True
        Me.Lbl14Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl14Koku_2.Name = "Lbl14Koku_2"
        Me.Lbl14Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Koku_2.TabIndex = 16
        Me.Lbl14Koku_2.Text = "B"
        '
        'Lbl14Koku_1
        '
        Me.Lbl14Koku_1.AutoSize = True
        Me.Lbl14Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl14Koku_1.Name = "Lbl14Koku_1"
        Me.Lbl14Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Koku_1.TabIndex = 14
        Me.Lbl14Koku_1.Text = "B"
        '
        'P_Name15
        '
        Me.P_Name15.Controls.Add(Me.Lbl15Tai_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Tai_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Kate_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Tai_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Tai_1)
        Me.P_Name15.Controls.Add(Me.Lbl15Zu_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Kate_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Kate_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Kate_1)
        Me.P_Name15.Controls.Add(Me.Lbl15Zu_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Zu_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Zu_1)
        Me.P_Name15.Controls.Add(Me.Lbl15On_4)
        Me.P_Name15.Controls.Add(Me.Lbl15On_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Sei_3)
        Me.P_Name15.Controls.Add(Me.Lbl15On_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Rika_4)
        Me.P_Name15.Controls.Add(Me.Lbl15On_1)
        Me.P_Name15.Controls.Add(Me.Lbl15Sei_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Sei_1)
        Me.P_Name15.Controls.Add(Me.Lbl15Rika_3)
        Me.P_Name15.Controls.Add(Me.Lbl15San_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Rika_2)
        Me.P_Name15.Controls.Add(Me.Lbl15San_1)
        Me.P_Name15.Controls.Add(Me.Lbl15Rika_1)
        Me.P_Name15.Controls.Add(Me.Lbl15San_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Sya_2)
        Me.P_Name15.Controls.Add(Me.Lbl15San_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Sya_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Koku_4)
        Me.P_Name15.Controls.Add(Me.Lbl15Sya_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Sya_1)
        Me.P_Name15.Controls.Add(Me.Name15)
        Me.P_Name15.Controls.Add(Me.Lbl15Koku_5)
        Me.P_Name15.Controls.Add(Me.Lbl15Koku_3)
        Me.P_Name15.Controls.Add(Me.Lbl15Koku_2)
        Me.P_Name15.Controls.Add(Me.Lbl15Koku_1)
        Me.P_Name15.Location = New System.Drawing.Point(2, 386)
        Me.P_Name15.Name = "P_Name15"
        Me.P_Name15.Size = New System.Drawing.Size(960, 21)
        Me.P_Name15.TabIndex = 63
        '
        'Lbl15Tai_2
        '
        Me.Lbl15Tai_2.AutoSize = True
        Me.Lbl15Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl15Tai_2.Name = "Lbl15Tai_2"
        Me.Lbl15Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Tai_2.TabIndex = 110
        Me.Lbl15Tai_2.Text = "B"
        '
        'Lbl15Tai_4
        '
        Me.Lbl15Tai_4.AutoSize = True
        Me.Lbl15Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl15Tai_4.Name = "Lbl15Tai_4"
        Me.Lbl15Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Tai_4.TabIndex = 107
        Me.Lbl15Tai_4.Text = "B"
        '
        'Lbl15Kate_3
        '
        Me.Lbl15Kate_3.AutoSize = True
        Me.Lbl15Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl15Kate_3.Name = "Lbl15Kate_3"
        Me.Lbl15Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kate_3.TabIndex = 111
        Me.Lbl15Kate_3.Text = "B"
        '
        'Lbl15Tai_3
        '
        Me.Lbl15Tai_3.AutoSize = True
        Me.Lbl15Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl15Tai_3.Name = "Lbl15Tai_3"
        Me.Lbl15Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Tai_3.TabIndex = 106
        Me.Lbl15Tai_3.Text = "B"
        '
        'Lbl15Tai_1
        '
        Me.Lbl15Tai_1.AutoSize = True
        Me.Lbl15Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl15Tai_1.Name = "Lbl15Tai_1"
        Me.Lbl15Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Tai_1.TabIndex = 108
        Me.Lbl15Tai_1.Text = "B"
        '
        'Lbl15Zu_4
        '
        Me.Lbl15Zu_4.AutoSize = True
        Me.Lbl15Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl15Zu_4.Name = "Lbl15Zu_4"
        Me.Lbl15Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Zu_4.TabIndex = 103
        Me.Lbl15Zu_4.Text = "B"
        '
        'Lbl15Kate_4
        '
        Me.Lbl15Kate_4.AutoSize = True
        Me.Lbl15Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl15Kate_4.Name = "Lbl15Kate_4"
        Me.Lbl15Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kate_4.TabIndex = 104
        Me.Lbl15Kate_4.Text = "B"
        '
        'Lbl15Kate_2
        '
        Me.Lbl15Kate_2.AutoSize = True
        Me.Lbl15Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl15Kate_2.Name = "Lbl15Kate_2"
        Me.Lbl15Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kate_2.TabIndex = 109
        Me.Lbl15Kate_2.Text = "B"
        '
        'Lbl15Kate_1
        '
        Me.Lbl15Kate_1.AutoSize = True
        Me.Lbl15Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl15Kate_1.Name = "Lbl15Kate_1"
        Me.Lbl15Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kate_1.TabIndex = 105
        Me.Lbl15Kate_1.Text = "B"
        '
        'Lbl15Zu_3
        '
        Me.Lbl15Zu_3.AutoSize = True
        Me.Lbl15Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl15Zu_3.Name = "Lbl15Zu_3"
        Me.Lbl15Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Zu_3.TabIndex = 102
        Me.Lbl15Zu_3.Text = "B"
        '
        'Lbl15Zu_2
        '
        Me.Lbl15Zu_2.AutoSize = True
        Me.Lbl15Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl15Zu_2.Name = "Lbl15Zu_2"
        Me.Lbl15Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Zu_2.TabIndex = 101
        Me.Lbl15Zu_2.Text = "B"
        '
        'Lbl15Zu_1
        '
        Me.Lbl15Zu_1.AutoSize = True
        Me.Lbl15Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl15Zu_1.Name = "Lbl15Zu_1"
        Me.Lbl15Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Zu_1.TabIndex = 100
        Me.Lbl15Zu_1.Text = "B"
        '
        'Lbl15On_4
        '
        Me.Lbl15On_4.AutoSize = True
        Me.Lbl15On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl15On_4.Name = "Lbl15On_4"
        Me.Lbl15On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15On_4.TabIndex = 99
        Me.Lbl15On_4.Text = "B"
        '
        'Lbl15On_3
        '
        Me.Lbl15On_3.AutoSize = True
        Me.Lbl15On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl15On_3.Name = "Lbl15On_3"
        Me.Lbl15On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15On_3.TabIndex = 40
        Me.Lbl15On_3.Text = "B"
        '
        'Lbl15Sei_3
        '
        Me.Lbl15Sei_3.AutoSize = True
        Me.Lbl15Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl15Sei_3.Name = "Lbl15Sei_3"
        Me.Lbl15Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sei_3.TabIndex = 41
        Me.Lbl15Sei_3.Text = "B"
        '
        'Lbl15On_2
        '
        Me.Lbl15On_2.AutoSize = True
        Me.Lbl15On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl15On_2.Name = "Lbl15On_2"
    End Sub

End Class
