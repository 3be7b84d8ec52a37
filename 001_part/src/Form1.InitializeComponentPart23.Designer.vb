Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'Lbl15On_2
        '
        Me.Lbl15On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15On_2.TabIndex = 35
        Me.Lbl15On_2.Text = "B"
        '
        'Lbl15Rika_4
        '
        Me.Lbl15Rika_4.AutoSize = True
        Me.Lbl15Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl15Rika_4.Name = "Lbl15Rika_4"
        Me.Lbl15Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Rika_4.TabIndex = 29
        Me.Lbl15Rika_4.Text = "B"
        '
        'Lbl15On_1
        '
        Me.Lbl15On_1.AutoSize = True
        Me.Lbl15On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl15On_1.Name = "Lbl15On_1"
        Me.Lbl15On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15On_1.TabIndex = 30
        Me.Lbl15On_1.Text = "B"
        '
        'Lbl15Sei_2
        '
        Me.Lbl15Sei_2.AutoSize = True
        Me.Lbl15Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl15Sei_2.Name = "Lbl15Sei_2"
        Me.Lbl15Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sei_2.TabIndex = 37
        Me.Lbl15Sei_2.Text = "B"
        '
        'Lbl15Sei_1
        '
        Me.Lbl15Sei_1.AutoSize = True
        Me.Lbl15Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl15Sei_1.Name = "Lbl15Sei_1"
        Me.Lbl15Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sei_1.TabIndex = 32
        Me.Lbl15Sei_1.Text = "B"
        '
        'Lbl15Rika_3
        '
        Me.Lbl15Rika_3.AutoSize = True
        Me.Lbl15Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl15Rika_3.Name = "Lbl15Rika_3"
        Me.Lbl15Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Rika_3.TabIndex = 28
        Me.Lbl15Rika_3.Text = "B"
        '
        'Lbl15San_4
        '
        Me.Lbl15San_4.AutoSize = True
        Me.Lbl15San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl15San_4.Name = "Lbl15San_4"
        Me.Lbl15San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15San_4.TabIndex = 28
        Me.Lbl15San_4.Text = "B"
        '
        'Lbl15Rika_2
        '
        Me.Lbl15Rika_2.AutoSize = True
        Me.Lbl15Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl15Rika_2.Name = "Lbl15Rika_2"
        Me.Lbl15Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Rika_2.TabIndex = 27
        Me.Lbl15Rika_2.Text = "B"
        '
        'Lbl15San_1
        '
        Me.Lbl15San_1.AutoSize = True
        Me.Lbl15San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl15San_1.Name = "Lbl15San_1"
        Me.Lbl15San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15San_1.TabIndex = 28
        Me.Lbl15San_1.Text = "B"
        '
        'Lbl15Rika_1
        '
        Me.Lbl15Rika_1.AutoSize = True
        Me.Lbl15Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl15Rika_1.Name = "Lbl15Rika_1"
        Me.Lbl15Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Rika_1.TabIndex = 26
        Me.Lbl15Rika_1.Text = "B"
        '
        'Lbl15San_3
        '
        Me.Lbl15San_3.AutoSize = True
        Me.Lbl15San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl15San_3.Name = "Lbl15San_3"
        Me.Lbl15San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15San_3.TabIndex = 27
        Me.Lbl15San_3.Text = "B"
        '
        'Lbl15Sya_2
        '
        Me.Lbl15Sya_2.AutoSize = True
        Me.Lbl15Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl15Sya_2.Name = "Lbl15Sya_2"
        Me.Lbl15Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sya_2.TabIndex = 28
        Me.Lbl15Sya_2.Text = "B"
        '
        'Lbl15San_2
        '
        Me.Lbl15San_2.AutoSize = True
        Me.Lbl15San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl15San_2.Name = "Lbl15San_2"
        Me.Lbl15San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15San_2.TabIndex = 26
        Me.Lbl15San_2.Text = "B"
        '
        'Lbl15Sya_4
        '
        Me.Lbl15Sya_4.AutoSize = True
        Me.Lbl15Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl15Sya_4.Name = "Lbl15Sya_4"
        Me.Lbl15Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sya_4.TabIndex = 27
        Me.Lbl15Sya_4.Text = "B"
        '
        'Lbl15Koku_4
        '
        Me.Lbl15Koku_4.AutoSize = True
        Me.Lbl15Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl15Koku_4.Name = "Lbl15Koku_4"
        Me.Lbl15Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Koku_4.TabIndex = 25
        Me.Lbl15Koku_4.Text = "B"
        '
        'Lbl15Sya_3
        '
        Me.Lbl15Sya_3.AutoSize = True
        Me.Lbl15Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl15Sya_3.Name = "Lbl15Sya_3"
        Me.Lbl15Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sya_3.TabIndex = 26
        Me.Lbl15Sya_3.Text = "B"
        '
        'Lbl15Sya_1
        '
        Me.Lbl15Sya_1.AutoSize = True
        Me.Lbl15Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl15Sya_1.Name = "Lbl15Sya_1"
        Me.Lbl15Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Sya_1.TabIndex = 27
        Me.Lbl15Sya_1.Text = "B"
        '
        'Name15
        '
        Me.Name15.AutoSize = True
        Me.Name15.Location = New System.Drawing.Point(3, 6)
        Me.Name15.Name = "Name15"
        Me.Name15.Size = New System.Drawing.Size(46, 12)
        Me.Name15.TabIndex = 12
        Me.Name15.Text = "Name15"
        '
        'Lbl15Koku_5
        '
        Me.Lbl15Koku_5.AutoSize = True
        Me.Lbl15Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl15Koku_5.Name = "Lbl15Koku_5"
        Me.Lbl15Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Koku_5.TabIndex = 26
        Me.Lbl15Koku_5.Text = "B"
        '
        'Lbl15Koku_3
        '
        Me.Lbl15Koku_3.AutoSize = True
        Me.Lbl15Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl15Koku_3.Name = "Lbl15Koku_3"
        Me.Lbl15Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Koku_3.TabIndex = 24
        Me.Lbl15Koku_3.Text = "B"
        '
        'Lbl15Koku_2
        '
        Me.Lbl15Koku_2.AutoSize = True
        Me.Lbl15Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl15Koku_2.Name = "Lbl15Koku_2"
        Me.Lbl15Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Koku_2.TabIndex = 16
        Me.Lbl15Koku_2.Text = "B"
        '
        'Lbl15Koku_1
        '
        Me.Lbl15Koku_1.AutoSize = True
        Me.Lbl15Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl15Koku_1.Name = "Lbl15Koku_1"
        Me.Lbl15Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Koku_1.TabIndex = 14
        Me.Lbl15Koku_1.Text = "B"
        '
        'P_Name13
        '
        Me.P_Name13.Controls.Add(Me.Lbl13Tai_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Tai_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Kate_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Tai_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Tai_1)
        Me.P_Name13.Controls.Add(Me.Lbl13Zu_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Kate_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Kate_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Kate_1)
        Me.P_Name13.Controls.Add(Me.Lbl13Zu_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Zu_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Zu_1)
        Me.P_Name13.Controls.Add(Me.Lbl13On_4)
        Me.P_Name13.Controls.Add(Me.Lbl13On_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Sei_3)
        Me.P_Name13.Controls.Add(Me.Lbl13On_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Rika_4)
        Me.P_Name13.Controls.Add(Me.Lbl13On_1)
        Me.P_Name13.Controls.Add(Me.Lbl13Sei_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Sei_1)
        Me.P_Name13.Controls.Add(Me.Lbl13Rika_3)
        Me.P_Name13.Controls.Add(Me.Lbl13San_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Rika_2)
        Me.P_Name13.Controls.Add(Me.Lbl13San_1)
        Me.P_Name13.Controls.Add(Me.Lbl13Rika_1)
        Me.P_Name13.Controls.Add(Me.Lbl13San_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Sya_2)
        Me.P_Name13.Controls.Add(Me.Lbl13San_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Sya_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Koku_4)
        Me.P_Name13.Controls.Add(Me.Lbl13Sya_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Sya_1)
        Me.P_Name13.Controls.Add(Me.Name13)
        Me.P_Name13.Controls.Add(Me.Lbl13Koku_5)
        Me.P_Name13.Controls.Add(Me.Lbl13Koku_3)
        Me.P_Name13.Controls.Add(Me.Lbl13Koku_2)
        Me.P_Name13.Controls.Add(Me.Lbl13Koku_1)
        Me.P_Name13.Location = New System.Drawing.Point(2, 332)
        Me.P_Name13.Name = "P_Name13"
        Me.P_Name13.Size = New System.Drawing.Size(960, 21)
        Me.P_Name13.TabIndex = 67
        '
        'Lbl13Tai_2
        '
        Me.Lbl13Tai_2.AutoSize = True
        Me.Lbl13Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl13Tai_2.Name = "Lbl13Tai_2"
        Me.Lbl13Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Tai_2.TabIndex = 109
        Me.Lbl13Tai_2.Text = "B"
        '
        'Lbl13Tai_4
        '
        Me.Lbl13Tai_4.AutoSize = True
        Me.Lbl13Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl13Tai_4.Name = "Lbl13Tai_4"
        Me.Lbl13Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Tai_4.TabIndex = 106
        Me.Lbl13Tai_4.Text = "B"
        '
        'Lbl13Kate_3
        '
        Me.Lbl13Kate_3.AutoSize = True
        Me.Lbl13Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl13Kate_3.Name = "Lbl13Kate_3"
        Me.Lbl13Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kate_3.TabIndex = 110
        Me.Lbl13Kate_3.Text = "B"
        '
        'Lbl13Tai_3
        '
        Me.Lbl13Tai_3.AutoSize = True
        Me.Lbl13Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl13Tai_3.Name = "Lbl13Tai_3"
        Me.Lbl13Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Tai_3.TabIndex = 105
        Me.Lbl13Tai_3.Text = "B"
        '
        'Lbl13Tai_1
        '
        Me.Lbl13Tai_1.AutoSize = True
        Me.Lbl13Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl13Tai_1.Name = "Lbl13Tai_1"
        Me.Lbl13Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Tai_1.TabIndex = 107
        Me.Lbl13Tai_1.Text = "B"
        '
        'Lbl13Zu_4
        '
        Me.Lbl13Zu_4.AutoSize = True
        Me.Lbl13Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl13Zu_4.Name = "Lbl13Zu_4"
        Me.Lbl13Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Zu_4.TabIndex = 102
        Me.Lbl13Zu_4.Text = "B"
        '
        'Lbl13Kate_4
        '
        Me.Lbl13Kate_4.AutoSize = True
        Me.Lbl13Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl13Kate_4.Name = "Lbl13Kate_4"
        Me.Lbl13Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kate_4.TabIndex = 103
        Me.Lbl13Kate_4.Text = "B"
        '
        'Lbl13Kate_2
        '
        Me.Lbl13Kate_2.AutoSize = True
        Me.Lbl13Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl13Kate_2.Name = "Lbl13Kate_2"
        Me.Lbl13Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kate_2.TabIndex = 108
        Me.Lbl13Kate_2.Text = "B"
        '
        'Lbl13Kate_1
        '
        Me.Lbl13Kate_1.AutoSize = True
        Me.Lbl13Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl13Kate_1.Name = "Lbl13Kate_1"
        Me.Lbl13Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kate_1.TabIndex = 104
        Me.Lbl13Kate_1.Text = "B"
        '
        'Lbl13Zu_3
        '
        Me.Lbl13Zu_3.AutoSize = True
        Me.Lbl13Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl13Zu_3.Name = "Lbl13Zu_3"
        Me.Lbl13Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Zu_3.TabIndex = 101
        Me.Lbl13Zu_3.Text = "B"
        '
        'Lbl13Zu_2
        '
        Me.Lbl13Zu_2.AutoSize = True
        Me.Lbl13Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl13Zu_2.Name = "Lbl13Zu_2"
        Me.Lbl13Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Zu_2.TabIndex = 100
        Me.Lbl13Zu_2.Text = "B"
        '
        'Lbl13Zu_1
        '
        Me.Lbl13Zu_1.AutoSize = True
        Me.Lbl13Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl13Zu_1.Name = "Lbl13Zu_1"
        Me.Lbl13Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Zu_1.TabIndex = 99
        Me.Lbl13Zu_1.Text = "B"
        '
        'Lbl13On_4
        '
        Me.Lbl13On_4.AutoSize = True
        Me.Lbl13On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl13On_4.Name = "Lbl13On_4"
        Me.Lbl13On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13On_4.TabIndex = 98
        Me.Lbl13On_4.Text = "B"
        '
        'Lbl13On_3
        '
        Me.Lbl13On_3.AutoSize = True
        Me.Lbl13On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl13On_3.Name = "Lbl13On_3"
        Me.Lbl13On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13On_3.TabIndex = 40
        Me.Lbl13On_3.Text = "B"
        '
        'Lbl13Sei_3
        '
        Me.Lbl13Sei_3.AutoSize = True
        Me.Lbl13Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl13Sei_3.Name = "Lbl13Sei_3"
        Me.Lbl13Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sei_3.TabIndex = 41
        Me.Lbl13Sei_3.Text = "B"
        '
        'Lbl13On_2
        '
        Me.Lbl13On_2.AutoSize = True
        Me.Lbl13On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl13On_2.Name = "Lbl13On_2"
        Me.Lbl13On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13On_2.TabIndex = 35
        Me.Lbl13On_2.Text = "B"
        '
        'Lbl13Rika_4
        '
        Me.Lbl13Rika_4.AutoSize = True
        Me.Lbl13Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl13Rika_4.Name = "Lbl13Rika_4"
        Me.Lbl13Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Rika_4.TabIndex = 29
        Me.Lbl13Rika_4.Text = "B"
        '
        'Lbl13On_1
        '
        Me.Lbl13On_1.AutoSize = True
        Me.Lbl13On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl13On_1.Name = "Lbl13On_1"
        Me.Lbl13On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13On_1.TabIndex = 30
        Me.Lbl13On_1.Text = "B"
        '
        'Lbl13Sei_2
        '
        Me.Lbl13Sei_2.AutoSize = True
        Me.Lbl13Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl13Sei_2.Name = "Lbl13Sei_2"
        Me.Lbl13Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sei_2.TabIndex = 37
        Me.Lbl13Sei_2.Text = "B"
        '
        'Lbl13Sei_1
        '
        Me.Lbl13Sei_1.AutoSize = True
        Me.Lbl13Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl13Sei_1.Name = "Lbl13Sei_1"
        Me.Lbl13Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sei_1.TabIndex = 32
        Me.Lbl13Sei_1.Text = "B"
        '
        'Lbl13Rika_3
        '
        Me.Lbl13Rika_3.AutoSize = True
        Me.Lbl13Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl13Rika_3.Name = "Lbl13Rika_3"
        Me.Lbl13Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Rika_3.TabIndex = 28
        Me.Lbl13Rika_3.Text = "B"
        '
        'Lbl13San_4
        '
        Me.Lbl13San_4.AutoSize = True
        Me.Lbl13San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl13San_4.Name = "Lbl13San_4"
        Me.Lbl13San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13San_4.TabIndex = 28
        Me.Lbl13San_4.Text = "B"
        '
        'Lbl13Rika_2
        '
        Me.Lbl13Rika_2.AutoSize = True
        Me.Lbl13Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl13Rika_2.Name = "Lbl13Rika_2"
        Me.Lbl13Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Rika_2.TabIndex = 27
        Me.Lbl13Rika_2.Text = "B"
        '
        'Lbl13San_1
        '
        Me.Lbl13San_1.AutoSize = True
        Me.Lbl13San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl13San_1.Name = "Lbl13San_1"
        Me.Lbl13San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13San_1.TabIndex = 28
        Me.Lbl13San_1.Text = "B"
        '
        'Lbl13Rika_1
        '
        Me.Lbl13Rika_1.AutoSize = True
        Me.Lbl13Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl13Rika_1.Name = "Lbl13Rika_1"
        Me.Lbl13Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Rika_1.TabIndex = 26
        Me.Lbl13Rika_1.Text = "B"
        '
        'Lbl13San_3
        '
        Me.Lbl13San_3.AutoSize = True
        Me.Lbl13San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl13San_3.Name = "Lbl13San_3"
        Me.Lbl13San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13San_3.TabIndex = 27
        Me.Lbl13San_3.Text = "B"
        '
        'Lbl13Sya_2
        '
        Me.Lbl13Sya_2.AutoSize = True
        Me.Lbl13Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl13Sya_2.Name = "Lbl13Sya_2"
        Me.Lbl13Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sya_2.TabIndex = 28
        Me.Lbl13Sya_2.Text = "B"
        '
        'Lbl13San_2
        '
        Me.Lbl13San_2.AutoSize = True
        Me.Lbl13San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl13San_2.Name = "Lbl13San_2"
        Me.Lbl13San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13San_2.TabIndex = 26
        Me.Lbl13San_2.Text = "B"
        '
        'Lbl13Sya_4
        '
        Me.Lbl13Sya_4.AutoSize = True
        Me.Lbl13Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl13Sya_4.Name = "Lbl13Sya_4"
        Me.Lbl13Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sya_4.TabIndex = 27
        Me.Lbl13Sya_4.Text = "B"
        '
        'Lbl13Koku_4
        '
        Me.Lbl13Koku_4.AutoSize = True
        Me.Lbl13Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl13Koku_4.Name = "Lbl13Koku_4"
        Me.Lbl13Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Koku_4.TabIndex = 25
        Me.Lbl13Koku_4.Text = "B"
        '
        'Lbl13Sya_3
        '
        Me.Lbl13Sya_3.AutoSize = True
        Me.Lbl13Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl13Sya_3.Name = "Lbl13Sya_3"
        Me.Lbl13Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sya_3.TabIndex = 26
        Me.Lbl13Sya_3.Text = "B"
        '
        'Lbl13Sya_1
        '
        Me.Lbl13Sya_1.AutoSize = True
        Me.Lbl13Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl13Sya_1.Name = "Lbl13Sya_1"
        Me.Lbl13Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Sya_1.TabIndex = 27
        Me.Lbl13Sya_1.Text = "B"
        '
        'Name13
        '
        Me.Name13.AutoSize = True
        Me.Name13.Location = New System.Drawing.Point(3, 6)
        Me.Name13.Name = "Name13"
        Me.Name13.Size = New System.Drawing.Size(46, 12)
        Me.Name13.TabIndex = 12
        Me.Name13.Text = "Name13"
        '
        'Lbl13Koku_5
        '
        Me.Lbl13Koku_5.AutoSize = True
        Me.Lbl13Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl13Koku_5.Name = "Lbl13Koku_5"
        Me.Lbl13Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Koku_5.TabIndex = 26
        Me.Lbl13Koku_5.Text = "B"
        '
        'Lbl13Koku_3
        '
        Me.Lbl13Koku_3.AutoSize = True
        Me.Lbl13Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl13Koku_3.Name = "Lbl13Koku_3"
        Me.Lbl13Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Koku_3.TabIndex = 24
        Me.Lbl13Koku_3.Text = "B"
        '
        'Lbl13Koku_2
        '
        Me.Lbl13Koku_2.AutoSize = True
        Me.Lbl13Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl13Koku_2.Name = "Lbl13Koku_2"
        Me.Lbl13Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Koku_2.TabIndex = 16
        Me.Lbl13Koku_2.Text = "B"
        '
        'Lbl13Koku_1
        '
        Me.Lbl13Koku_1.AutoSize = True
        Me.Lbl13Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl13Koku_1.Name = "Lbl13Koku_1"
        Me.Lbl13Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Koku_1.TabIndex = 14
        Me.Lbl13Koku_1.Text = "B"
        '
        'P_Name12
        '
        Me.P_Name12.Controls.Add(Me.Lbl12Tai_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Tai_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Kate_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Tai_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Tai_1)
        Me.P_Name12.Controls.Add(Me.Lbl12Zu_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Kate_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Kate_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Kate_1)
        Me.P_Name12.Controls.Add(Me.Lbl12Zu_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Zu_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Zu_1)
        Me.P_Name12.Controls.Add(Me.Lbl12On_4)
        Me.P_Name12.Controls.Add(Me.Lbl12On_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Sei_3)
        Me.P_Name12.Controls.Add(Me.Lbl12On_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Rika_4)
        Me.P_Name12.Controls.Add(Me.Lbl12On_1)
        Me.P_Name12.Controls.Add(Me.Lbl12Sei_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Sei_1)
        Me.P_Name12.Controls.Add(Me.Lbl12Rika_3)
        Me.P_Name12.Controls.Add(Me.Lbl12San_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Rika_2)
        Me.P_Name12.Controls.Add(Me.Lbl12San_1)
        Me.P_Name12.Controls.Add(Me.Lbl12Rika_1)
        Me.P_Name12.Controls.Add(Me.Lbl12San_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Sya_2)
        Me.P_Name12.Controls.Add(Me.Lbl12San_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Sya_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Koku_4)
        Me.P_Name12.Controls.Add(Me.Lbl12Sya_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Sya_1)
        Me.P_Name12.Controls.Add(Me.Name12)
        Me.P_Name12.Controls.Add(Me.Lbl12Koku_5)
        Me.P_Name12.Controls.Add(Me.Lbl12Koku_3)
        Me.P_Name12.Controls.Add(Me.Lbl12Koku_2)
        Me.P_Name12.Controls.Add(Me.Lbl12Koku_1)
        Me.P_Name12.Location = New System.Drawing.Point(2, 304)
        Me.P_Name12.Name = "P_Name12"
        Me.P_Name12.Size = New System.Drawing.Size(960, 21)
        Me.P_Name12.TabIndex = 66
        '
        'Lbl12Tai_2
        '
        Me.Lbl12Tai_2.AutoSize = True
        Me.Lbl12Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl12Tai_2.Name = "Lbl12Tai_2"
        Me.Lbl12Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Tai_2.TabIndex = 109
        Me.Lbl12Tai_2.Text = "B"
        '
        'Lbl12Tai_4
        '
        Me.Lbl12Tai_4.AutoSize = True
        Me.Lbl12Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl12Tai_4.Name = "Lbl12Tai_4"
        Me.Lbl12Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Tai_4.TabIndex = 106
        Me.Lbl12Tai_4.Text = "B"
        '
        'Lbl12Kate_3
        '
        Me.Lbl12Kate_3.AutoSize = True
        Me.Lbl12Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl12Kate_3.Name = "Lbl12Kate_3"
        Me.Lbl12Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kate_3.TabIndex = 110
        Me.Lbl12Kate_3.Text = "B"
        '
        'Lbl12Tai_3
        '
        Me.Lbl12Tai_3.AutoSize = True
        Me.Lbl12Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl12Tai_3.Name = "Lbl12Tai_3"
        Me.Lbl12Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Tai_3.TabIndex = 105
        Me.Lbl12Tai_3.Text = "B"
        '
        'Lbl12Tai_1
        '
        Me.Lbl12Tai_1.AutoSize = True
        Me.Lbl12Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl12Tai_1.Name = "Lbl12Tai_1"
        Me.Lbl12Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Tai_1.TabIndex = 107
        Me.Lbl12Tai_1.Text = "B"
        '
        'Lbl12Zu_4
        '
        Me.Lbl12Zu_4.AutoSize = True
        Me.Lbl12Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl12Zu_4.Name = "Lbl12Zu_4"
        Me.Lbl12Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Zu_4.TabIndex = 102
        Me.Lbl12Zu_4.Text = "B"
        '
        'Lbl12Kate_4
        '
        Me.Lbl12Kate_4.AutoSize = True
        Me.Lbl12Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl12Kate_4.Name = "Lbl12Kate_4"
        Me.Lbl12Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kate_4.TabIndex = 103
        Me.Lbl12Kate_4.Text = "B"
        '
        'Lbl12Kate_2
        '
        Me.Lbl12Kate_2.AutoSize = True
        Me.Lbl12Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl12Kate_2.Name = "Lbl12Kate_2"
        Me.Lbl12Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kate_2.TabIndex = 108
        Me.Lbl12Kate_2.Text = "B"
        '
        'Lbl12Kate_1
        '
        Me.Lbl12Kate_1.AutoSize = True
        Me.Lbl12Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl12Kate_1.Name = "Lbl12Kate_1"
        Me.Lbl12Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kate_1.TabIndex = 104
        Me.Lbl12Kate_1.Text = "B"
        '
        'Lbl12Zu_3
        '
        Me.Lbl12Zu_3.AutoSize = True
        Me.Lbl12Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl12Zu_3.Name = "Lbl12Zu_3"
        Me.Lbl12Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Zu_3.TabIndex = 101
        Me.Lbl12Zu_3.Text = "B"
        '
        'Lbl12Zu_2
        '
        Me.Lbl12Zu_2.AutoSize = True
        Me.Lbl12Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl12Zu_2.Name = "Lbl12Zu_2"
        Me.Lbl12Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Zu_2.TabIndex = 100
        Me.Lbl12Zu_2.Text = "B"
        '
        'Lbl12Zu_1
        '
        Me.Lbl12Zu_1.AutoSize = True
        Me.Lbl12Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl12Zu_1.Name = "Lbl12Zu_1"
        Me.Lbl12Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Zu_1.TabIndex = 99
        Me.Lbl12Zu_1.Text = "B"
        '
        'Lbl12On_4
        '
        Me.Lbl12On_4.AutoSize = True
        Me.Lbl12On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl12On_4.Name = "Lbl12On_4"
        Me.Lbl12On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12On_4.TabIndex = 98
        Me.Lbl12On_4.Text = "B"
        '
        'Lbl12On_3
        '
        Me.Lbl12On_3.AutoSize = True
        Me.Lbl12On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl12On_3.Name = "Lbl12On_3"
        Me.Lbl12On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12On_3.TabIndex = 40
        Me.Lbl12On_3.Text = "B"
        '
        'Lbl12Sei_3
        '
        Me.Lbl12Sei_3.AutoSize = True
        Me.Lbl12Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl12Sei_3.Name = "Lbl12Sei_3"
        Me.Lbl12Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sei_3.TabIndex = 41
        Me.Lbl12Sei_3.Text = "B"
        '
        'Lbl12On_2
        '
        Me.Lbl12On_2.AutoSize = True
        Me.Lbl12On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl12On_2.Name = "Lbl12On_2"
        Me.Lbl12On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12On_2.TabIndex = 35
        Me.Lbl12On_2.Text = "B"
        '
        'Lbl12Rika_4
        '
        Me.Lbl12Rika_4.AutoSize = True
        Me.Lbl12Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl12Rika_4.Name = "Lbl12Rika_4"
        Me.Lbl12Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Rika_4.TabIndex = 29
        Me.Lbl12Rika_4.Text = "B"
        '
        'Lbl12On_1
        '
        Me.Lbl12On_1.AutoSize = True
        Me.Lbl12On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl12On_1.Name = "Lbl12On_1"
        Me.Lbl12On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12On_1.TabIndex = 30
        Me.Lbl12On_1.Text = "B"
        '
        'Lbl12Sei_2
        '
        Me.Lbl12Sei_2.AutoSize = True
        Me.Lbl12Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl12Sei_2.Name = "Lbl12Sei_2"
        Me.Lbl12Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sei_2.TabIndex = 37
        Me.Lbl12Sei_2.Text = "B"
        '
        'Lbl12Sei_1
        '
        Me.Lbl12Sei_1.AutoSize = True
        Me.Lbl12Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl12Sei_1.Name = "Lbl12Sei_1"
        Me.Lbl12Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sei_1.TabIndex = 32
        Me.Lbl12Sei_1.Text = "B"
        '
        'Lbl12Rika_3
        '
        Me.Lbl12Rika_3.AutoSize = True
        Me.Lbl12Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl12Rika_3.Name = "Lbl12Rika_3"
        Me.Lbl12Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Rika_3.TabIndex = 28
        Me.Lbl12Rika_3.Text = "B"
        '
        'Lbl12San_4
        '
        Me.Lbl12San_4.AutoSize = True
        Me.Lbl12San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl12San_4.Name = "Lbl12San_4"
        Me.Lbl12San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12San_4.TabIndex = 28
        Me.Lbl12San_4.Text = "B"
        '
        'Lbl12Rika_2
        '
        Me.Lbl12Rika_2.AutoSize = True
        Me.Lbl12Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl12Rika_2.Name = "Lbl12Rika_2"
        Me.Lbl12Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Rika_2.TabIndex = 27
        Me.Lbl12Rika_2.Text = "B"
        '
        'Lbl12San_1
        '
        Me.Lbl12San_1.AutoSize = True
        Me.Lbl12San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl12San_1.Name = "Lbl12San_1"
        Me.Lbl12San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12San_1.TabIndex = 28
        Me.Lbl12San_1.Text = "B"
        '
        'Lbl12Rika_1
        '
        Me.Lbl12Rika_1.AutoSize = True
        Me.Lbl12Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl12Rika_1.Name = "Lbl12Rika_1"
        Me.Lbl12Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Rika_1.TabIndex = 26
        Me.Lbl12Rika_1.Text = "B"
        '
        'Lbl12San_3
        '
        Me.Lbl12San_3.AutoSize = True
        Me.Lbl12San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl12San_3.Name = "Lbl12San_3"
        Me.Lbl12San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12San_3.TabIndex = 27
        Me.Lbl12San_3.Text = "B"
        '
        'Lbl12Sya_2
        '
        Me.Lbl12Sya_2.AutoSize = True
        Me.Lbl12Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl12Sya_2.Name = "Lbl12Sya_2"
        Me.Lbl12Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sya_2.TabIndex = 28
        Me.Lbl12Sya_2.Text = "B"
        '
        'Lbl12San_2
        '
        Me.Lbl12San_2.AutoSize = True
        Me.Lbl12San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl12San_2.Name = "Lbl12San_2"
        Me.Lbl12San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12San_2.TabIndex = 26
        Me.Lbl12San_2.Text = "B"
        '
        'Lbl12Sya_4
        '
        Me.Lbl12Sya_4.AutoSize = True
        Me.Lbl12Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl12Sya_4.Name = "Lbl12Sya_4"
        Me.Lbl12Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Sya_4.TabIndex = 27
        Me.Lbl12Sya_4.Text = "B"
        '
        'Lbl12Koku_4
        '
        Me.Lbl12Koku_4.AutoSize = True
        Me.Lbl12Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
