Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Lbl29Sei_3
        '
        Me.Lbl29Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl29Sei_3.Name = "Lbl29Sei_3"
        Me.Lbl29Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sei_3.TabIndex = 41
        Me.Lbl29Sei_3.Text = "B"
        '
        'Lbl29On_2
        '
        Me.Lbl29On_2.AutoSize = True
        Me.Lbl29On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl29On_2.Name = "Lbl29On_2"
        Me.Lbl29On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29On_2.TabIndex = 35
        Me.Lbl29On_2.Text = "B"
        '
        'Lbl29Rika_4
        '
        Me.Lbl29Rika_4.AutoSize = True
        Me.Lbl29Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl29Rika_4.Name = "Lbl29Rika_4"
        Me.Lbl29Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Rika_4.TabIndex = 29
        Me.Lbl29Rika_4.Text = "B"
        '
        'Lbl29On_1
        '
        Me.Lbl29On_1.AutoSize = True
        Me.Lbl29On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl29On_1.Name = "Lbl29On_1"
        Me.Lbl29On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29On_1.TabIndex = 30
        Me.Lbl29On_1.Text = "B"
        '
        'Lbl29Sei_2
        '
        Me.Lbl29Sei_2.AutoSize = True
        Me.Lbl29Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl29Sei_2.Name = "Lbl29Sei_2"
        Me.Lbl29Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sei_2.TabIndex = 37
        Me.Lbl29Sei_2.Text = "B"
        '
        'Lbl29Sei_1
        '
        Me.Lbl29Sei_1.AutoSize = True
        Me.Lbl29Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl29Sei_1.Name = "Lbl29Sei_1"
        Me.Lbl29Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sei_1.TabIndex = 32
        Me.Lbl29Sei_1.Text = "B"
        '
        'Lbl29Rika_3
        '
        Me.Lbl29Rika_3.AutoSize = True
        Me.Lbl29Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl29Rika_3.Name = "Lbl29Rika_3"
        Me.Lbl29Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Rika_3.TabIndex = 28
        Me.Lbl29Rika_3.Text = "B"
        '
        'Lbl29San_4
        '
        Me.Lbl29San_4.AutoSize = True
        Me.Lbl29San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl29San_4.Name = "Lbl29San_4"
        Me.Lbl29San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29San_4.TabIndex = 28
        Me.Lbl29San_4.Text = "B"
        '
        'Lbl29Rika_2
        '
        Me.Lbl29Rika_2.AutoSize = True
        Me.Lbl29Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl29Rika_2.Name = "Lbl29Rika_2"
        Me.Lbl29Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Rika_2.TabIndex = 27
        Me.Lbl29Rika_2.Text = "B"
        '
        'Lbl29San_1
        '
        Me.Lbl29San_1.AutoSize = True
        Me.Lbl29San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl29San_1.Name = "Lbl29San_1"
        Me.Lbl29San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29San_1.TabIndex = 28
        Me.Lbl29San_1.Text = "B"
        '
        'Lbl29Rika_1
        '
        Me.Lbl29Rika_1.AutoSize = True
        Me.Lbl29Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl29Rika_1.Name = "Lbl29Rika_1"
        Me.Lbl29Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Rika_1.TabIndex = 26
        Me.Lbl29Rika_1.Text = "B"
        '
        'Lbl29San_3
        '
        Me.Lbl29San_3.AutoSize = True
        Me.Lbl29San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl29San_3.Name = "Lbl29San_3"
        Me.Lbl29San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29San_3.TabIndex = 27
        Me.Lbl29San_3.Text = "B"
        '
        'Lbl29Sya_2
        '
        Me.Lbl29Sya_2.AutoSize = True
        Me.Lbl29Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl29Sya_2.Name = "Lbl29Sya_2"
        Me.Lbl29Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sya_2.TabIndex = 28
        Me.Lbl29Sya_2.Text = "B"
        '
        'Lbl29San_2
        '
        Me.Lbl29San_2.AutoSize = True
        Me.Lbl29San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl29San_2.Name = "Lbl29San_2"
        Me.Lbl29San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29San_2.TabIndex = 26
        Me.Lbl29San_2.Text = "B"
        '
        'Lbl29Sya_4
        '
        Me.Lbl29Sya_4.AutoSize = True
        Me.Lbl29Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl29Sya_4.Name = "Lbl29Sya_4"
        Me.Lbl29Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sya_4.TabIndex = 27
        Me.Lbl29Sya_4.Text = "B"
        '
        'Lbl29Koku_4
        '
        Me.Lbl29Koku_4.AutoSize = True
        Me.Lbl29Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl29Koku_4.Name = "Lbl29Koku_4"
        Me.Lbl29Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Koku_4.TabIndex = 25
        Me.Lbl29Koku_4.Text = "B"
        '
        'Lbl29Sya_3
        '
        Me.Lbl29Sya_3.AutoSize = True
        Me.Lbl29Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl29Sya_3.Name = "Lbl29Sya_3"
        Me.Lbl29Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sya_3.TabIndex = 26
        Me.Lbl29Sya_3.Text = "B"
        '
        'Lbl29Sya_1
        '
        Me.Lbl29Sya_1.AutoSize = True
        Me.Lbl29Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl29Sya_1.Name = "Lbl29Sya_1"
        Me.Lbl29Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Sya_1.TabIndex = 27
        Me.Lbl29Sya_1.Text = "B"
        '
        'Name29
        '
        Me.Name29.AutoSize = True
        Me.Name29.Location = New System.Drawing.Point(3, 6)
        Me.Name29.Name = "Name29"
        Me.Name29.Size = New System.Drawing.Size(46, 12)
        Me.Name29.TabIndex = 12
        Me.Name29.Text = "Name29"
        '
        'Lbl29Koku_5
        '
        Me.Lbl29Koku_5.AutoSize = True
        Me.Lbl29Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl29Koku_5.Name = "Lbl29Koku_5"
        Me.Lbl29Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Koku_5.TabIndex = 26
        Me.Lbl29Koku_5.Text = "B"
        '
        'Lbl29Koku_3
        '
        Me.Lbl29Koku_3.AutoSize = True
        Me.Lbl29Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl29Koku_3.Name = "Lbl29Koku_3"
        Me.Lbl29Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Koku_3.TabIndex = 24
        Me.Lbl29Koku_3.Text = "B"
        '
        'Lbl29Koku_2
        '
        Me.Lbl29Koku_2.AutoSize = True
        Me.Lbl29Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl29Koku_2.Name = "Lbl29Koku_2"
        Me.Lbl29Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Koku_2.TabIndex = 16
        Me.Lbl29Koku_2.Text = "B"
        '
        'Lbl29Koku_1
        '
        Me.Lbl29Koku_1.AutoSize = True
        Me.Lbl29Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl29Koku_1.Name = "Lbl29Koku_1"
        Me.Lbl29Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Koku_1.TabIndex = 14
        Me.Lbl29Koku_1.Text = "B"
        '
        'P_Name32
        '
        Me.P_Name32.Controls.Add(Me.Lbl32Tai_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Tai_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Kate_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Tai_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Tai_1)
        Me.P_Name32.Controls.Add(Me.Lbl32Zu_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Kate_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Kate_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Kate_1)
        Me.P_Name32.Controls.Add(Me.Lbl32Zu_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Zu_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Zu_1)
        Me.P_Name32.Controls.Add(Me.Lbl32On_4)
        Me.P_Name32.Controls.Add(Me.Lbl32On_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Sei_3)
        Me.P_Name32.Controls.Add(Me.Lbl32On_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Rika_4)
        Me.P_Name32.Controls.Add(Me.Lbl32On_1)
        Me.P_Name32.Controls.Add(Me.Lbl32Sei_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Sei_1)
        Me.P_Name32.Controls.Add(Me.Lbl32Rika_3)
        Me.P_Name32.Controls.Add(Me.Lbl32San_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Rika_2)
        Me.P_Name32.Controls.Add(Me.Lbl32San_1)
        Me.P_Name32.Controls.Add(Me.Lbl32Rika_1)
        Me.P_Name32.Controls.Add(Me.Lbl32San_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Sya_2)
        Me.P_Name32.Controls.Add(Me.Lbl32San_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Sya_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Koku_4)
        Me.P_Name32.Controls.Add(Me.Lbl32Sya_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Sya_1)
        Me.P_Name32.Controls.Add(Me.Name32)
        Me.P_Name32.Controls.Add(Me.Lbl32Koku_5)
        Me.P_Name32.Controls.Add(Me.Lbl32Koku_3)
        Me.P_Name32.Controls.Add(Me.Lbl32Koku_2)
        Me.P_Name32.Controls.Add(Me.Lbl32Koku_1)
        Me.P_Name32.Location = New System.Drawing.Point(2, 846)
        Me.P_Name32.Name = "P_Name32"
        Me.P_Name32.Size = New System.Drawing.Size(960, 21)
        Me.P_Name32.TabIndex = 82
        '
        'Lbl32Tai_2
        '
        Me.Lbl32Tai_2.AutoSize = True
        Me.Lbl32Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl32Tai_2.Name = "Lbl32Tai_2"
        Me.Lbl32Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Tai_2.TabIndex = 112
        Me.Lbl32Tai_2.Text = "B"
        '
        'Lbl32Tai_4
        '
        Me.Lbl32Tai_4.AutoSize = True
        Me.Lbl32Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl32Tai_4.Name = "Lbl32Tai_4"
        Me.Lbl32Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Tai_4.TabIndex = 109
        Me.Lbl32Tai_4.Text = "B"
        '
        'Lbl32Kate_3
        '
        Me.Lbl32Kate_3.AutoSize = True
        Me.Lbl32Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl32Kate_3.Name = "Lbl32Kate_3"
        Me.Lbl32Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Kate_3.TabIndex = 113
        Me.Lbl32Kate_3.Text = "B"
        '
        'Lbl32Tai_3
        '
        Me.Lbl32Tai_3.AutoSize = True
        Me.Lbl32Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl32Tai_3.Name = "Lbl32Tai_3"
        Me.Lbl32Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Tai_3.TabIndex = 108
        Me.Lbl32Tai_3.Text = "B"
        '
        'Lbl32Tai_1
        '
        Me.Lbl32Tai_1.AutoSize = True
        Me.Lbl32Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl32Tai_1.Name = "Lbl32Tai_1"
        Me.Lbl32Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Tai_1.TabIndex = 110
        Me.Lbl32Tai_1.Text = "B"
        '
        'Lbl32Zu_4
        '
        Me.Lbl32Zu_4.AutoSize = True
        Me.Lbl32Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl32Zu_4.Name = "Lbl32Zu_4"
        Me.Lbl32Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Zu_4.TabIndex = 105
        Me.Lbl32Zu_4.Text = "B"
        '
        'Lbl32Kate_4
        '
        Me.Lbl32Kate_4.AutoSize = True
        Me.Lbl32Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl32Kate_4.Name = "Lbl32Kate_4"
        Me.Lbl32Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Kate_4.TabIndex = 106
        Me.Lbl32Kate_4.Text = "B"
        '
        'Lbl32Kate_2
        '
        Me.Lbl32Kate_2.AutoSize = True
        Me.Lbl32Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl32Kate_2.Name = "Lbl32Kate_2"
        Me.Lbl32Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Kate_2.TabIndex = 111
        Me.Lbl32Kate_2.Text = "B"
        '
        'Lbl32Kate_1
        '
        Me.Lbl32Kate_1.AutoSize = True
        Me.Lbl32Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl32Kate_1.Name = "Lbl32Kate_1"
        Me.Lbl32Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Kate_1.TabIndex = 107
        Me.Lbl32Kate_1.Text = "B"
        '
        'Lbl32Zu_3
        '
        Me.Lbl32Zu_3.AutoSize = True
        Me.Lbl32Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl32Zu_3.Name = "Lbl32Zu_3"
        Me.Lbl32Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Zu_3.TabIndex = 104
        Me.Lbl32Zu_3.Text = "B"
        '
        'Lbl32Zu_2
        '
        Me.Lbl32Zu_2.AutoSize = True
        Me.Lbl32Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl32Zu_2.Name = "Lbl32Zu_2"
        Me.Lbl32Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Zu_2.TabIndex = 103
        Me.Lbl32Zu_2.Text = "B"
        '
        'Lbl32Zu_1
        '
        Me.Lbl32Zu_1.AutoSize = True
        Me.Lbl32Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl32Zu_1.Name = "Lbl32Zu_1"
        Me.Lbl32Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Zu_1.TabIndex = 102
        Me.Lbl32Zu_1.Text = "B"
        '
        'Lbl32On_4
        '
        Me.Lbl32On_4.AutoSize = True
        Me.Lbl32On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl32On_4.Name = "Lbl32On_4"
        Me.Lbl32On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32On_4.TabIndex = 101
        Me.Lbl32On_4.Text = "B"
        '
        'Lbl32On_3
        '
        Me.Lbl32On_3.AutoSize = True
        Me.Lbl32On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl32On_3.Name = "Lbl32On_3"
        Me.Lbl32On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32On_3.TabIndex = 40
        Me.Lbl32On_3.Text = "B"
        '
        'Lbl32Sei_3
        '
        Me.Lbl32Sei_3.AutoSize = True
        Me.Lbl32Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl32Sei_3.Name = "Lbl32Sei_3"
        Me.Lbl32Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sei_3.TabIndex = 41
        Me.Lbl32Sei_3.Text = "B"
        '
        'Lbl32On_2
        '
        Me.Lbl32On_2.AutoSize = True
        Me.Lbl32On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl32On_2.Name = "Lbl32On_2"
        Me.Lbl32On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32On_2.TabIndex = 35
        Me.Lbl32On_2.Text = "B"
        '
        'Lbl32Rika_4
        '
        Me.Lbl32Rika_4.AutoSize = True
        Me.Lbl32Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl32Rika_4.Name = "Lbl32Rika_4"
        Me.Lbl32Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Rika_4.TabIndex = 29
        Me.Lbl32Rika_4.Text = "B"
        '
        'Lbl32On_1
        '
        Me.Lbl32On_1.AutoSize = True
        Me.Lbl32On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl32On_1.Name = "Lbl32On_1"
        Me.Lbl32On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32On_1.TabIndex = 30
        Me.Lbl32On_1.Text = "B"
        '
        'Lbl32Sei_2
        '
        Me.Lbl32Sei_2.AutoSize = True
        Me.Lbl32Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl32Sei_2.Name = "Lbl32Sei_2"
        Me.Lbl32Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sei_2.TabIndex = 37
        Me.Lbl32Sei_2.Text = "B"
        '
        'Lbl32Sei_1
        '
        Me.Lbl32Sei_1.AutoSize = True
        Me.Lbl32Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl32Sei_1.Name = "Lbl32Sei_1"
        Me.Lbl32Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sei_1.TabIndex = 32
        Me.Lbl32Sei_1.Text = "B"
        '
        'Lbl32Rika_3
        '
        Me.Lbl32Rika_3.AutoSize = True
        Me.Lbl32Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl32Rika_3.Name = "Lbl32Rika_3"
        Me.Lbl32Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Rika_3.TabIndex = 28
        Me.Lbl32Rika_3.Text = "B"
        '
        'Lbl32San_4
        '
        Me.Lbl32San_4.AutoSize = True
        Me.Lbl32San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl32San_4.Name = "Lbl32San_4"
        Me.Lbl32San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32San_4.TabIndex = 28
        Me.Lbl32San_4.Text = "B"
        '
        'Lbl32Rika_2
        '
        Me.Lbl32Rika_2.AutoSize = True
        Me.Lbl32Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl32Rika_2.Name = "Lbl32Rika_2"
        Me.Lbl32Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Rika_2.TabIndex = 27
        Me.Lbl32Rika_2.Text = "B"
        '
        'Lbl32San_1
        '
        Me.Lbl32San_1.AutoSize = True
        Me.Lbl32San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl32San_1.Name = "Lbl32San_1"
        Me.Lbl32San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32San_1.TabIndex = 28
        Me.Lbl32San_1.Text = "B"
        '
        'Lbl32Rika_1
        '
        Me.Lbl32Rika_1.AutoSize = True
        Me.Lbl32Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl32Rika_1.Name = "Lbl32Rika_1"
        Me.Lbl32Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Rika_1.TabIndex = 26
        Me.Lbl32Rika_1.Text = "B"
        '
        'Lbl32San_3
        '
        Me.Lbl32San_3.AutoSize = True
        Me.Lbl32San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl32San_3.Name = "Lbl32San_3"
        Me.Lbl32San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32San_3.TabIndex = 27
        Me.Lbl32San_3.Text = "B"
        '
        'Lbl32Sya_2
        '
        Me.Lbl32Sya_2.AutoSize = True
        Me.Lbl32Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl32Sya_2.Name = "Lbl32Sya_2"
        Me.Lbl32Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sya_2.TabIndex = 28
        Me.Lbl32Sya_2.Text = "B"
        '
        'Lbl32San_2
        '
        Me.Lbl32San_2.AutoSize = True
        Me.Lbl32San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl32San_2.Name = "Lbl32San_2"
        Me.Lbl32San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32San_2.TabIndex = 26
        Me.Lbl32San_2.Text = "B"
        '
        'Lbl32Sya_4
        '
        Me.Lbl32Sya_4.AutoSize = True
        Me.Lbl32Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl32Sya_4.Name = "Lbl32Sya_4"
        Me.Lbl32Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sya_4.TabIndex = 27
        Me.Lbl32Sya_4.Text = "B"
        '
        'Lbl32Koku_4
        '
        Me.Lbl32Koku_4.AutoSize = True
        Me.Lbl32Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl32Koku_4.Name = "Lbl32Koku_4"
        Me.Lbl32Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Koku_4.TabIndex = 25
        Me.Lbl32Koku_4.Text = "B"
        '
        'Lbl32Sya_3
        '
        Me.Lbl32Sya_3.AutoSize = True
        Me.Lbl32Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl32Sya_3.Name = "Lbl32Sya_3"
        Me.Lbl32Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sya_3.TabIndex = 26
        Me.Lbl32Sya_3.Text = "B"
        '
        'Lbl32Sya_1
        '
        Me.Lbl32Sya_1.AutoSize = True
        Me.Lbl32Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl32Sya_1.Name = "Lbl32Sya_1"
        Me.Lbl32Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Sya_1.TabIndex = 27
        Me.Lbl32Sya_1.Text = "B"
        '
        'Name32
        '
        Me.Name32.AutoSize = True
        Me.Name32.Location = New System.Drawing.Point(3, 6)
        Me.Name32.Name = "Name32"
        Me.Name32.Size = New System.Drawing.Size(46, 12)
        Me.Name32.TabIndex = 12
        Me.Name32.Text = "Name32"
        '
        'Lbl32Koku_5
        '
        Me.Lbl32Koku_5.AutoSize = True
        Me.Lbl32Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl32Koku_5.Name = "Lbl32Koku_5"
        Me.Lbl32Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Koku_5.TabIndex = 26
        Me.Lbl32Koku_5.Text = "B"
        '
        'Lbl32Koku_3
        '
        Me.Lbl32Koku_3.AutoSize = True
        Me.Lbl32Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl32Koku_3.Name = "Lbl32Koku_3"
        Me.Lbl32Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Koku_3.TabIndex = 24
        Me.Lbl32Koku_3.Text = "B"
        '
        'Lbl32Koku_2
        '
        Me.Lbl32Koku_2.AutoSize = True
        Me.Lbl32Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl32Koku_2.Name = "Lbl32Koku_2"
        Me.Lbl32Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Koku_2.TabIndex = 16
        Me.Lbl32Koku_2.Text = "B"
        '
        'Lbl32Koku_1
        '
        Me.Lbl32Koku_1.AutoSize = True
        Me.Lbl32Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl32Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl32Koku_1.Name = "Lbl32Koku_1"
        Me.Lbl32Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl32Koku_1.TabIndex = 14
        Me.Lbl32Koku_1.Text = "B"
        '
        'P_Name28
        '
        Me.P_Name28.Controls.Add(Me.Lbl28Tai_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Tai_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Kate_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Tai_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Tai_1)
        Me.P_Name28.Controls.Add(Me.Lbl28Zu_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Kate_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Kate_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Kate_1)
        Me.P_Name28.Controls.Add(Me.Lbl28Zu_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Zu_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Zu_1)
        Me.P_Name28.Controls.Add(Me.Lbl28On_4)
        Me.P_Name28.Controls.Add(Me.Lbl28On_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Sei_3)
        Me.P_Name28.Controls.Add(Me.Lbl28On_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Rika_4)
        Me.P_Name28.Controls.Add(Me.Lbl28On_1)
        Me.P_Name28.Controls.Add(Me.Lbl28Sei_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Sei_1)
        Me.P_Name28.Controls.Add(Me.Lbl28Rika_3)
        Me.P_Name28.Controls.Add(Me.Lbl28San_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Rika_2)
        Me.P_Name28.Controls.Add(Me.Lbl28San_1)
        Me.P_Name28.Controls.Add(Me.Lbl28Rika_1)
        Me.P_Name28.Controls.Add(Me.Lbl28San_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Sya_2)
        Me.P_Name28.Controls.Add(Me.Lbl28San_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Sya_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Koku_4)
        Me.P_Name28.Controls.Add(Me.Lbl28Sya_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Sya_1)
        Me.P_Name28.Controls.Add(Me.Name28)
        Me.P_Name28.Controls.Add(Me.Lbl28Koku_5)
        Me.P_Name28.Controls.Add(Me.Lbl28Koku_3)
        Me.P_Name28.Controls.Add(Me.Lbl28Koku_2)
        Me.P_Name28.Controls.Add(Me.Lbl28Koku_1)
        Me.P_Name28.Location = New System.Drawing.Point(2, 738)
        Me.P_Name28.Name = "P_Name28"
        Me.P_Name28.Size = New System.Drawing.Size(960, 21)
        Me.P_Name28.TabIndex = 78
        '
        'Lbl28Tai_2
        '
        Me.Lbl28Tai_2.AutoSize = True
        Me.Lbl28Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl28Tai_2.Name = "Lbl28Tai_2"
        Me.Lbl28Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Tai_2.TabIndex = 112
        Me.Lbl28Tai_2.Text = "B"
        '
        'Lbl28Tai_4
        '
        Me.Lbl28Tai_4.AutoSize = True
        Me.Lbl28Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl28Tai_4.Name = "Lbl28Tai_4"
        Me.Lbl28Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Tai_4.TabIndex = 109
        Me.Lbl28Tai_4.Text = "B"
        '
        'Lbl28Kate_3
        '
        Me.Lbl28Kate_3.AutoSize = True
        Me.Lbl28Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl28Kate_3.Name = "Lbl28Kate_3"
        Me.Lbl28Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kate_3.TabIndex = 113
        Me.Lbl28Kate_3.Text = "B"
        '
        'Lbl28Tai_3
        '
        Me.Lbl28Tai_3.AutoSize = True
        Me.Lbl28Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl28Tai_3.Name = "Lbl28Tai_3"
        Me.Lbl28Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Tai_3.TabIndex = 108
        Me.Lbl28Tai_3.Text = "B"
        '
        'Lbl28Tai_1
        '
        Me.Lbl28Tai_1.AutoSize = True
        Me.Lbl28Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl28Tai_1.Name = "Lbl28Tai_1"
        Me.Lbl28Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Tai_1.TabIndex = 110
        Me.Lbl28Tai_1.Text = "B"
        '
        'Lbl28Zu_4
        '
        Me.Lbl28Zu_4.AutoSize = True
        Me.Lbl28Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl28Zu_4.Name = "Lbl28Zu_4"
        Me.Lbl28Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Zu_4.TabIndex = 105
        Me.Lbl28Zu_4.Text = "B"
        '
        'Lbl28Kate_4
        '
        Me.Lbl28Kate_4.AutoSize = True
        Me.Lbl28Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl28Kate_4.Name = "Lbl28Kate_4"
        Me.Lbl28Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kate_4.TabIndex = 106
        Me.Lbl28Kate_4.Text = "B"
        '
        'Lbl28Kate_2
        '
        Me.Lbl28Kate_2.AutoSize = True
        Me.Lbl28Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl28Kate_2.Name = "Lbl28Kate_2"
        Me.Lbl28Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kate_2.TabIndex = 111
        Me.Lbl28Kate_2.Text = "B"
        '
        'Lbl28Kate_1
        '
        Me.Lbl28Kate_1.AutoSize = True
        Me.Lbl28Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl28Kate_1.Name = "Lbl28Kate_1"
        Me.Lbl28Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kate_1.TabIndex = 107
        Me.Lbl28Kate_1.Text = "B"
        '
        'Lbl28Zu_3
        '
        Me.Lbl28Zu_3.AutoSize = True
        Me.Lbl28Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl28Zu_3.Name = "Lbl28Zu_3"
        Me.Lbl28Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Zu_3.TabIndex = 104
        Me.Lbl28Zu_3.Text = "B"
        '
        'Lbl28Zu_2
        '
        Me.Lbl28Zu_2.AutoSize = True
        Me.Lbl28Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl28Zu_2.Name = "Lbl28Zu_2"
        Me.Lbl28Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Zu_2.TabIndex = 103
        Me.Lbl28Zu_2.Text = "B"
        '
        'Lbl28Zu_1
        '
        Me.Lbl28Zu_1.AutoSize = True
        Me.Lbl28Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl28Zu_1.Name = "Lbl28Zu_1"
        Me.Lbl28Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Zu_1.TabIndex = 102
        Me.Lbl28Zu_1.Text = "B"
        '
        'Lbl28On_4
        '
        Me.Lbl28On_4.AutoSize = True
        Me.Lbl28On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl28On_4.Name = "Lbl28On_4"
        Me.Lbl28On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28On_4.TabIndex = 101
        Me.Lbl28On_4.Text = "B"
        '
        'Lbl28On_3
        '
        Me.Lbl28On_3.AutoSize = True
        Me.Lbl28On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl28On_3.Name = "Lbl28On_3"
        Me.Lbl28On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28On_3.TabIndex = 40
        Me.Lbl28On_3.Text = "B"
        '
        'Lbl28Sei_3
        '
        Me.Lbl28Sei_3.AutoSize = True
        Me.Lbl28Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl28Sei_3.Name = "Lbl28Sei_3"
        Me.Lbl28Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sei_3.TabIndex = 41
        Me.Lbl28Sei_3.Text = "B"
        '
        'Lbl28On_2
        '
        Me.Lbl28On_2.AutoSize = True
        Me.Lbl28On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl28On_2.Name = "Lbl28On_2"
        Me.Lbl28On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28On_2.TabIndex = 35
        Me.Lbl28On_2.Text = "B"
        '
        'Lbl28Rika_4
        '
        Me.Lbl28Rika_4.AutoSize = True
        Me.Lbl28Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl28Rika_4.Name = "Lbl28Rika_4"
        Me.Lbl28Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Rika_4.TabIndex = 29
        Me.Lbl28Rika_4.Text = "B"
        '
        'Lbl28On_1
        '
        Me.Lbl28On_1.AutoSize = True
        Me.Lbl28On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl28On_1.Name = "Lbl28On_1"
        Me.Lbl28On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28On_1.TabIndex = 30
        Me.Lbl28On_1.Text = "B"
        '
        'Lbl28Sei_2
        '
        Me.Lbl28Sei_2.AutoSize = True
        Me.Lbl28Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl28Sei_2.Name = "Lbl28Sei_2"
        Me.Lbl28Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sei_2.TabIndex = 37
        Me.Lbl28Sei_2.Text = "B"
        '
        'Lbl28Sei_1
        '
        Me.Lbl28Sei_1.AutoSize = True
        Me.Lbl28Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl28Sei_1.Name = "Lbl28Sei_1"
        Me.Lbl28Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sei_1.TabIndex = 32
        Me.Lbl28Sei_1.Text = "B"
        '
        'Lbl28Rika_3
        '
        Me.Lbl28Rika_3.AutoSize = True
        Me.Lbl28Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl28Rika_3.Name = "Lbl28Rika_3"
        Me.Lbl28Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Rika_3.TabIndex = 28
        Me.Lbl28Rika_3.Text = "B"
        '
        'Lbl28San_4
        '
        Me.Lbl28San_4.AutoSize = True
        Me.Lbl28San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl28San_4.Name = "Lbl28San_4"
        Me.Lbl28San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28San_4.TabIndex = 28
        Me.Lbl28San_4.Text = "B"
        '
        'Lbl28Rika_2
        '
        Me.Lbl28Rika_2.AutoSize = True
        Me.Lbl28Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl28Rika_2.Name = "Lbl28Rika_2"
        Me.Lbl28Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Rika_2.TabIndex = 27
        Me.Lbl28Rika_2.Text = "B"
        '
        'Lbl28San_1
        '
        Me.Lbl28San_1.AutoSize = True
        Me.Lbl28San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl28San_1.Name = "Lbl28San_1"
        Me.Lbl28San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28San_1.TabIndex = 28
        Me.Lbl28San_1.Text = "B"
        '
        'Lbl28Rika_1
        '
        Me.Lbl28Rika_1.AutoSize = True
        Me.Lbl28Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl28Rika_1.Name = "Lbl28Rika_1"
        Me.Lbl28Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Rika_1.TabIndex = 26
        Me.Lbl28Rika_1.Text = "B"
        '
        'Lbl28San_3
        '
        Me.Lbl28San_3.AutoSize = True
        Me.Lbl28San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl28San_3.Name = "Lbl28San_3"
        Me.Lbl28San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28San_3.TabIndex = 27
        Me.Lbl28San_3.Text = "B"
        '
        'Lbl28Sya_2
        '
        Me.Lbl28Sya_2.AutoSize = True
        Me.Lbl28Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl28Sya_2.Name = "Lbl28Sya_2"
        Me.Lbl28Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sya_2.TabIndex = 28
        Me.Lbl28Sya_2.Text = "B"
        '
        'Lbl28San_2
        '
        Me.Lbl28San_2.AutoSize = True
        Me.Lbl28San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl28San_2.Name = "Lbl28San_2"
        Me.Lbl28San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28San_2.TabIndex = 26
        Me.Lbl28San_2.Text = "B"
        '
        'Lbl28Sya_4
        '
        Me.Lbl28Sya_4.AutoSize = True
    End Sub

End Class
