Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Lbl38Koku_4
        '
        Me.Lbl38Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl38Koku_4.Name = "Lbl38Koku_4"
        Me.Lbl38Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Koku_4.TabIndex = 25
        Me.Lbl38Koku_4.Text = "B"
        '
        'Lbl38Sya_3
        '
        Me.Lbl38Sya_3.AutoSize = True
        Me.Lbl38Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl38Sya_3.Name = "Lbl38Sya_3"
        Me.Lbl38Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sya_3.TabIndex = 26
        Me.Lbl38Sya_3.Text = "B"
        '
        'Lbl38Sya_1
        '
        Me.Lbl38Sya_1.AutoSize = True
        Me.Lbl38Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl38Sya_1.Name = "Lbl38Sya_1"
        Me.Lbl38Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sya_1.TabIndex = 27
        Me.Lbl38Sya_1.Text = "B"
        '
        'Name38
        '
        Me.Name38.AutoSize = True
        Me.Name38.Location = New System.Drawing.Point(3, 6)
        Me.Name38.Name = "Name38"
        Me.Name38.Size = New System.Drawing.Size(46, 12)
        Me.Name38.TabIndex = 12
        Me.Name38.Text = "Name38"
        '
        'Lbl38Koku_5
        '
        Me.Lbl38Koku_5.AutoSize = True
        Me.Lbl38Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl38Koku_5.Name = "Lbl38Koku_5"
        Me.Lbl38Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Koku_5.TabIndex = 26
        Me.Lbl38Koku_5.Text = "B"
        '
        'Lbl38Koku_3
        '
        Me.Lbl38Koku_3.AutoSize = True
        Me.Lbl38Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl38Koku_3.Name = "Lbl38Koku_3"
        Me.Lbl38Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Koku_3.TabIndex = 24
        Me.Lbl38Koku_3.Text = "B"
        '
        'Lbl38Koku_2
        '
        Me.Lbl38Koku_2.AutoSize = True
        Me.Lbl38Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl38Koku_2.Name = "Lbl38Koku_2"
        Me.Lbl38Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Koku_2.TabIndex = 16
        Me.Lbl38Koku_2.Text = "B"
        '
        'Lbl38Koku_1
        '
        Me.Lbl38Koku_1.AutoSize = True
        Me.Lbl38Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl38Koku_1.Name = "Lbl38Koku_1"
        Me.Lbl38Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Koku_1.TabIndex = 14
        Me.Lbl38Koku_1.Text = "B"
        '
        'P_Name34
        '
        Me.P_Name34.Controls.Add(Me.Lbl34Tai_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Tai_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Kate_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Tai_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Tai_1)
        Me.P_Name34.Controls.Add(Me.Lbl34Zu_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Kate_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Kate_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Kate_1)
        Me.P_Name34.Controls.Add(Me.Lbl34Zu_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Zu_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Zu_1)
        Me.P_Name34.Controls.Add(Me.Lbl34On_4)
        Me.P_Name34.Controls.Add(Me.Lbl34On_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Sei_3)
        Me.P_Name34.Controls.Add(Me.Lbl34On_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Rika_4)
        Me.P_Name34.Controls.Add(Me.Lbl34On_1)
        Me.P_Name34.Controls.Add(Me.Lbl34Sei_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Sei_1)
        Me.P_Name34.Controls.Add(Me.Lbl34Rika_3)
        Me.P_Name34.Controls.Add(Me.Lbl34San_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Rika_2)
        Me.P_Name34.Controls.Add(Me.Lbl34San_1)
        Me.P_Name34.Controls.Add(Me.Lbl34Rika_1)
        Me.P_Name34.Controls.Add(Me.Lbl34San_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Sya_2)
        Me.P_Name34.Controls.Add(Me.Lbl34San_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Sya_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Koku_4)
        Me.P_Name34.Controls.Add(Me.Lbl34Sya_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Sya_1)
        Me.P_Name34.Controls.Add(Me.Name34)
        Me.P_Name34.Controls.Add(Me.Lbl34Koku_5)
        Me.P_Name34.Controls.Add(Me.Lbl34Koku_3)
        Me.P_Name34.Controls.Add(Me.Lbl34Koku_2)
        Me.P_Name34.Controls.Add(Me.Lbl34Koku_1)
        Me.P_Name34.Location = New System.Drawing.Point(2, 900)
        Me.P_Name34.Name = "P_Name34"
        Me.P_Name34.Size = New System.Drawing.Size(960, 21)
        Me.P_Name34.TabIndex = 84
        '
        'Lbl34Tai_2
        '
        Me.Lbl34Tai_2.AutoSize = True
        Me.Lbl34Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl34Tai_2.Name = "Lbl34Tai_2"
        Me.Lbl34Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Tai_2.TabIndex = 112
        Me.Lbl34Tai_2.Text = "B"
        '
        'Lbl34Tai_4
        '
        Me.Lbl34Tai_4.AutoSize = True
        Me.Lbl34Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl34Tai_4.Name = "Lbl34Tai_4"
        Me.Lbl34Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Tai_4.TabIndex = 109
        Me.Lbl34Tai_4.Text = "B"
        '
        'Lbl34Kate_3
        '
        Me.Lbl34Kate_3.AutoSize = True
        Me.Lbl34Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl34Kate_3.Name = "Lbl34Kate_3"
        Me.Lbl34Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kate_3.TabIndex = 113
        Me.Lbl34Kate_3.Text = "B"
        '
        'Lbl34Tai_3
        '
        Me.Lbl34Tai_3.AutoSize = True
        Me.Lbl34Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl34Tai_3.Name = "Lbl34Tai_3"
        Me.Lbl34Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Tai_3.TabIndex = 108
        Me.Lbl34Tai_3.Text = "B"
        '
        'Lbl34Tai_1
        '
        Me.Lbl34Tai_1.AutoSize = True
        Me.Lbl34Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl34Tai_1.Name = "Lbl34Tai_1"
        Me.Lbl34Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Tai_1.TabIndex = 110
        Me.Lbl34Tai_1.Text = "B"
        '
        'Lbl34Zu_4
        '
        Me.Lbl34Zu_4.AutoSize = True
        Me.Lbl34Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl34Zu_4.Name = "Lbl34Zu_4"
        Me.Lbl34Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Zu_4.TabIndex = 105
        Me.Lbl34Zu_4.Text = "B"
        '
        'Lbl34Kate_4
        '
        Me.Lbl34Kate_4.AutoSize = True
        Me.Lbl34Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl34Kate_4.Name = "Lbl34Kate_4"
        Me.Lbl34Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kate_4.TabIndex = 106
        Me.Lbl34Kate_4.Text = "B"
        '
        'Lbl34Kate_2
        '
        Me.Lbl34Kate_2.AutoSize = True
        Me.Lbl34Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl34Kate_2.Name = "Lbl34Kate_2"
        Me.Lbl34Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kate_2.TabIndex = 111
        Me.Lbl34Kate_2.Text = "B"
        '
        'Lbl34Kate_1
        '
        Me.Lbl34Kate_1.AutoSize = True
        Me.Lbl34Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl34Kate_1.Name = "Lbl34Kate_1"
        Me.Lbl34Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kate_1.TabIndex = 107
        Me.Lbl34Kate_1.Text = "B"
        '
        'Lbl34Zu_3
        '
        Me.Lbl34Zu_3.AutoSize = True
        Me.Lbl34Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl34Zu_3.Name = "Lbl34Zu_3"
        Me.Lbl34Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Zu_3.TabIndex = 104
        Me.Lbl34Zu_3.Text = "B"
        '
        'Lbl34Zu_2
        '
        Me.Lbl34Zu_2.AutoSize = True
        Me.Lbl34Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl34Zu_2.Name = "Lbl34Zu_2"
        Me.Lbl34Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Zu_2.TabIndex = 103
        Me.Lbl34Zu_2.Text = "B"
        '
        'Lbl34Zu_1
        '
        Me.Lbl34Zu_1.AutoSize = True
        Me.Lbl34Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl34Zu_1.Name = "Lbl34Zu_1"
        Me.Lbl34Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Zu_1.TabIndex = 102
        Me.Lbl34Zu_1.Text = "B"
        '
        'Lbl34On_4
        '
        Me.Lbl34On_4.AutoSize = True
        Me.Lbl34On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl34On_4.Name = "Lbl34On_4"
        Me.Lbl34On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34On_4.TabIndex = 101
        Me.Lbl34On_4.Text = "B"
        '
        'Lbl34On_3
        '
        Me.Lbl34On_3.AutoSize = True
        Me.Lbl34On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl34On_3.Name = "Lbl34On_3"
        Me.Lbl34On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34On_3.TabIndex = 40
        Me.Lbl34On_3.Text = "B"
        '
        'Lbl34Sei_3
        '
        Me.Lbl34Sei_3.AutoSize = True
        Me.Lbl34Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl34Sei_3.Name = "Lbl34Sei_3"
        Me.Lbl34Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sei_3.TabIndex = 41
        Me.Lbl34Sei_3.Text = "B"
        '
        'Lbl34On_2
        '
        Me.Lbl34On_2.AutoSize = True
        Me.Lbl34On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl34On_2.Name = "Lbl34On_2"
        Me.Lbl34On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34On_2.TabIndex = 35
        Me.Lbl34On_2.Text = "B"
        '
        'Lbl34Rika_4
        '
        Me.Lbl34Rika_4.AutoSize = True
        Me.Lbl34Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl34Rika_4.Name = "Lbl34Rika_4"
        Me.Lbl34Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Rika_4.TabIndex = 29
        Me.Lbl34Rika_4.Text = "B"
        '
        'Lbl34On_1
        '
        Me.Lbl34On_1.AutoSize = True
        Me.Lbl34On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl34On_1.Name = "Lbl34On_1"
        Me.Lbl34On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34On_1.TabIndex = 30
        Me.Lbl34On_1.Text = "B"
        '
        'Lbl34Sei_2
        '
        Me.Lbl34Sei_2.AutoSize = True
        Me.Lbl34Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl34Sei_2.Name = "Lbl34Sei_2"
        Me.Lbl34Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sei_2.TabIndex = 37
        Me.Lbl34Sei_2.Text = "B"
        '
        'Lbl34Sei_1
        '
        Me.Lbl34Sei_1.AutoSize = True
        Me.Lbl34Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl34Sei_1.Name = "Lbl34Sei_1"
        Me.Lbl34Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sei_1.TabIndex = 32
        Me.Lbl34Sei_1.Text = "B"
        '
        'Lbl34Rika_3
        '
        Me.Lbl34Rika_3.AutoSize = True
        Me.Lbl34Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl34Rika_3.Name = "Lbl34Rika_3"
        Me.Lbl34Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Rika_3.TabIndex = 28
        Me.Lbl34Rika_3.Text = "B"
        '
        'Lbl34San_4
        '
        Me.Lbl34San_4.AutoSize = True
        Me.Lbl34San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl34San_4.Name = "Lbl34San_4"
        Me.Lbl34San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34San_4.TabIndex = 28
        Me.Lbl34San_4.Text = "B"
        '
        'Lbl34Rika_2
        '
        Me.Lbl34Rika_2.AutoSize = True
        Me.Lbl34Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl34Rika_2.Name = "Lbl34Rika_2"
        Me.Lbl34Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Rika_2.TabIndex = 27
        Me.Lbl34Rika_2.Text = "B"
        '
        'Lbl34San_1
        '
        Me.Lbl34San_1.AutoSize = True
        Me.Lbl34San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl34San_1.Name = "Lbl34San_1"
        Me.Lbl34San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34San_1.TabIndex = 28
        Me.Lbl34San_1.Text = "B"
        '
        'Lbl34Rika_1
        '
        Me.Lbl34Rika_1.AutoSize = True
        Me.Lbl34Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl34Rika_1.Name = "Lbl34Rika_1"
        Me.Lbl34Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Rika_1.TabIndex = 26
        Me.Lbl34Rika_1.Text = "B"
        '
        'Lbl34San_3
        '
        Me.Lbl34San_3.AutoSize = True
        Me.Lbl34San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl34San_3.Name = "Lbl34San_3"
        Me.Lbl34San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34San_3.TabIndex = 27
        Me.Lbl34San_3.Text = "B"
        '
        'Lbl34Sya_2
        '
        Me.Lbl34Sya_2.AutoSize = True
        Me.Lbl34Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl34Sya_2.Name = "Lbl34Sya_2"
        Me.Lbl34Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sya_2.TabIndex = 28
        Me.Lbl34Sya_2.Text = "B"
        '
        'Lbl34San_2
        '
        Me.Lbl34San_2.AutoSize = True
        Me.Lbl34San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl34San_2.Name = "Lbl34San_2"
        Me.Lbl34San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34San_2.TabIndex = 26
        Me.Lbl34San_2.Text = "B"
        '
        'Lbl34Sya_4
        '
        Me.Lbl34Sya_4.AutoSize = True
        Me.Lbl34Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl34Sya_4.Name = "Lbl34Sya_4"
        Me.Lbl34Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sya_4.TabIndex = 27
        Me.Lbl34Sya_4.Text = "B"
        '
        'Lbl34Koku_4
        '
        Me.Lbl34Koku_4.AutoSize = True
        Me.Lbl34Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl34Koku_4.Name = "Lbl34Koku_4"
        Me.Lbl34Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Koku_4.TabIndex = 25
        Me.Lbl34Koku_4.Text = "B"
        '
        'Lbl34Sya_3
        '
        Me.Lbl34Sya_3.AutoSize = True
        Me.Lbl34Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl34Sya_3.Name = "Lbl34Sya_3"
        Me.Lbl34Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sya_3.TabIndex = 26
        Me.Lbl34Sya_3.Text = "B"
        '
        'Lbl34Sya_1
        '
        Me.Lbl34Sya_1.AutoSize = True
        Me.Lbl34Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl34Sya_1.Name = "Lbl34Sya_1"
        Me.Lbl34Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Sya_1.TabIndex = 27
        Me.Lbl34Sya_1.Text = "B"
        '
        'Name34
        '
        Me.Name34.AutoSize = True
        Me.Name34.Location = New System.Drawing.Point(3, 6)
        Me.Name34.Name = "Name34"
        Me.Name34.Size = New System.Drawing.Size(46, 12)
        Me.Name34.TabIndex = 12
        Me.Name34.Text = "Name34"
        '
        'Lbl34Koku_5
        '
        Me.Lbl34Koku_5.AutoSize = True
        Me.Lbl34Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl34Koku_5.Name = "Lbl34Koku_5"
        Me.Lbl34Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Koku_5.TabIndex = 26
        Me.Lbl34Koku_5.Text = "B"
        '
        'Lbl34Koku_3
        '
        Me.Lbl34Koku_3.AutoSize = True
        Me.Lbl34Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl34Koku_3.Name = "Lbl34Koku_3"
        Me.Lbl34Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Koku_3.TabIndex = 24
        Me.Lbl34Koku_3.Text = "B"
        '
        'Lbl34Koku_2
        '
        Me.Lbl34Koku_2.AutoSize = True
        Me.Lbl34Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl34Koku_2.Name = "Lbl34Koku_2"
        Me.Lbl34Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Koku_2.TabIndex = 16
        Me.Lbl34Koku_2.Text = "B"
        '
        'Lbl34Koku_1
        '
        Me.Lbl34Koku_1.AutoSize = True
        Me.Lbl34Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl34Koku_1.Name = "Lbl34Koku_1"
        Me.Lbl34Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Koku_1.TabIndex = 14
        Me.Lbl34Koku_1.Text = "B"
        '
        'P_Name37
        '
        Me.P_Name37.Controls.Add(Me.Lbl37Tai_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Tai_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Kate_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Tai_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Tai_1)
        Me.P_Name37.Controls.Add(Me.Lbl37Zu_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Kate_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Kate_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Kate_1)
        Me.P_Name37.Controls.Add(Me.Lbl37Zu_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Zu_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Zu_1)
        Me.P_Name37.Controls.Add(Me.Lbl37On_4)
        Me.P_Name37.Controls.Add(Me.Lbl37On_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Sei_3)
        Me.P_Name37.Controls.Add(Me.Lbl37On_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Rika_4)
        Me.P_Name37.Controls.Add(Me.Lbl37On_1)
        Me.P_Name37.Controls.Add(Me.Lbl37Sei_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Sei_1)
        Me.P_Name37.Controls.Add(Me.Lbl37Rika_3)
        Me.P_Name37.Controls.Add(Me.Lbl37San_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Rika_2)
        Me.P_Name37.Controls.Add(Me.Lbl37San_1)
        Me.P_Name37.Controls.Add(Me.Lbl37Rika_1)
        Me.P_Name37.Controls.Add(Me.Lbl37San_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Sya_2)
        Me.P_Name37.Controls.Add(Me.Lbl37San_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Sya_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Koku_4)
        Me.P_Name37.Controls.Add(Me.Lbl37Sya_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Sya_1)
        Me.P_Name37.Controls.Add(Me.Name37)
        Me.P_Name37.Controls.Add(Me.Lbl37Koku_5)
        Me.P_Name37.Controls.Add(Me.Lbl37Koku_3)
        Me.P_Name37.Controls.Add(Me.Lbl37Koku_2)
        Me.P_Name37.Controls.Add(Me.Lbl37Koku_1)
        Me.P_Name37.Location = New System.Drawing.Point(2, 981)
        Me.P_Name37.Name = "P_Name37"
        Me.P_Name37.Size = New System.Drawing.Size(960, 21)
        Me.P_Name37.TabIndex = 87
        '
        'Lbl37Tai_2
        '
        Me.Lbl37Tai_2.AutoSize = True
        Me.Lbl37Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl37Tai_2.Name = "Lbl37Tai_2"
        Me.Lbl37Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Tai_2.TabIndex = 114
        Me.Lbl37Tai_2.Text = "B"
        '
        'Lbl37Tai_4
        '
        Me.Lbl37Tai_4.AutoSize = True
        Me.Lbl37Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl37Tai_4.Name = "Lbl37Tai_4"
        Me.Lbl37Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Tai_4.TabIndex = 111
        Me.Lbl37Tai_4.Text = "B"
        '
        'Lbl37Kate_3
        '
        Me.Lbl37Kate_3.AutoSize = True
        Me.Lbl37Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl37Kate_3.Name = "Lbl37Kate_3"
        Me.Lbl37Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kate_3.TabIndex = 115
        Me.Lbl37Kate_3.Text = "B"
        '
        'Lbl37Tai_3
        '
        Me.Lbl37Tai_3.AutoSize = True
        Me.Lbl37Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl37Tai_3.Name = "Lbl37Tai_3"
        Me.Lbl37Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Tai_3.TabIndex = 110
        Me.Lbl37Tai_3.Text = "B"
        '
        'Lbl37Tai_1
        '
        Me.Lbl37Tai_1.AutoSize = True
        Me.Lbl37Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl37Tai_1.Name = "Lbl37Tai_1"
        Me.Lbl37Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Tai_1.TabIndex = 112
        Me.Lbl37Tai_1.Text = "B"
        '
        'Lbl37Zu_4
        '
        Me.Lbl37Zu_4.AutoSize = True
        Me.Lbl37Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl37Zu_4.Name = "Lbl37Zu_4"
        Me.Lbl37Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Zu_4.TabIndex = 107
        Me.Lbl37Zu_4.Text = "B"
        '
        'Lbl37Kate_4
        '
        Me.Lbl37Kate_4.AutoSize = True
        Me.Lbl37Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl37Kate_4.Name = "Lbl37Kate_4"
        Me.Lbl37Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kate_4.TabIndex = 108
        Me.Lbl37Kate_4.Text = "B"
        '
        'Lbl37Kate_2
        '
        Me.Lbl37Kate_2.AutoSize = True
        Me.Lbl37Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl37Kate_2.Name = "Lbl37Kate_2"
        Me.Lbl37Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kate_2.TabIndex = 113
        Me.Lbl37Kate_2.Text = "B"
        '
        'Lbl37Kate_1
        '
        Me.Lbl37Kate_1.AutoSize = True
        Me.Lbl37Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl37Kate_1.Name = "Lbl37Kate_1"
        Me.Lbl37Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kate_1.TabIndex = 109
        Me.Lbl37Kate_1.Text = "B"
        '
        'Lbl37Zu_3
        '
        Me.Lbl37Zu_3.AutoSize = True
        Me.Lbl37Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl37Zu_3.Name = "Lbl37Zu_3"
        Me.Lbl37Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Zu_3.TabIndex = 106
        Me.Lbl37Zu_3.Text = "B"
        '
        'Lbl37Zu_2
        '
        Me.Lbl37Zu_2.AutoSize = True
        Me.Lbl37Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl37Zu_2.Name = "Lbl37Zu_2"
        Me.Lbl37Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Zu_2.TabIndex = 105
        Me.Lbl37Zu_2.Text = "B"
        '
        'Lbl37Zu_1
        '
        Me.Lbl37Zu_1.AutoSize = True
        Me.Lbl37Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl37Zu_1.Name = "Lbl37Zu_1"
        Me.Lbl37Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Zu_1.TabIndex = 104
        Me.Lbl37Zu_1.Text = "B"
        '
        'Lbl37On_4
        '
        Me.Lbl37On_4.AutoSize = True
        Me.Lbl37On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl37On_4.Name = "Lbl37On_4"
        Me.Lbl37On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37On_4.TabIndex = 103
        Me.Lbl37On_4.Text = "B"
        '
        'Lbl37On_3
        '
        Me.Lbl37On_3.AutoSize = True
        Me.Lbl37On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl37On_3.Name = "Lbl37On_3"
        Me.Lbl37On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37On_3.TabIndex = 40
        Me.Lbl37On_3.Text = "B"
        '
        'Lbl37Sei_3
        '
        Me.Lbl37Sei_3.AutoSize = True
        Me.Lbl37Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl37Sei_3.Name = "Lbl37Sei_3"
        Me.Lbl37Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sei_3.TabIndex = 41
        Me.Lbl37Sei_3.Text = "B"
        '
        'Lbl37On_2
        '
        Me.Lbl37On_2.AutoSize = True
        Me.Lbl37On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl37On_2.Name = "Lbl37On_2"
        Me.Lbl37On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37On_2.TabIndex = 35
        Me.Lbl37On_2.Text = "B"
        '
        'Lbl37Rika_4
        '
        Me.Lbl37Rika_4.AutoSize = True
        Me.Lbl37Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl37Rika_4.Name = "Lbl37Rika_4"
        Me.Lbl37Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Rika_4.TabIndex = 29
        Me.Lbl37Rika_4.Text = "B"
        '
        'Lbl37On_1
        '
        Me.Lbl37On_1.AutoSize = True
        Me.Lbl37On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl37On_1.Name = "Lbl37On_1"
        Me.Lbl37On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37On_1.TabIndex = 30
        Me.Lbl37On_1.Text = "B"
        '
        'Lbl37Sei_2
        '
        Me.Lbl37Sei_2.AutoSize = True
        Me.Lbl37Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl37Sei_2.Name = "Lbl37Sei_2"
        Me.Lbl37Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sei_2.TabIndex = 37
        Me.Lbl37Sei_2.Text = "B"
        '
        'Lbl37Sei_1
        '
        Me.Lbl37Sei_1.AutoSize = True
        Me.Lbl37Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl37Sei_1.Name = "Lbl37Sei_1"
        Me.Lbl37Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sei_1.TabIndex = 32
        Me.Lbl37Sei_1.Text = "B"
        '
        'Lbl37Rika_3
        '
        Me.Lbl37Rika_3.AutoSize = True
        Me.Lbl37Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl37Rika_3.Name = "Lbl37Rika_3"
        Me.Lbl37Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Rika_3.TabIndex = 28
        Me.Lbl37Rika_3.Text = "B"
        '
        'Lbl37San_4
        '
        Me.Lbl37San_4.AutoSize = True
        Me.Lbl37San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl37San_4.Name = "Lbl37San_4"
        Me.Lbl37San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37San_4.TabIndex = 28
        Me.Lbl37San_4.Text = "B"
        '
        'Lbl37Rika_2
        '
        Me.Lbl37Rika_2.AutoSize = True
        Me.Lbl37Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl37Rika_2.Name = "Lbl37Rika_2"
        Me.Lbl37Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Rika_2.TabIndex = 27
        Me.Lbl37Rika_2.Text = "B"
        '
        'Lbl37San_1
        '
        Me.Lbl37San_1.AutoSize = True
        Me.Lbl37San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl37San_1.Name = "Lbl37San_1"
        Me.Lbl37San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37San_1.TabIndex = 28
        Me.Lbl37San_1.Text = "B"
        '
        'Lbl37Rika_1
        '
        Me.Lbl37Rika_1.AutoSize = True
        Me.Lbl37Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl37Rika_1.Name = "Lbl37Rika_1"
        Me.Lbl37Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Rika_1.TabIndex = 26
        Me.Lbl37Rika_1.Text = "B"
        '
        'Lbl37San_3
        '
        Me.Lbl37San_3.AutoSize = True
        Me.Lbl37San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl37San_3.Name = "Lbl37San_3"
        Me.Lbl37San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37San_3.TabIndex = 27
        Me.Lbl37San_3.Text = "B"
        '
        'Lbl37Sya_2
        '
        Me.Lbl37Sya_2.AutoSize = True
        Me.Lbl37Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl37Sya_2.Name = "Lbl37Sya_2"
        Me.Lbl37Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sya_2.TabIndex = 28
        Me.Lbl37Sya_2.Text = "B"
        '
        'Lbl37San_2
        '
        Me.Lbl37San_2.AutoSize = True
        Me.Lbl37San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl37San_2.Name = "Lbl37San_2"
        Me.Lbl37San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37San_2.TabIndex = 26
        Me.Lbl37San_2.Text = "B"
        '
        'Lbl37Sya_4
        '
        Me.Lbl37Sya_4.AutoSize = True
        Me.Lbl37Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl37Sya_4.Name = "Lbl37Sya_4"
        Me.Lbl37Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sya_4.TabIndex = 27
        Me.Lbl37Sya_4.Text = "B"
        '
        'Lbl37Koku_4
        '
        Me.Lbl37Koku_4.AutoSize = True
        Me.Lbl37Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl37Koku_4.Name = "Lbl37Koku_4"
        Me.Lbl37Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Koku_4.TabIndex = 25
        Me.Lbl37Koku_4.Text = "B"
        '
        'Lbl37Sya_3
        '
        Me.Lbl37Sya_3.AutoSize = True
        Me.Lbl37Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl37Sya_3.Name = "Lbl37Sya_3"
        Me.Lbl37Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sya_3.TabIndex = 26
        Me.Lbl37Sya_3.Text = "B"
        '
        'Lbl37Sya_1
        '
        Me.Lbl37Sya_1.AutoSize = True
        Me.Lbl37Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl37Sya_1.Name = "Lbl37Sya_1"
        Me.Lbl37Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Sya_1.TabIndex = 27
        Me.Lbl37Sya_1.Text = "B"
        '
        'Name37
        '
        Me.Name37.AutoSize = True
        Me.Name37.Location = New System.Drawing.Point(3, 6)
        Me.Name37.Name = "Name37"
        Me.Name37.Size = New System.Drawing.Size(46, 12)
        Me.Name37.TabIndex = 12
        Me.Name37.Text = "Name37"
        '
        'Lbl37Koku_5
        '
        Me.Lbl37Koku_5.AutoSize = True
        Me.Lbl37Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl37Koku_5.Name = "Lbl37Koku_5"
        Me.Lbl37Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Koku_5.TabIndex = 26
        Me.Lbl37Koku_5.Text = "B"
        '
        'Lbl37Koku_3
        '
        Me.Lbl37Koku_3.AutoSize = True
        Me.Lbl37Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl37Koku_3.Name = "Lbl37Koku_3"
        Me.Lbl37Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Koku_3.TabIndex = 24
        Me.Lbl37Koku_3.Text = "B"
        '
        'Lbl37Koku_2
        '
        Me.Lbl37Koku_2.AutoSize = True
        Me.Lbl37Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl37Koku_2.Name = "Lbl37Koku_2"
        Me.Lbl37Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Koku_2.TabIndex = 16
        Me.Lbl37Koku_2.Text = "B"
        '
        'Lbl37Koku_1
        '
        Me.Lbl37Koku_1.AutoSize = True
        Me.Lbl37Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl37Koku_1.Name = "Lbl37Koku_1"
        Me.Lbl37Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Koku_1.TabIndex = 14
        Me.Lbl37Koku_1.Text = "B"
        '
        'P_Name33
        '
        Me.P_Name33.Controls.Add(Me.Lbl33Tai_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Tai_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Kate_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Tai_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Tai_1)
        Me.P_Name33.Controls.Add(Me.Lbl33Zu_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Kate_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Kate_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Kate_1)
        Me.P_Name33.Controls.Add(Me.Lbl33Zu_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Zu_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Zu_1)
        Me.P_Name33.Controls.Add(Me.Lbl33On_4)
        Me.P_Name33.Controls.Add(Me.Lbl33On_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Sei_3)
        Me.P_Name33.Controls.Add(Me.Lbl33On_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Rika_4)
        Me.P_Name33.Controls.Add(Me.Lbl33On_1)
        Me.P_Name33.Controls.Add(Me.Lbl33Sei_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Sei_1)
        Me.P_Name33.Controls.Add(Me.Lbl33Rika_3)
        Me.P_Name33.Controls.Add(Me.Lbl33San_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Rika_2)
        Me.P_Name33.Controls.Add(Me.Lbl33San_1)
        Me.P_Name33.Controls.Add(Me.Lbl33Rika_1)
        Me.P_Name33.Controls.Add(Me.Lbl33San_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Sya_2)
        Me.P_Name33.Controls.Add(Me.Lbl33San_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Sya_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Koku_4)
        Me.P_Name33.Controls.Add(Me.Lbl33Sya_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Sya_1)
        Me.P_Name33.Controls.Add(Me.Name33)
        Me.P_Name33.Controls.Add(Me.Lbl33Koku_5)
        Me.P_Name33.Controls.Add(Me.Lbl33Koku_3)
        Me.P_Name33.Controls.Add(Me.Lbl33Koku_2)
        Me.P_Name33.Controls.Add(Me.Lbl33Koku_1)
        Me.P_Name33.Location = New System.Drawing.Point(2, 873)
        Me.P_Name33.Name = "P_Name33"
        Me.P_Name33.Size = New System.Drawing.Size(960, 21)
        Me.P_Name33.TabIndex = 83
        '
        'Lbl33Tai_2
        '
        Me.Lbl33Tai_2.AutoSize = True
        Me.Lbl33Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl33Tai_2.Name = "Lbl33Tai_2"
    End Sub
End Class
