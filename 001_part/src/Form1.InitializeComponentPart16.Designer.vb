Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        '
        'P_Name4
        '
        Me.P_Name4.TabIndex = 57
        '
        'Lbl4Tai_2
        '
        Me.Lbl4Tai_2.AutoSize = True
        Me.Lbl4Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl4Tai_2.Name = "Lbl4Tai_2"
        Me.Lbl4Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Tai_2.TabIndex = 108
        Me.Lbl4Tai_2.Text = "B"
        '
        'Lbl4Tai_4
        '
        Me.Lbl4Tai_4.AutoSize = True
        Me.Lbl4Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl4Tai_4.Name = "Lbl4Tai_4"
        Me.Lbl4Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Tai_4.TabIndex = 105
        Me.Lbl4Tai_4.Text = "B"
        '
        'Lbl4Kate_3
        '
        Me.Lbl4Kate_3.AutoSize = True
        Me.Lbl4Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl4Kate_3.Name = "Lbl4Kate_3"
        Me.Lbl4Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kate_3.TabIndex = 109
        Me.Lbl4Kate_3.Text = "B"
        '
        'Lbl4Tai_3
        '
        Me.Lbl4Tai_3.AutoSize = True
        Me.Lbl4Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl4Tai_3.Name = "Lbl4Tai_3"
        Me.Lbl4Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Tai_3.TabIndex = 104
        Me.Lbl4Tai_3.Text = "B"
        '
        'Lbl4Tai_1
        '
        Me.Lbl4Tai_1.AutoSize = True
        Me.Lbl4Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl4Tai_1.Name = "Lbl4Tai_1"
        Me.Lbl4Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Tai_1.TabIndex = 106
        Me.Lbl4Tai_1.Text = "B"
        '
        'Lbl4Zu_4
        '
        Me.Lbl4Zu_4.AutoSize = True
        Me.Lbl4Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl4Zu_4.Name = "Lbl4Zu_4"
        Me.Lbl4Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Zu_4.TabIndex = 101
        Me.Lbl4Zu_4.Text = "B"
        '
        'Lbl4Kate_4
        '
        Me.Lbl4Kate_4.AutoSize = True
        Me.Lbl4Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl4Kate_4.Name = "Lbl4Kate_4"
        Me.Lbl4Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kate_4.TabIndex = 102
        Me.Lbl4Kate_4.Text = "B"
        '
        'Lbl4Kate_2
        '
        Me.Lbl4Kate_2.AutoSize = True
        Me.Lbl4Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl4Kate_2.Name = "Lbl4Kate_2"
        Me.Lbl4Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kate_2.TabIndex = 107
        Me.Lbl4Kate_2.Text = "B"
        '
        'Lbl4Kate_1
        '
        Me.Lbl4Kate_1.AutoSize = True
        Me.Lbl4Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl4Kate_1.Name = "Lbl4Kate_1"
        Me.Lbl4Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kate_1.TabIndex = 103
        Me.Lbl4Kate_1.Text = "B"
        '
        'Lbl4Zu_3
        '
        Me.Lbl4Zu_3.AutoSize = True
        Me.Lbl4Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl4Zu_3.Name = "Lbl4Zu_3"
        Me.Lbl4Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Zu_3.TabIndex = 100
        Me.Lbl4Zu_3.Text = "B"
        '
        'Lbl4Zu_2
        '
        Me.Lbl4Zu_2.AutoSize = True
        Me.Lbl4Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl4Zu_2.Name = "Lbl4Zu_2"
        Me.Lbl4Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Zu_2.TabIndex = 99
        Me.Lbl4Zu_2.Text = "B"
        '
        'Lbl4Zu_1
        '
        Me.Lbl4Zu_1.AutoSize = True
        Me.Lbl4Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl4Zu_1.Name = "Lbl4Zu_1"
        Me.Lbl4Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Zu_1.TabIndex = 98
        Me.Lbl4Zu_1.Text = "B"
        '
        'Lbl4On_4
        '
        Me.Lbl4On_4.AutoSize = True
        Me.Lbl4On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl4On_4.Name = "Lbl4On_4"
        Me.Lbl4On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4On_4.TabIndex = 97
        Me.Lbl4On_4.Text = "B"
        '
        'Lbl4On_3
        '
        Me.Lbl4On_3.AutoSize = True
        Me.Lbl4On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl4On_3.Name = "Lbl4On_3"
        Me.Lbl4On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4On_3.TabIndex = 40
        Me.Lbl4On_3.Text = "B"
        '
        'Lbl4Sei_3
        '
        Me.Lbl4Sei_3.AutoSize = True
        Me.Lbl4Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl4Sei_3.Name = "Lbl4Sei_3"
        Me.Lbl4Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sei_3.TabIndex = 41
        Me.Lbl4Sei_3.Text = "B"
        '
        'Lbl4On_2
        '
        Me.Lbl4On_2.AutoSize = True
        Me.Lbl4On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl4On_2.Name = "Lbl4On_2"
        Me.Lbl4On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4On_2.TabIndex = 35
        Me.Lbl4On_2.Text = "B"
        '
        'Lbl4Rika_4
        '
        Me.Lbl4Rika_4.AutoSize = True
        Me.Lbl4Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl4Rika_4.Name = "Lbl4Rika_4"
        Me.Lbl4Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Rika_4.TabIndex = 29
        Me.Lbl4Rika_4.Text = "B"
        '
        'Lbl4On_1
        '
        Me.Lbl4On_1.AutoSize = True
        Me.Lbl4On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl4On_1.Name = "Lbl4On_1"
        Me.Lbl4On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4On_1.TabIndex = 30
        Me.Lbl4On_1.Text = "B"
        '
        'Lbl4Sei_2
        '
        Me.Lbl4Sei_2.AutoSize = True
        Me.Lbl4Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl4Sei_2.Name = "Lbl4Sei_2"
        Me.Lbl4Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sei_2.TabIndex = 37
        Me.Lbl4Sei_2.Text = "B"
        '
        'Lbl4Sei_1
        '
        Me.Lbl4Sei_1.AutoSize = True
        Me.Lbl4Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl4Sei_1.Name = "Lbl4Sei_1"
        Me.Lbl4Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sei_1.TabIndex = 32
        Me.Lbl4Sei_1.Text = "B"
        '
        'Lbl4Rika_3
        '
        Me.Lbl4Rika_3.AutoSize = True
        Me.Lbl4Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl4Rika_3.Name = "Lbl4Rika_3"
        Me.Lbl4Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Rika_3.TabIndex = 28
        Me.Lbl4Rika_3.Text = "B"
        '
        'Lbl4San_4
        '
        Me.Lbl4San_4.AutoSize = True
        Me.Lbl4San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl4San_4.Name = "Lbl4San_4"
        Me.Lbl4San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4San_4.TabIndex = 28
        Me.Lbl4San_4.Text = "B"
        '
        'Lbl4Rika_2
        '
        Me.Lbl4Rika_2.AutoSize = True
        Me.Lbl4Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl4Rika_2.Name = "Lbl4Rika_2"
        Me.Lbl4Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Rika_2.TabIndex = 27
        Me.Lbl4Rika_2.Text = "B"
        '
        'Lbl4San_1
        '
        Me.Lbl4San_1.AutoSize = True
        Me.Lbl4San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl4San_1.Name = "Lbl4San_1"
        Me.Lbl4San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4San_1.TabIndex = 28
        Me.Lbl4San_1.Text = "B"
        '
        'Lbl4Rika_1
        '
        Me.Lbl4Rika_1.AutoSize = True
        Me.Lbl4Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl4Rika_1.Name = "Lbl4Rika_1"
        Me.Lbl4Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Rika_1.TabIndex = 26
        Me.Lbl4Rika_1.Text = "B"
        '
        'Lbl4San_3
        '
        Me.Lbl4San_3.AutoSize = True
        Me.Lbl4San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl4San_3.Name = "Lbl4San_3"
        Me.Lbl4San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4San_3.TabIndex = 27
        Me.Lbl4San_3.Text = "B"
        '
        'Lbl4Sya_2
        '
        Me.Lbl4Sya_2.AutoSize = True
        Me.Lbl4Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl4Sya_2.Name = "Lbl4Sya_2"
        Me.Lbl4Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sya_2.TabIndex = 28
        Me.Lbl4Sya_2.Text = "B"
        '
        'Lbl4San_2
        '
        Me.Lbl4San_2.AutoSize = True
        Me.Lbl4San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl4San_2.Name = "Lbl4San_2"
        Me.Lbl4San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4San_2.TabIndex = 26
        Me.Lbl4San_2.Text = "B"
        '
        'Lbl4Sya_4
        '
        Me.Lbl4Sya_4.AutoSize = True
        Me.Lbl4Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl4Sya_4.Name = "Lbl4Sya_4"
        Me.Lbl4Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sya_4.TabIndex = 27
        Me.Lbl4Sya_4.Text = "B"
        '
        'Lbl4Koku_4
        '
        Me.Lbl4Koku_4.AutoSize = True
        Me.Lbl4Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl4Koku_4.Name = "Lbl4Koku_4"
        Me.Lbl4Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Koku_4.TabIndex = 25
        Me.Lbl4Koku_4.Text = "B"
        '
        'Lbl4Sya_3
        '
        Me.Lbl4Sya_3.AutoSize = True
        Me.Lbl4Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl4Sya_3.Name = "Lbl4Sya_3"
        Me.Lbl4Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sya_3.TabIndex = 26
        Me.Lbl4Sya_3.Text = "B"
        '
        'Lbl4Sya_1
        '
        Me.Lbl4Sya_1.AutoSize = True
        Me.Lbl4Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl4Sya_1.Name = "Lbl4Sya_1"
        Me.Lbl4Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Sya_1.TabIndex = 27
        Me.Lbl4Sya_1.Text = "B"
        '
        'Name4
        '
        Me.Name4.AutoSize = True
        Me.Name4.Location = New System.Drawing.Point(3, 6)
        Me.Name4.Name = "Name4"
        Me.Name4.Size = New System.Drawing.Size(40, 12)
        Me.Name4.TabIndex = 12
        Me.Name4.Text = "Name4"
        '
        'Lbl4Koku_5
        '
        Me.Lbl4Koku_5.AutoSize = True
        Me.Lbl4Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl4Koku_5.Name = "Lbl4Koku_5"
        Me.Lbl4Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Koku_5.TabIndex = 26
        Me.Lbl4Koku_5.Text = "B"
        '
        'Lbl4Koku_3
        '
        Me.Lbl4Koku_3.AutoSize = True
        Me.Lbl4Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl4Koku_3.Name = "Lbl4Koku_3"
        Me.Lbl4Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Koku_3.TabIndex = 24
        Me.Lbl4Koku_3.Text = "B"
        '
        'Lbl4Koku_2
        '
        Me.Lbl4Koku_2.AutoSize = True
        Me.Lbl4Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl4Koku_2.Name = "Lbl4Koku_2"
        Me.Lbl4Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Koku_2.TabIndex = 16
        Me.Lbl4Koku_2.Text = "B"
        '
        'Lbl4Koku_1
        '
        Me.Lbl4Koku_1.AutoSize = True
        Me.Lbl4Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl4Koku_1.Name = "Lbl4Koku_1"
        Me.Lbl4Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Koku_1.TabIndex = 14
        Me.Lbl4Koku_1.Text = "B"
        '
        'P_Name21
        '
        Me.P_Name21.Controls.Add(Me.Lbl21Tai_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Tai_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Kate_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Tai_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Tai_1)
        Me.P_Name21.Controls.Add(Me.Lbl21Zu_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Kate_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Kate_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Kate_1)
        Me.P_Name21.Controls.Add(Me.Lbl21Zu_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Zu_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Zu_1)
        Me.P_Name21.Controls.Add(Me.Lbl21On_4)
        Me.P_Name21.Controls.Add(Me.Lbl21On_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Sei_3)
        Me.P_Name21.Controls.Add(Me.Lbl21On_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Rika_4)
        Me.P_Name21.Controls.Add(Me.Lbl21On_1)
        Me.P_Name21.Controls.Add(Me.Lbl21Sei_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Sei_1)
        Me.P_Name21.Controls.Add(Me.Lbl21Rika_3)
        Me.P_Name21.Controls.Add(Me.Lbl21San_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Rika_2)
        Me.P_Name21.Controls.Add(Me.Lbl21San_1)
        Me.P_Name21.Controls.Add(Me.Lbl21Rika_1)
        Me.P_Name21.Controls.Add(Me.Lbl21San_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Sya_2)
        Me.P_Name21.Controls.Add(Me.Lbl21San_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Sya_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Koku_4)
        Me.P_Name21.Controls.Add(Me.Lbl21Sya_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Sya_1)
        Me.P_Name21.Controls.Add(Me.Name21)
        Me.P_Name21.Controls.Add(Me.Lbl21Koku_5)
        Me.P_Name21.Controls.Add(Me.Lbl21Koku_3)
        Me.P_Name21.Controls.Add(Me.Lbl21Koku_2)
        Me.P_Name21.Controls.Add(Me.Lbl21Koku_1)
        Me.P_Name21.Location = New System.Drawing.Point(2, 548)
        Me.P_Name21.Name = "P_Name21"
        Me.P_Name21.Size = New System.Drawing.Size(960, 21)
        Me.P_Name21.TabIndex = 76
        '
        'Lbl21Tai_2
        '
        Me.Lbl21Tai_2.AutoSize = True
        Me.Lbl21Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl21Tai_2.Name = "Lbl21Tai_2"
        Me.Lbl21Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Tai_2.TabIndex = 111
        Me.Lbl21Tai_2.Text = "B"
        '
        'Lbl21Tai_4
        '
        Me.Lbl21Tai_4.AutoSize = True
        Me.Lbl21Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl21Tai_4.Name = "Lbl21Tai_4"
        Me.Lbl21Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Tai_4.TabIndex = 108
        Me.Lbl21Tai_4.Text = "B"
        '
        'Lbl21Kate_3
        '
        Me.Lbl21Kate_3.AutoSize = True
        Me.Lbl21Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl21Kate_3.Name = "Lbl21Kate_3"
        Me.Lbl21Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kate_3.TabIndex = 112
        Me.Lbl21Kate_3.Text = "B"
        '
        'Lbl21Tai_3
        '
        Me.Lbl21Tai_3.AutoSize = True
        Me.Lbl21Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl21Tai_3.Name = "Lbl21Tai_3"
        Me.Lbl21Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Tai_3.TabIndex = 107
        Me.Lbl21Tai_3.Text = "B"
        '
        'Lbl21Tai_1
        '
        Me.Lbl21Tai_1.AutoSize = True
        Me.Lbl21Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl21Tai_1.Name = "Lbl21Tai_1"
        Me.Lbl21Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Tai_1.TabIndex = 109
        Me.Lbl21Tai_1.Text = "B"
        '
        'Lbl21Zu_4
        '
        Me.Lbl21Zu_4.AutoSize = True
        Me.Lbl21Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl21Zu_4.Name = "Lbl21Zu_4"
        Me.Lbl21Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Zu_4.TabIndex = 104
        Me.Lbl21Zu_4.Text = "B"
        '
        'Lbl21Kate_4
        '
        Me.Lbl21Kate_4.AutoSize = True
        Me.Lbl21Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl21Kate_4.Name = "Lbl21Kate_4"
        Me.Lbl21Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kate_4.TabIndex = 105
        Me.Lbl21Kate_4.Text = "B"
        '
        'Lbl21Kate_2
        '
        Me.Lbl21Kate_2.AutoSize = True
        Me.Lbl21Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl21Kate_2.Name = "Lbl21Kate_2"
        Me.Lbl21Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kate_2.TabIndex = 110
        Me.Lbl21Kate_2.Text = "B"
        '
        'Lbl21Kate_1
        '
        Me.Lbl21Kate_1.AutoSize = True
        Me.Lbl21Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl21Kate_1.Name = "Lbl21Kate_1"
        Me.Lbl21Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kate_1.TabIndex = 106
        Me.Lbl21Kate_1.Text = "B"
        '
        'Lbl21Zu_3
        '
        Me.Lbl21Zu_3.AutoSize = True
        Me.Lbl21Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl21Zu_3.Name = "Lbl21Zu_3"
        Me.Lbl21Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Zu_3.TabIndex = 103
        Me.Lbl21Zu_3.Text = "B"
        '
        'Lbl21Zu_2
        '
        Me.Lbl21Zu_2.AutoSize = True
        Me.Lbl21Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl21Zu_2.Name = "Lbl21Zu_2"
        Me.Lbl21Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Zu_2.TabIndex = 102
        Me.Lbl21Zu_2.Text = "B"
        '
        'Lbl21Zu_1
        '
        Me.Lbl21Zu_1.AutoSize = True
        Me.Lbl21Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl21Zu_1.Name = "Lbl21Zu_1"
        Me.Lbl21Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Zu_1.TabIndex = 101
        Me.Lbl21Zu_1.Text = "B"
        '
        'Lbl21On_4
        '
        Me.Lbl21On_4.AutoSize = True
        Me.Lbl21On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl21On_4.Name = "Lbl21On_4"
        Me.Lbl21On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21On_4.TabIndex = 100
        Me.Lbl21On_4.Text = "B"
        '
        'Lbl21On_3
        '
        Me.Lbl21On_3.AutoSize = True
        Me.Lbl21On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl21On_3.Name = "Lbl21On_3"
        Me.Lbl21On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21On_3.TabIndex = 40
        Me.Lbl21On_3.Text = "B"
        '
        'Lbl21Sei_3
        '
        Me.Lbl21Sei_3.AutoSize = True
        Me.Lbl21Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl21Sei_3.Name = "Lbl21Sei_3"
        Me.Lbl21Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sei_3.TabIndex = 41
        Me.Lbl21Sei_3.Text = "B"
        '
        'Lbl21On_2
        '
        Me.Lbl21On_2.AutoSize = True
        Me.Lbl21On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl21On_2.Name = "Lbl21On_2"
        Me.Lbl21On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21On_2.TabIndex = 35
        Me.Lbl21On_2.Text = "B"
        '
        'Lbl21Rika_4
        '
        Me.Lbl21Rika_4.AutoSize = True
        Me.Lbl21Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl21Rika_4.Name = "Lbl21Rika_4"
        Me.Lbl21Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Rika_4.TabIndex = 29
        Me.Lbl21Rika_4.Text = "B"
        '
        'Lbl21On_1
        '
        Me.Lbl21On_1.AutoSize = True
        Me.Lbl21On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl21On_1.Name = "Lbl21On_1"
        Me.Lbl21On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21On_1.TabIndex = 30
        Me.Lbl21On_1.Text = "B"
        '
        'Lbl21Sei_2
        '
        Me.Lbl21Sei_2.AutoSize = True
        Me.Lbl21Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl21Sei_2.Name = "Lbl21Sei_2"
        Me.Lbl21Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sei_2.TabIndex = 37
        Me.Lbl21Sei_2.Text = "B"
        '
        'Lbl21Sei_1
        '
        Me.Lbl21Sei_1.AutoSize = True
        Me.Lbl21Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl21Sei_1.Name = "Lbl21Sei_1"
        Me.Lbl21Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sei_1.TabIndex = 32
        Me.Lbl21Sei_1.Text = "B"
        '
        'Lbl21Rika_3
        '
        Me.Lbl21Rika_3.AutoSize = True
        Me.Lbl21Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl21Rika_3.Name = "Lbl21Rika_3"
        Me.Lbl21Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Rika_3.TabIndex = 28
        Me.Lbl21Rika_3.Text = "B"
        '
        'Lbl21San_4
        '
        Me.Lbl21San_4.AutoSize = True
        Me.Lbl21San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl21San_4.Name = "Lbl21San_4"
        Me.Lbl21San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21San_4.TabIndex = 28
        Me.Lbl21San_4.Text = "B"
        '
        'Lbl21Rika_2
        '
        Me.Lbl21Rika_2.AutoSize = True
        Me.Lbl21Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl21Rika_2.Name = "Lbl21Rika_2"
        Me.Lbl21Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Rika_2.TabIndex = 27
        Me.Lbl21Rika_2.Text = "B"
        '
        'Lbl21San_1
        '
        Me.Lbl21San_1.AutoSize = True
        Me.Lbl21San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl21San_1.Name = "Lbl21San_1"
        Me.Lbl21San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21San_1.TabIndex = 28
        Me.Lbl21San_1.Text = "B"
        '
        'Lbl21Rika_1
        '
        Me.Lbl21Rika_1.AutoSize = True
        Me.Lbl21Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl21Rika_1.Name = "Lbl21Rika_1"
        Me.Lbl21Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Rika_1.TabIndex = 26
        Me.Lbl21Rika_1.Text = "B"
        '
        'Lbl21San_3
        '
        Me.Lbl21San_3.AutoSize = True
        Me.Lbl21San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl21San_3.Name = "Lbl21San_3"
        Me.Lbl21San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21San_3.TabIndex = 27
        Me.Lbl21San_3.Text = "B"
        '
        'Lbl21Sya_2
        '
        Me.Lbl21Sya_2.AutoSize = True
        Me.Lbl21Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl21Sya_2.Name = "Lbl21Sya_2"
        Me.Lbl21Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sya_2.TabIndex = 28
        Me.Lbl21Sya_2.Text = "B"
        '
        'Lbl21San_2
        '
        Me.Lbl21San_2.AutoSize = True
        Me.Lbl21San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl21San_2.Name = "Lbl21San_2"
        Me.Lbl21San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21San_2.TabIndex = 26
        Me.Lbl21San_2.Text = "B"
        '
        'Lbl21Sya_4
        '
        Me.Lbl21Sya_4.AutoSize = True
        Me.Lbl21Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl21Sya_4.Name = "Lbl21Sya_4"
        Me.Lbl21Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sya_4.TabIndex = 27
        Me.Lbl21Sya_4.Text = "B"
        '
        'Lbl21Koku_4
        '
        Me.Lbl21Koku_4.AutoSize = True
        Me.Lbl21Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl21Koku_4.Name = "Lbl21Koku_4"
        Me.Lbl21Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Koku_4.TabIndex = 25
        Me.Lbl21Koku_4.Text = "B"
        '
        'Lbl21Sya_3
        '
        Me.Lbl21Sya_3.AutoSize = True
        Me.Lbl21Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl21Sya_3.Name = "Lbl21Sya_3"
        Me.Lbl21Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sya_3.TabIndex = 26
        Me.Lbl21Sya_3.Text = "B"
        '
        'Lbl21Sya_1
        '
        Me.Lbl21Sya_1.AutoSize = True
        Me.Lbl21Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl21Sya_1.Name = "Lbl21Sya_1"
        Me.Lbl21Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Sya_1.TabIndex = 27
        Me.Lbl21Sya_1.Text = "B"
        '
        'Name21
        '
        Me.Name21.AutoSize = True
        Me.Name21.Location = New System.Drawing.Point(3, 6)
        Me.Name21.Name = "Name21"
        Me.Name21.Size = New System.Drawing.Size(46, 12)
        Me.Name21.TabIndex = 12
        Me.Name21.Text = "Name21"
        '
        'Lbl21Koku_5
        '
        Me.Lbl21Koku_5.AutoSize = True
        Me.Lbl21Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl21Koku_5.Name = "Lbl21Koku_5"
        Me.Lbl21Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Koku_5.TabIndex = 26
        Me.Lbl21Koku_5.Text = "B"
        '
        'Lbl21Koku_3
        '
        Me.Lbl21Koku_3.AutoSize = True
        Me.Lbl21Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl21Koku_3.Name = "Lbl21Koku_3"
        Me.Lbl21Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Koku_3.TabIndex = 24
        Me.Lbl21Koku_3.Text = "B"
        '
        'Lbl21Koku_2
        '
        Me.Lbl21Koku_2.AutoSize = True
        Me.Lbl21Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl21Koku_2.Name = "Lbl21Koku_2"
        Me.Lbl21Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Koku_2.TabIndex = 16
        Me.Lbl21Koku_2.Text = "B"
        '
        'Lbl21Koku_1
        '
        Me.Lbl21Koku_1.AutoSize = True
        Me.Lbl21Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl21Koku_1.Name = "Lbl21Koku_1"
        Me.Lbl21Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Koku_1.TabIndex = 14
        Me.Lbl21Koku_1.Text = "B"
        '
        'P_Name25
        '
        Me.P_Name25.Controls.Add(Me.Lbl25Tai_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Tai_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Kate_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Tai_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Tai_1)
        Me.P_Name25.Controls.Add(Me.Lbl25Zu_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Kate_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Kate_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Kate_1)
        Me.P_Name25.Controls.Add(Me.Lbl25Zu_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Zu_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Zu_1)
        Me.P_Name25.Controls.Add(Me.Lbl25On_4)
        Me.P_Name25.Controls.Add(Me.Lbl25On_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Sei_3)
        Me.P_Name25.Controls.Add(Me.Lbl25On_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Rika_4)
        Me.P_Name25.Controls.Add(Me.Lbl25On_1)
        Me.P_Name25.Controls.Add(Me.Lbl25Sei_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Sei_1)
        Me.P_Name25.Controls.Add(Me.Lbl25Rika_3)
        Me.P_Name25.Controls.Add(Me.Lbl25San_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Rika_2)
        Me.P_Name25.Controls.Add(Me.Lbl25San_1)
        Me.P_Name25.Controls.Add(Me.Lbl25Rika_1)
        Me.P_Name25.Controls.Add(Me.Lbl25San_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Sya_2)
        Me.P_Name25.Controls.Add(Me.Lbl25San_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Sya_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Koku_4)
        Me.P_Name25.Controls.Add(Me.Lbl25Sya_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Sya_1)
        Me.P_Name25.Controls.Add(Me.Name25)
        Me.P_Name25.Controls.Add(Me.Lbl25Koku_5)
        Me.P_Name25.Controls.Add(Me.Lbl25Koku_3)
        Me.P_Name25.Controls.Add(Me.Lbl25Koku_2)
        Me.P_Name25.Controls.Add(Me.Lbl25Koku_1)
        Me.P_Name25.Location = New System.Drawing.Point(2, 657)
        Me.P_Name25.Name = "P_Name25"
        Me.P_Name25.Size = New System.Drawing.Size(960, 21)
        Me.P_Name25.TabIndex = 75
        '
        'Lbl25Tai_2
        '
        Me.Lbl25Tai_2.AutoSize = True
        Me.Lbl25Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl25Tai_2.Name = "Lbl25Tai_2"
        Me.Lbl25Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Tai_2.TabIndex = 111
        Me.Lbl25Tai_2.Text = "B"
        '
        'Lbl25Tai_4
        '
        Me.Lbl25Tai_4.AutoSize = True
        Me.Lbl25Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl25Tai_4.Name = "Lbl25Tai_4"
        Me.Lbl25Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Tai_4.TabIndex = 108
        Me.Lbl25Tai_4.Text = "B"
        '
        'Lbl25Kate_3
        '
        Me.Lbl25Kate_3.AutoSize = True
        Me.Lbl25Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl25Kate_3.Name = "Lbl25Kate_3"
        Me.Lbl25Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kate_3.TabIndex = 112
        Me.Lbl25Kate_3.Text = "B"
        '
        'Lbl25Tai_3
        '
        Me.Lbl25Tai_3.AutoSize = True
        Me.Lbl25Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl25Tai_3.Name = "Lbl25Tai_3"
        Me.Lbl25Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Tai_3.TabIndex = 107
        Me.Lbl25Tai_3.Text = "B"
        '
        'Lbl25Tai_1
        '
        Me.Lbl25Tai_1.AutoSize = True
        Me.Lbl25Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl25Tai_1.Name = "Lbl25Tai_1"
        Me.Lbl25Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Tai_1.TabIndex = 109
        Me.Lbl25Tai_1.Text = "B"
        '
        'Lbl25Zu_4
        '
        Me.Lbl25Zu_4.AutoSize = True
        Me.Lbl25Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl25Zu_4.Name = "Lbl25Zu_4"
        Me.Lbl25Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Zu_4.TabIndex = 104
        Me.Lbl25Zu_4.Text = "B"
        '
        'Lbl25Kate_4
        '
        Me.Lbl25Kate_4.AutoSize = True
        Me.Lbl25Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl25Kate_4.Name = "Lbl25Kate_4"
        Me.Lbl25Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kate_4.TabIndex = 105
        Me.Lbl25Kate_4.Text = "B"
        '
        'Lbl25Kate_2
        '
        Me.Lbl25Kate_2.AutoSize = True
        Me.Lbl25Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl25Kate_2.Name = "Lbl25Kate_2"
        Me.Lbl25Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kate_2.TabIndex = 110
        Me.Lbl25Kate_2.Text = "B"
        '
        'Lbl25Kate_1
        '
        Me.Lbl25Kate_1.AutoSize = True
        Me.Lbl25Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl25Kate_1.Name = "Lbl25Kate_1"
        Me.Lbl25Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kate_1.TabIndex = 106
        Me.Lbl25Kate_1.Text = "B"
        '
        'Lbl25Zu_3
        '
        Me.Lbl25Zu_3.AutoSize = True
        Me.Lbl25Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl25Zu_3.Name = "Lbl25Zu_3"
        Me.Lbl25Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Zu_3.TabIndex = 103
        Me.Lbl25Zu_3.Text = "B"
        '
        'Lbl25Zu_2
        '
        Me.Lbl25Zu_2.AutoSize = True
        Me.Lbl25Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl25Zu_2.Name = "Lbl25Zu_2"
        Me.Lbl25Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Zu_2.TabIndex = 102
        Me.Lbl25Zu_2.Text = "B"
        '
        'Lbl25Zu_1
        '
        Me.Lbl25Zu_1.AutoSize = True
        Me.Lbl25Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl25Zu_1.Name = "Lbl25Zu_1"
        Me.Lbl25Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Zu_1.TabIndex = 101
        Me.Lbl25Zu_1.Text = "B"
        '
        'Lbl25On_4
        '
        Me.Lbl25On_4.AutoSize = True
        Me.Lbl25On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl25On_4.Name = "Lbl25On_4"
        Me.Lbl25On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25On_4.TabIndex = 100
        Me.Lbl25On_4.Text = "B"
        '
        'Lbl25On_3
        '
        Me.Lbl25On_3.AutoSize = True
        Me.Lbl25On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl25On_3.Name = "Lbl25On_3"
        Me.Lbl25On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25On_3.TabIndex = 40
        Me.Lbl25On_3.Text = "B"
        '
        'Lbl25Sei_3
        '
        Me.Lbl25Sei_3.AutoSize = True
        Me.Lbl25Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
