Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'Lbl25Sei_3
        '
        Me.Lbl25Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl25Sei_3.Name = "Lbl25Sei_3"
        Me.Lbl25Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sei_3.TabIndex = 41
        Me.Lbl25Sei_3.Text = "B"
        '
        'Lbl25On_2
        '
        Me.Lbl25On_2.AutoSize = True
        Me.Lbl25On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl25On_2.Name = "Lbl25On_2"
        Me.Lbl25On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25On_2.TabIndex = 35
        Me.Lbl25On_2.Text = "B"
        '
        'Lbl25Rika_4
        '
        Me.Lbl25Rika_4.AutoSize = True
        Me.Lbl25Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl25Rika_4.Name = "Lbl25Rika_4"
        Me.Lbl25Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Rika_4.TabIndex = 29
        Me.Lbl25Rika_4.Text = "B"
        '
        'Lbl25On_1
        '
        Me.Lbl25On_1.AutoSize = True
        Me.Lbl25On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl25On_1.Name = "Lbl25On_1"
        Me.Lbl25On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25On_1.TabIndex = 30
        Me.Lbl25On_1.Text = "B"
        '
        'Lbl25Sei_2
        '
        Me.Lbl25Sei_2.AutoSize = True
        Me.Lbl25Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl25Sei_2.Name = "Lbl25Sei_2"
        Me.Lbl25Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sei_2.TabIndex = 37
        Me.Lbl25Sei_2.Text = "B"
        '
        'Lbl25Sei_1
        '
        Me.Lbl25Sei_1.AutoSize = True
        Me.Lbl25Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl25Sei_1.Name = "Lbl25Sei_1"
        Me.Lbl25Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sei_1.TabIndex = 32
        Me.Lbl25Sei_1.Text = "B"
        '
        'Lbl25Rika_3
        '
        Me.Lbl25Rika_3.AutoSize = True
        Me.Lbl25Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl25Rika_3.Name = "Lbl25Rika_3"
        Me.Lbl25Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Rika_3.TabIndex = 28
        Me.Lbl25Rika_3.Text = "B"
        '
        'Lbl25San_4
        '
        Me.Lbl25San_4.AutoSize = True
        Me.Lbl25San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl25San_4.Name = "Lbl25San_4"
        Me.Lbl25San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25San_4.TabIndex = 28
        Me.Lbl25San_4.Text = "B"
        '
        'Lbl25Rika_2
        '
        Me.Lbl25Rika_2.AutoSize = True
        Me.Lbl25Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl25Rika_2.Name = "Lbl25Rika_2"
        Me.Lbl25Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Rika_2.TabIndex = 27
        Me.Lbl25Rika_2.Text = "B"
        '
        'Lbl25San_1
        '
        Me.Lbl25San_1.AutoSize = True
        Me.Lbl25San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl25San_1.Name = "Lbl25San_1"
        Me.Lbl25San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25San_1.TabIndex = 28
        Me.Lbl25San_1.Text = "B"
        '
        'Lbl25Rika_1
        '
        Me.Lbl25Rika_1.AutoSize = True
        Me.Lbl25Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl25Rika_1.Name = "Lbl25Rika_1"
        Me.Lbl25Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Rika_1.TabIndex = 26
        Me.Lbl25Rika_1.Text = "B"
        '
        'Lbl25San_3
        '
        Me.Lbl25San_3.AutoSize = True
        Me.Lbl25San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl25San_3.Name = "Lbl25San_3"
        Me.Lbl25San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25San_3.TabIndex = 27
        Me.Lbl25San_3.Text = "B"
        '
        'Lbl25Sya_2
        '
        Me.Lbl25Sya_2.AutoSize = True
        Me.Lbl25Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl25Sya_2.Name = "Lbl25Sya_2"
        Me.Lbl25Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sya_2.TabIndex = 28
        Me.Lbl25Sya_2.Text = "B"
        '
        'Lbl25San_2
        '
        Me.Lbl25San_2.AutoSize = True
        Me.Lbl25San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl25San_2.Name = "Lbl25San_2"
        Me.Lbl25San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25San_2.TabIndex = 26
        Me.Lbl25San_2.Text = "B"
        '
        'Lbl25Sya_4
        '
        Me.Lbl25Sya_4.AutoSize = True
        Me.Lbl25Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl25Sya_4.Name = "Lbl25Sya_4"
        Me.Lbl25Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sya_4.TabIndex = 27
        Me.Lbl25Sya_4.Text = "B"
        '
        'Lbl25Koku_4
        '
        Me.Lbl25Koku_4.AutoSize = True
        Me.Lbl25Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl25Koku_4.Name = "Lbl25Koku_4"
        Me.Lbl25Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Koku_4.TabIndex = 25
        Me.Lbl25Koku_4.Text = "B"
        '
        'Lbl25Sya_3
        '
        Me.Lbl25Sya_3.AutoSize = True
        Me.Lbl25Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl25Sya_3.Name = "Lbl25Sya_3"
        Me.Lbl25Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sya_3.TabIndex = 26
        Me.Lbl25Sya_3.Text = "B"
        '
        'Lbl25Sya_1
        '
        Me.Lbl25Sya_1.AutoSize = True
        Me.Lbl25Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl25Sya_1.Name = "Lbl25Sya_1"
        Me.Lbl25Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Sya_1.TabIndex = 27
        Me.Lbl25Sya_1.Text = "B"
        '
        'Name25
        '
        Me.Name25.AutoSize = True
        Me.Name25.Location = New System.Drawing.Point(3, 6)
        Me.Name25.Name = "Name25"
        Me.Name25.Size = New System.Drawing.Size(46, 12)
        Me.Name25.TabIndex = 12
        Me.Name25.Text = "Name25"
        '
        'Lbl25Koku_5
        '
        Me.Lbl25Koku_5.AutoSize = True
        Me.Lbl25Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl25Koku_5.Name = "Lbl25Koku_5"
        Me.Lbl25Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Koku_5.TabIndex = 26
        Me.Lbl25Koku_5.Text = "B"
        '
        'Lbl25Koku_3
        '
        Me.Lbl25Koku_3.AutoSize = True
        Me.Lbl25Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl25Koku_3.Name = "Lbl25Koku_3"
        Me.Lbl25Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Koku_3.TabIndex = 24
        Me.Lbl25Koku_3.Text = "B"
        '
        'Lbl25Koku_2
        '
        Me.Lbl25Koku_2.AutoSize = True
        Me.Lbl25Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl25Koku_2.Name = "Lbl25Koku_2"
        Me.Lbl25Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Koku_2.TabIndex = 16
        Me.Lbl25Koku_2.Text = "B"
        '
        'Lbl25Koku_1
        '
        Me.Lbl25Koku_1.AutoSize = True
        Me.Lbl25Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl25Koku_1.Name = "Lbl25Koku_1"
        Me.Lbl25Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Koku_1.TabIndex = 14
        Me.Lbl25Koku_1.Text = "B"
        '
        'P_Name5
        '
        Me.P_Name5.Controls.Add(Me.Lbl5Tai_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Tai_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Kate_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Tai_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Tai_1)
        Me.P_Name5.Controls.Add(Me.Lbl5Zu_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Kate_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Kate_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Kate_1)
        Me.P_Name5.Controls.Add(Me.Lbl5Zu_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Zu_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Zu_1)
        Me.P_Name5.Controls.Add(Me.Lbl5On_4)
        Me.P_Name5.Controls.Add(Me.Lbl5On_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Sei_3)
        Me.P_Name5.Controls.Add(Me.Lbl5On_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Rika_4)
        Me.P_Name5.Controls.Add(Me.Lbl5On_1)
        Me.P_Name5.Controls.Add(Me.Lbl5Sei_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Sei_1)
        Me.P_Name5.Controls.Add(Me.Lbl5Rika_3)
        Me.P_Name5.Controls.Add(Me.Lbl5San_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Rika_2)
        Me.P_Name5.Controls.Add(Me.Lbl5San_1)
        Me.P_Name5.Controls.Add(Me.Lbl5Rika_1)
        Me.P_Name5.Controls.Add(Me.Lbl5San_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Sya_2)
        Me.P_Name5.Controls.Add(Me.Lbl5San_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Sya_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Koku_4)
        Me.P_Name5.Controls.Add(Me.Lbl5Sya_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Sya_1)
        Me.P_Name5.Controls.Add(Me.Name5)
        Me.P_Name5.Controls.Add(Me.Lbl5Koku_5)
        Me.P_Name5.Controls.Add(Me.Lbl5Koku_3)
        Me.P_Name5.Controls.Add(Me.Lbl5Koku_2)
        Me.P_Name5.Controls.Add(Me.Lbl5Koku_1)
        Me.P_Name5.Location = New System.Drawing.Point(2, 114)
        Me.P_Name5.Name = "P_Name5"
        Me.P_Name5.Size = New System.Drawing.Size(960, 21)
        Me.P_Name5.TabIndex = 58
        '
        'Lbl5Tai_2
        '
        Me.Lbl5Tai_2.AutoSize = True
        Me.Lbl5Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl5Tai_2.Name = "Lbl5Tai_2"
        Me.Lbl5Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Tai_2.TabIndex = 109
        Me.Lbl5Tai_2.Text = "B"
        '
        'Lbl5Tai_4
        '
        Me.Lbl5Tai_4.AutoSize = True
        Me.Lbl5Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl5Tai_4.Name = "Lbl5Tai_4"
        Me.Lbl5Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Tai_4.TabIndex = 106
        Me.Lbl5Tai_4.Text = "B"
        '
        'Lbl5Kate_3
        '
        Me.Lbl5Kate_3.AutoSize = True
        Me.Lbl5Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl5Kate_3.Name = "Lbl5Kate_3"
        Me.Lbl5Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kate_3.TabIndex = 110
        Me.Lbl5Kate_3.Text = "B"
        '
        'Lbl5Tai_3
        '
        Me.Lbl5Tai_3.AutoSize = True
        Me.Lbl5Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl5Tai_3.Name = "Lbl5Tai_3"
        Me.Lbl5Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Tai_3.TabIndex = 105
        Me.Lbl5Tai_3.Text = "B"
        '
        'Lbl5Tai_1
        '
        Me.Lbl5Tai_1.AutoSize = True
        Me.Lbl5Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl5Tai_1.Name = "Lbl5Tai_1"
        Me.Lbl5Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Tai_1.TabIndex = 107
        Me.Lbl5Tai_1.Text = "B"
        '
        'Lbl5Zu_4
        '
        Me.Lbl5Zu_4.AutoSize = True
        Me.Lbl5Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl5Zu_4.Name = "Lbl5Zu_4"
        Me.Lbl5Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Zu_4.TabIndex = 102
        Me.Lbl5Zu_4.Text = "B"
        '
        'Lbl5Kate_4
        '
        Me.Lbl5Kate_4.AutoSize = True
        Me.Lbl5Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl5Kate_4.Name = "Lbl5Kate_4"
        Me.Lbl5Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kate_4.TabIndex = 103
        Me.Lbl5Kate_4.Text = "B"
        '
        'Lbl5Kate_2
        '
        Me.Lbl5Kate_2.AutoSize = True
        Me.Lbl5Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl5Kate_2.Name = "Lbl5Kate_2"
        Me.Lbl5Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kate_2.TabIndex = 108
        Me.Lbl5Kate_2.Text = "B"
        '
        'Lbl5Kate_1
        '
        Me.Lbl5Kate_1.AutoSize = True
        Me.Lbl5Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl5Kate_1.Name = "Lbl5Kate_1"
        Me.Lbl5Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kate_1.TabIndex = 104
        Me.Lbl5Kate_1.Text = "B"
        '
        'Lbl5Zu_3
        '
        Me.Lbl5Zu_3.AutoSize = True
        Me.Lbl5Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl5Zu_3.Name = "Lbl5Zu_3"
        Me.Lbl5Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Zu_3.TabIndex = 101
        Me.Lbl5Zu_3.Text = "B"
        '
        'Lbl5Zu_2
        '
        Me.Lbl5Zu_2.AutoSize = True
        Me.Lbl5Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl5Zu_2.Name = "Lbl5Zu_2"
        Me.Lbl5Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Zu_2.TabIndex = 100
        Me.Lbl5Zu_2.Text = "B"
        '
        'Lbl5Zu_1
        '
        Me.Lbl5Zu_1.AutoSize = True
        Me.Lbl5Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl5Zu_1.Name = "Lbl5Zu_1"
        Me.Lbl5Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Zu_1.TabIndex = 99
        Me.Lbl5Zu_1.Text = "B"
        '
        'Lbl5On_4
        '
        Me.Lbl5On_4.AutoSize = True
        Me.Lbl5On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl5On_4.Name = "Lbl5On_4"
        Me.Lbl5On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5On_4.TabIndex = 98
        Me.Lbl5On_4.Text = "B"
        '
        'Lbl5On_3
        '
        Me.Lbl5On_3.AutoSize = True
        Me.Lbl5On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl5On_3.Name = "Lbl5On_3"
        Me.Lbl5On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5On_3.TabIndex = 40
        Me.Lbl5On_3.Text = "B"
        '
        'Lbl5Sei_3
        '
        Me.Lbl5Sei_3.AutoSize = True
        Me.Lbl5Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl5Sei_3.Name = "Lbl5Sei_3"
        Me.Lbl5Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sei_3.TabIndex = 41
        Me.Lbl5Sei_3.Text = "B"
        '
        'Lbl5On_2
        '
        Me.Lbl5On_2.AutoSize = True
        Me.Lbl5On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl5On_2.Name = "Lbl5On_2"
        Me.Lbl5On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5On_2.TabIndex = 35
        Me.Lbl5On_2.Text = "B"
        '
        'Lbl5Rika_4
        '
        Me.Lbl5Rika_4.AutoSize = True
        Me.Lbl5Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl5Rika_4.Name = "Lbl5Rika_4"
        Me.Lbl5Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Rika_4.TabIndex = 29
        Me.Lbl5Rika_4.Text = "B"
        '
        'Lbl5On_1
        '
        Me.Lbl5On_1.AutoSize = True
        Me.Lbl5On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl5On_1.Name = "Lbl5On_1"
        Me.Lbl5On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5On_1.TabIndex = 30
        Me.Lbl5On_1.Text = "B"
        '
        'Lbl5Sei_2
        '
        Me.Lbl5Sei_2.AutoSize = True
        Me.Lbl5Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl5Sei_2.Name = "Lbl5Sei_2"
        Me.Lbl5Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sei_2.TabIndex = 37
        Me.Lbl5Sei_2.Text = "B"
        '
        'Lbl5Sei_1
        '
        Me.Lbl5Sei_1.AutoSize = True
        Me.Lbl5Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl5Sei_1.Name = "Lbl5Sei_1"
        Me.Lbl5Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sei_1.TabIndex = 32
        Me.Lbl5Sei_1.Text = "B"
        '
        'Lbl5Rika_3
        '
        Me.Lbl5Rika_3.AutoSize = True
        Me.Lbl5Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl5Rika_3.Name = "Lbl5Rika_3"
        Me.Lbl5Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Rika_3.TabIndex = 28
        Me.Lbl5Rika_3.Text = "B"
        '
        'Lbl5San_4
        '
        Me.Lbl5San_4.AutoSize = True
        Me.Lbl5San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl5San_4.Name = "Lbl5San_4"
        Me.Lbl5San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5San_4.TabIndex = 28
        Me.Lbl5San_4.Text = "B"
        '
        'Lbl5Rika_2
        '
        Me.Lbl5Rika_2.AutoSize = True
        Me.Lbl5Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl5Rika_2.Name = "Lbl5Rika_2"
        Me.Lbl5Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Rika_2.TabIndex = 27
        Me.Lbl5Rika_2.Text = "B"
        '
        'Lbl5San_1
        '
        Me.Lbl5San_1.AutoSize = True
        Me.Lbl5San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl5San_1.Name = "Lbl5San_1"
        Me.Lbl5San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5San_1.TabIndex = 28
        Me.Lbl5San_1.Text = "B"
        '
        'Lbl5Rika_1
        '
        Me.Lbl5Rika_1.AutoSize = True
        Me.Lbl5Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl5Rika_1.Name = "Lbl5Rika_1"
        Me.Lbl5Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Rika_1.TabIndex = 26
        Me.Lbl5Rika_1.Text = "B"
        '
        'Lbl5San_3
        '
        Me.Lbl5San_3.AutoSize = True
        Me.Lbl5San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl5San_3.Name = "Lbl5San_3"
        Me.Lbl5San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5San_3.TabIndex = 27
        Me.Lbl5San_3.Text = "B"
        '
        'Lbl5Sya_2
        '
        Me.Lbl5Sya_2.AutoSize = True
        Me.Lbl5Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl5Sya_2.Name = "Lbl5Sya_2"
        Me.Lbl5Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sya_2.TabIndex = 28
        Me.Lbl5Sya_2.Text = "B"
        '
        'Lbl5San_2
        '
        Me.Lbl5San_2.AutoSize = True
        Me.Lbl5San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl5San_2.Name = "Lbl5San_2"
        Me.Lbl5San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5San_2.TabIndex = 26
        Me.Lbl5San_2.Text = "B"
        '
        'Lbl5Sya_4
        '
        Me.Lbl5Sya_4.AutoSize = True
        Me.Lbl5Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl5Sya_4.Name = "Lbl5Sya_4"
        Me.Lbl5Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sya_4.TabIndex = 27
        Me.Lbl5Sya_4.Text = "B"
        '
        'Lbl5Koku_4
        '
        Me.Lbl5Koku_4.AutoSize = True
        Me.Lbl5Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl5Koku_4.Name = "Lbl5Koku_4"
        Me.Lbl5Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Koku_4.TabIndex = 25
        Me.Lbl5Koku_4.Text = "B"
        '
        'Lbl5Sya_3
        '
        Me.Lbl5Sya_3.AutoSize = True
        Me.Lbl5Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl5Sya_3.Name = "Lbl5Sya_3"
        Me.Lbl5Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sya_3.TabIndex = 26
        Me.Lbl5Sya_3.Text = "B"
        '
        'Lbl5Sya_1
        '
        Me.Lbl5Sya_1.AutoSize = True
        Me.Lbl5Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl5Sya_1.Name = "Lbl5Sya_1"
        Me.Lbl5Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Sya_1.TabIndex = 27
        Me.Lbl5Sya_1.Text = "B"
        '
        'Name5
        '
        Me.Name5.AutoSize = True
        Me.Name5.Location = New System.Drawing.Point(3, 6)
        Me.Name5.Name = "Name5"
        Me.Name5.Size = New System.Drawing.Size(40, 12)
        Me.Name5.TabIndex = 12
        Me.Name5.Text = "Name5"
        '
        'Lbl5Koku_5
        '
        Me.Lbl5Koku_5.AutoSize = True
        Me.Lbl5Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl5Koku_5.Name = "Lbl5Koku_5"
        Me.Lbl5Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Koku_5.TabIndex = 26
        Me.Lbl5Koku_5.Text = "B"
        '
        'Lbl5Koku_3
        '
        Me.Lbl5Koku_3.AutoSize = True
        Me.Lbl5Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl5Koku_3.Name = "Lbl5Koku_3"
        Me.Lbl5Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Koku_3.TabIndex = 24
        Me.Lbl5Koku_3.Text = "B"
        '
        'Lbl5Koku_2
        '
        Me.Lbl5Koku_2.AutoSize = True
        Me.Lbl5Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl5Koku_2.Name = "Lbl5Koku_2"
        Me.Lbl5Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Koku_2.TabIndex = 16
        Me.Lbl5Koku_2.Text = "B"
        '
        'Lbl5Koku_1
        '
        Me.Lbl5Koku_1.AutoSize = True
        Me.Lbl5Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl5Koku_1.Name = "Lbl5Koku_1"
        Me.Lbl5Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Koku_1.TabIndex = 14
        Me.Lbl5Koku_1.Text = "B"
        '
        'P_Name6
        '
        Me.P_Name6.Controls.Add(Me.Lbl6Tai_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Tai_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Kate_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Tai_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Tai_1)
        Me.P_Name6.Controls.Add(Me.Lbl6Zu_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Kate_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Kate_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Kate_1)
        Me.P_Name6.Controls.Add(Me.Lbl6Zu_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Zu_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Zu_1)
        Me.P_Name6.Controls.Add(Me.Lbl6On_4)
        Me.P_Name6.Controls.Add(Me.Lbl6On_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Sei_3)
        Me.P_Name6.Controls.Add(Me.Lbl6On_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Rika_4)
        Me.P_Name6.Controls.Add(Me.Lbl6On_1)
        Me.P_Name6.Controls.Add(Me.Lbl6Sei_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Sei_1)
        Me.P_Name6.Controls.Add(Me.Lbl6Rika_3)
        Me.P_Name6.Controls.Add(Me.Lbl6San_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Rika_2)
        Me.P_Name6.Controls.Add(Me.Lbl6San_1)
        Me.P_Name6.Controls.Add(Me.Lbl6Rika_1)
        Me.P_Name6.Controls.Add(Me.Lbl6San_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Sya_2)
        Me.P_Name6.Controls.Add(Me.Lbl6San_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Sya_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Koku_4)
        Me.P_Name6.Controls.Add(Me.Lbl6Sya_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Sya_1)
        Me.P_Name6.Controls.Add(Me.Name6)
        Me.P_Name6.Controls.Add(Me.Lbl6Koku_5)
        Me.P_Name6.Controls.Add(Me.Lbl6Koku_3)
        Me.P_Name6.Controls.Add(Me.Lbl6Koku_2)
        Me.P_Name6.Controls.Add(Me.Lbl6Koku_1)
        Me.P_Name6.Location = New System.Drawing.Point(2, 141)
        Me.P_Name6.Name = "P_Name6"
        Me.P_Name6.Size = New System.Drawing.Size(960, 21)
        Me.P_Name6.TabIndex = 59
        '
        'Lbl6Tai_2
        '
        Me.Lbl6Tai_2.AutoSize = True
        Me.Lbl6Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl6Tai_2.Name = "Lbl6Tai_2"
        Me.Lbl6Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Tai_2.TabIndex = 109
        Me.Lbl6Tai_2.Text = "B"
        '
        'Lbl6Tai_4
        '
        Me.Lbl6Tai_4.AutoSize = True
        Me.Lbl6Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl6Tai_4.Name = "Lbl6Tai_4"
        Me.Lbl6Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Tai_4.TabIndex = 106
        Me.Lbl6Tai_4.Text = "B"
        '
        'Lbl6Kate_3
        '
        Me.Lbl6Kate_3.AutoSize = True
        Me.Lbl6Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl6Kate_3.Name = "Lbl6Kate_3"
        Me.Lbl6Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kate_3.TabIndex = 110
        Me.Lbl6Kate_3.Text = "B"
        '
        'Lbl6Tai_3
        '
        Me.Lbl6Tai_3.AutoSize = True
        Me.Lbl6Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl6Tai_3.Name = "Lbl6Tai_3"
        Me.Lbl6Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Tai_3.TabIndex = 105
        Me.Lbl6Tai_3.Text = "B"
        '
        'Lbl6Tai_1
        '
        Me.Lbl6Tai_1.AutoSize = True
        Me.Lbl6Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl6Tai_1.Name = "Lbl6Tai_1"
        Me.Lbl6Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Tai_1.TabIndex = 107
        Me.Lbl6Tai_1.Text = "B"
        '
        'Lbl6Zu_4
        '
        Me.Lbl6Zu_4.AutoSize = True
        Me.Lbl6Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl6Zu_4.Name = "Lbl6Zu_4"
        Me.Lbl6Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Zu_4.TabIndex = 102
        Me.Lbl6Zu_4.Text = "B"
        '
        'Lbl6Kate_4
        '
        Me.Lbl6Kate_4.AutoSize = True
        Me.Lbl6Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl6Kate_4.Name = "Lbl6Kate_4"
        Me.Lbl6Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kate_4.TabIndex = 103
        Me.Lbl6Kate_4.Text = "B"
        '
        'Lbl6Kate_2
        '
        Me.Lbl6Kate_2.AutoSize = True
        Me.Lbl6Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl6Kate_2.Name = "Lbl6Kate_2"
        Me.Lbl6Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kate_2.TabIndex = 108
        Me.Lbl6Kate_2.Text = "B"
        '
        'Lbl6Kate_1
        '
        Me.Lbl6Kate_1.AutoSize = True
        Me.Lbl6Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl6Kate_1.Name = "Lbl6Kate_1"
        Me.Lbl6Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kate_1.TabIndex = 104
        Me.Lbl6Kate_1.Text = "B"
        '
        'Lbl6Zu_3
        '
        Me.Lbl6Zu_3.AutoSize = True
        Me.Lbl6Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl6Zu_3.Name = "Lbl6Zu_3"
        Me.Lbl6Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Zu_3.TabIndex = 101
        Me.Lbl6Zu_3.Text = "B"
        '
        'Lbl6Zu_2
        '
        Me.Lbl6Zu_2.AutoSize = True
        Me.Lbl6Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl6Zu_2.Name = "Lbl6Zu_2"
        Me.Lbl6Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Zu_2.TabIndex = 100
        Me.Lbl6Zu_2.Text = "B"
        '
        'Lbl6Zu_1
        '
        Me.Lbl6Zu_1.AutoSize = True
        Me.Lbl6Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl6Zu_1.Name = "Lbl6Zu_1"
        Me.Lbl6Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Zu_1.TabIndex = 99
        Me.Lbl6Zu_1.Text = "B"
        '
        'Lbl6On_4
        '
        Me.Lbl6On_4.AutoSize = True
        Me.Lbl6On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl6On_4.Name = "Lbl6On_4"
        Me.Lbl6On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6On_4.TabIndex = 98
        Me.Lbl6On_4.Text = "B"
        '
        'Lbl6On_3
        '
        Me.Lbl6On_3.AutoSize = True
        Me.Lbl6On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl6On_3.Name = "Lbl6On_3"
        Me.Lbl6On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6On_3.TabIndex = 40
        Me.Lbl6On_3.Text = "B"
        '
        'Lbl6Sei_3
        '
        Me.Lbl6Sei_3.AutoSize = True
        Me.Lbl6Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl6Sei_3.Name = "Lbl6Sei_3"
        Me.Lbl6Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sei_3.TabIndex = 41
        Me.Lbl6Sei_3.Text = "B"
        '
        'Lbl6On_2
        '
        Me.Lbl6On_2.AutoSize = True
        Me.Lbl6On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl6On_2.Name = "Lbl6On_2"
        Me.Lbl6On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6On_2.TabIndex = 35
        Me.Lbl6On_2.Text = "B"
        '
        'Lbl6Rika_4
        '
        Me.Lbl6Rika_4.AutoSize = True
        Me.Lbl6Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl6Rika_4.Name = "Lbl6Rika_4"
        Me.Lbl6Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Rika_4.TabIndex = 29
        Me.Lbl6Rika_4.Text = "B"
        '
        'Lbl6On_1
        '
        Me.Lbl6On_1.AutoSize = True
        Me.Lbl6On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl6On_1.Name = "Lbl6On_1"
        Me.Lbl6On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6On_1.TabIndex = 30
        Me.Lbl6On_1.Text = "B"
        '
        'Lbl6Sei_2
        '
        Me.Lbl6Sei_2.AutoSize = True
        Me.Lbl6Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl6Sei_2.Name = "Lbl6Sei_2"
        Me.Lbl6Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sei_2.TabIndex = 37
        Me.Lbl6Sei_2.Text = "B"
        '
        'Lbl6Sei_1
        '
        Me.Lbl6Sei_1.AutoSize = True
        Me.Lbl6Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl6Sei_1.Name = "Lbl6Sei_1"
        Me.Lbl6Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sei_1.TabIndex = 32
        Me.Lbl6Sei_1.Text = "B"
        '
        'Lbl6Rika_3
        '
        Me.Lbl6Rika_3.AutoSize = True
        Me.Lbl6Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl6Rika_3.Name = "Lbl6Rika_3"
        Me.Lbl6Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Rika_3.TabIndex = 28
        Me.Lbl6Rika_3.Text = "B"
        '
        'Lbl6San_4
        '
        Me.Lbl6San_4.AutoSize = True
        Me.Lbl6San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl6San_4.Name = "Lbl6San_4"
        Me.Lbl6San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6San_4.TabIndex = 28
        Me.Lbl6San_4.Text = "B"
        '
        'Lbl6Rika_2
        '
        Me.Lbl6Rika_2.AutoSize = True
        Me.Lbl6Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl6Rika_2.Name = "Lbl6Rika_2"
        Me.Lbl6Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Rika_2.TabIndex = 27
        Me.Lbl6Rika_2.Text = "B"
        '
        'Lbl6San_1
        '
        Me.Lbl6San_1.AutoSize = True
        Me.Lbl6San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl6San_1.Name = "Lbl6San_1"
        Me.Lbl6San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6San_1.TabIndex = 28
        Me.Lbl6San_1.Text = "B"
        '
        'Lbl6Rika_1
        '
        Me.Lbl6Rika_1.AutoSize = True
        Me.Lbl6Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl6Rika_1.Name = "Lbl6Rika_1"
        Me.Lbl6Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Rika_1.TabIndex = 26
        Me.Lbl6Rika_1.Text = "B"
        '
        'Lbl6San_3
        '
        Me.Lbl6San_3.AutoSize = True
        Me.Lbl6San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl6San_3.Name = "Lbl6San_3"
        Me.Lbl6San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6San_3.TabIndex = 27
        Me.Lbl6San_3.Text = "B"
        '
        'Lbl6Sya_2
        '
        Me.Lbl6Sya_2.AutoSize = True
        Me.Lbl6Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl6Sya_2.Name = "Lbl6Sya_2"
        Me.Lbl6Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sya_2.TabIndex = 28
        Me.Lbl6Sya_2.Text = "B"
        '
        'Lbl6San_2
        '
        Me.Lbl6San_2.AutoSize = True
        Me.Lbl6San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl6San_2.Name = "Lbl6San_2"
        Me.Lbl6San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6San_2.TabIndex = 26
        Me.Lbl6San_2.Text = "B"
        '
        'Lbl6Sya_4
        '
        Me.Lbl6Sya_4.AutoSize = True
        Me.Lbl6Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl6Sya_4.Name = "Lbl6Sya_4"
        Me.Lbl6Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sya_4.TabIndex = 27
        Me.Lbl6Sya_4.Text = "B"
        '
        'Lbl6Koku_4
        '
        Me.Lbl6Koku_4.AutoSize = True
        Me.Lbl6Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub


End Class
