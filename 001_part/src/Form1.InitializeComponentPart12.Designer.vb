Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'Lbl28Sya_4
        '
        Me.Lbl28Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl28Sya_4.Name = "Lbl28Sya_4"
        Me.Lbl28Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sya_4.TabIndex = 27
        Me.Lbl28Sya_4.Text = "B"
        '
        'Lbl28Koku_4
        '
        Me.Lbl28Koku_4.AutoSize = True
        Me.Lbl28Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl28Koku_4.Name = "Lbl28Koku_4"
        Me.Lbl28Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Koku_4.TabIndex = 25
        Me.Lbl28Koku_4.Text = "B"
        '
        'Lbl28Sya_3
        '
        Me.Lbl28Sya_3.AutoSize = True
        Me.Lbl28Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl28Sya_3.Name = "Lbl28Sya_3"
        Me.Lbl28Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sya_3.TabIndex = 26
        Me.Lbl28Sya_3.Text = "B"
        '
        'Lbl28Sya_1
        '
        Me.Lbl28Sya_1.AutoSize = True
        Me.Lbl28Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl28Sya_1.Name = "Lbl28Sya_1"
        Me.Lbl28Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Sya_1.TabIndex = 27
        Me.Lbl28Sya_1.Text = "B"
        '
        'Name28
        '
        Me.Name28.AutoSize = True
        Me.Name28.Location = New System.Drawing.Point(3, 6)
        Me.Name28.Name = "Name28"
        Me.Name28.Size = New System.Drawing.Size(46, 12)
        Me.Name28.TabIndex = 12
        Me.Name28.Text = "Name28"
        '
        'Lbl28Koku_5
        '
        Me.Lbl28Koku_5.AutoSize = True
        Me.Lbl28Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl28Koku_5.Name = "Lbl28Koku_5"
        Me.Lbl28Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Koku_5.TabIndex = 26
        Me.Lbl28Koku_5.Text = "B"
        '
        'Lbl28Koku_3
        '
        Me.Lbl28Koku_3.AutoSize = True
        Me.Lbl28Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl28Koku_3.Name = "Lbl28Koku_3"
        Me.Lbl28Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Koku_3.TabIndex = 24
        Me.Lbl28Koku_3.Text = "B"
        '
        'Lbl28Koku_2
        '
        Me.Lbl28Koku_2.AutoSize = True
        Me.Lbl28Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl28Koku_2.Name = "Lbl28Koku_2"
        Me.Lbl28Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Koku_2.TabIndex = 16
        Me.Lbl28Koku_2.Text = "B"
        '
        'Lbl28Koku_1
        '
        Me.Lbl28Koku_1.AutoSize = True
        Me.Lbl28Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl28Koku_1.Name = "Lbl28Koku_1"
        Me.Lbl28Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Koku_1.TabIndex = 14
        Me.Lbl28Koku_1.Text = "B"
        '
        'P_Name31
        '
        Me.P_Name31.Controls.Add(Me.Lbl31Tai_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Tai_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Kate_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Tai_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Tai_1)
        Me.P_Name31.Controls.Add(Me.Lbl31Zu_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Kate_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Kate_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Kate_1)
        Me.P_Name31.Controls.Add(Me.Lbl31Zu_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Zu_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Zu_1)
        Me.P_Name31.Controls.Add(Me.Lbl31On_4)
        Me.P_Name31.Controls.Add(Me.Lbl31On_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Sei_3)
        Me.P_Name31.Controls.Add(Me.Lbl31On_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Rika_4)
        Me.P_Name31.Controls.Add(Me.Lbl31On_1)
        Me.P_Name31.Controls.Add(Me.Lbl31Sei_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Sei_1)
        Me.P_Name31.Controls.Add(Me.Lbl31Rika_3)
        Me.P_Name31.Controls.Add(Me.Lbl31San_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Rika_2)
        Me.P_Name31.Controls.Add(Me.Lbl31San_1)
        Me.P_Name31.Controls.Add(Me.Lbl31Rika_1)
        Me.P_Name31.Controls.Add(Me.Lbl31San_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Sya_2)
        Me.P_Name31.Controls.Add(Me.Lbl31San_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Sya_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Koku_4)
        Me.P_Name31.Controls.Add(Me.Lbl31Sya_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Sya_1)
        Me.P_Name31.Controls.Add(Me.Name31)
        Me.P_Name31.Controls.Add(Me.Lbl31Koku_5)
        Me.P_Name31.Controls.Add(Me.Lbl31Koku_3)
        Me.P_Name31.Controls.Add(Me.Lbl31Koku_2)
        Me.P_Name31.Controls.Add(Me.Lbl31Koku_1)
        Me.P_Name31.Location = New System.Drawing.Point(2, 819)
        Me.P_Name31.Name = "P_Name31"
        Me.P_Name31.Size = New System.Drawing.Size(960, 21)
        Me.P_Name31.TabIndex = 81
        '
        'Lbl31Tai_2
        '
        Me.Lbl31Tai_2.AutoSize = True
        Me.Lbl31Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl31Tai_2.Name = "Lbl31Tai_2"
        Me.Lbl31Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Tai_2.TabIndex = 112
        Me.Lbl31Tai_2.Text = "B"
        '
        'Lbl31Tai_4
        '
        Me.Lbl31Tai_4.AutoSize = True
        Me.Lbl31Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl31Tai_4.Name = "Lbl31Tai_4"
        Me.Lbl31Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Tai_4.TabIndex = 109
        Me.Lbl31Tai_4.Text = "B"
        '
        'Lbl31Kate_3
        '
        Me.Lbl31Kate_3.AutoSize = True
        Me.Lbl31Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl31Kate_3.Name = "Lbl31Kate_3"
        Me.Lbl31Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Kate_3.TabIndex = 113
        Me.Lbl31Kate_3.Text = "B"
        '
        'Lbl31Tai_3
        '
        Me.Lbl31Tai_3.AutoSize = True
        Me.Lbl31Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl31Tai_3.Name = "Lbl31Tai_3"
        Me.Lbl31Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Tai_3.TabIndex = 108
        Me.Lbl31Tai_3.Text = "B"
        '
        'Lbl31Tai_1
        '
        Me.Lbl31Tai_1.AutoSize = True
        Me.Lbl31Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl31Tai_1.Name = "Lbl31Tai_1"
        Me.Lbl31Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Tai_1.TabIndex = 110
        Me.Lbl31Tai_1.Text = "B"
        '
        'Lbl31Zu_4
        '
        Me.Lbl31Zu_4.AutoSize = True
        Me.Lbl31Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl31Zu_4.Name = "Lbl31Zu_4"
        Me.Lbl31Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Zu_4.TabIndex = 105
        Me.Lbl31Zu_4.Text = "B"
        '
        'Lbl31Kate_4
        '
        Me.Lbl31Kate_4.AutoSize = True
        Me.Lbl31Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl31Kate_4.Name = "Lbl31Kate_4"
        Me.Lbl31Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Kate_4.TabIndex = 106
        Me.Lbl31Kate_4.Text = "B"
        '
        'Lbl31Kate_2
        '
        Me.Lbl31Kate_2.AutoSize = True
        Me.Lbl31Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl31Kate_2.Name = "Lbl31Kate_2"
        Me.Lbl31Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Kate_2.TabIndex = 111
        Me.Lbl31Kate_2.Text = "B"
        '
        'Lbl31Kate_1
        '
        Me.Lbl31Kate_1.AutoSize = True
        Me.Lbl31Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl31Kate_1.Name = "Lbl31Kate_1"
        Me.Lbl31Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Kate_1.TabIndex = 107
        Me.Lbl31Kate_1.Text = "B"
        '
        'Lbl31Zu_3
        '
        Me.Lbl31Zu_3.AutoSize = True
        Me.Lbl31Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl31Zu_3.Name = "Lbl31Zu_3"
        Me.Lbl31Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Zu_3.TabIndex = 104
        Me.Lbl31Zu_3.Text = "B"
        '
        'Lbl31Zu_2
        '
        Me.Lbl31Zu_2.AutoSize = True
        Me.Lbl31Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl31Zu_2.Name = "Lbl31Zu_2"
        Me.Lbl31Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Zu_2.TabIndex = 103
        Me.Lbl31Zu_2.Text = "B"
        '
        'Lbl31Zu_1
        '
        Me.Lbl31Zu_1.AutoSize = True
        Me.Lbl31Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl31Zu_1.Name = "Lbl31Zu_1"
        Me.Lbl31Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Zu_1.TabIndex = 102
        Me.Lbl31Zu_1.Text = "B"
        '
        'Lbl31On_4
        '
        Me.Lbl31On_4.AutoSize = True
        Me.Lbl31On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl31On_4.Name = "Lbl31On_4"
        Me.Lbl31On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31On_4.TabIndex = 101
        Me.Lbl31On_4.Text = "B"
        '
        'Lbl31On_3
        '
        Me.Lbl31On_3.AutoSize = True
        Me.Lbl31On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl31On_3.Name = "Lbl31On_3"
        Me.Lbl31On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31On_3.TabIndex = 40
        Me.Lbl31On_3.Text = "B"
        '
        'Lbl31Sei_3
        '
        Me.Lbl31Sei_3.AutoSize = True
        Me.Lbl31Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl31Sei_3.Name = "Lbl31Sei_3"
        Me.Lbl31Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sei_3.TabIndex = 41
        Me.Lbl31Sei_3.Text = "B"
        '
        'Lbl31On_2
        '
        Me.Lbl31On_2.AutoSize = True
        Me.Lbl31On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl31On_2.Name = "Lbl31On_2"
        Me.Lbl31On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31On_2.TabIndex = 35
        Me.Lbl31On_2.Text = "B"
        '
        'Lbl31Rika_4
        '
        Me.Lbl31Rika_4.AutoSize = True
        Me.Lbl31Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl31Rika_4.Name = "Lbl31Rika_4"
        Me.Lbl31Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Rika_4.TabIndex = 29
        Me.Lbl31Rika_4.Text = "B"
        '
        'Lbl31On_1
        '
        Me.Lbl31On_1.AutoSize = True
        Me.Lbl31On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl31On_1.Name = "Lbl31On_1"
        Me.Lbl31On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31On_1.TabIndex = 30
        Me.Lbl31On_1.Text = "B"
        '
        'Lbl31Sei_2
        '
        Me.Lbl31Sei_2.AutoSize = True
        Me.Lbl31Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl31Sei_2.Name = "Lbl31Sei_2"
        Me.Lbl31Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sei_2.TabIndex = 37
        Me.Lbl31Sei_2.Text = "B"
        '
        'Lbl31Sei_1
        '
        Me.Lbl31Sei_1.AutoSize = True
        Me.Lbl31Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl31Sei_1.Name = "Lbl31Sei_1"
        Me.Lbl31Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sei_1.TabIndex = 32
        Me.Lbl31Sei_1.Text = "B"
        '
        'Lbl31Rika_3
        '
        Me.Lbl31Rika_3.AutoSize = True
        Me.Lbl31Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl31Rika_3.Name = "Lbl31Rika_3"
        Me.Lbl31Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Rika_3.TabIndex = 28
        Me.Lbl31Rika_3.Text = "B"
        '
        'Lbl31San_4
        '
        Me.Lbl31San_4.AutoSize = True
        Me.Lbl31San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl31San_4.Name = "Lbl31San_4"
        Me.Lbl31San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31San_4.TabIndex = 28
        Me.Lbl31San_4.Text = "B"
        '
        'Lbl31Rika_2
        '
        Me.Lbl31Rika_2.AutoSize = True
        Me.Lbl31Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl31Rika_2.Name = "Lbl31Rika_2"
        Me.Lbl31Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Rika_2.TabIndex = 27
        Me.Lbl31Rika_2.Text = "B"
        '
        'Lbl31San_1
        '
        Me.Lbl31San_1.AutoSize = True
        Me.Lbl31San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl31San_1.Name = "Lbl31San_1"
        Me.Lbl31San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31San_1.TabIndex = 28
        Me.Lbl31San_1.Text = "B"
        '
        'Lbl31Rika_1
        '
        Me.Lbl31Rika_1.AutoSize = True
        Me.Lbl31Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl31Rika_1.Name = "Lbl31Rika_1"
        Me.Lbl31Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Rika_1.TabIndex = 26
        Me.Lbl31Rika_1.Text = "B"
        '
        'Lbl31San_3
        '
        Me.Lbl31San_3.AutoSize = True
        Me.Lbl31San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl31San_3.Name = "Lbl31San_3"
        Me.Lbl31San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31San_3.TabIndex = 27
        Me.Lbl31San_3.Text = "B"
        '
        'Lbl31Sya_2
        '
        Me.Lbl31Sya_2.AutoSize = True
        Me.Lbl31Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl31Sya_2.Name = "Lbl31Sya_2"
        Me.Lbl31Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sya_2.TabIndex = 28
        Me.Lbl31Sya_2.Text = "B"
        '
        'Lbl31San_2
        '
        Me.Lbl31San_2.AutoSize = True
        Me.Lbl31San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl31San_2.Name = "Lbl31San_2"
        Me.Lbl31San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31San_2.TabIndex = 26
        Me.Lbl31San_2.Text = "B"
        '
        'Lbl31Sya_4
        '
        Me.Lbl31Sya_4.AutoSize = True
        Me.Lbl31Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl31Sya_4.Name = "Lbl31Sya_4"
        Me.Lbl31Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sya_4.TabIndex = 27
        Me.Lbl31Sya_4.Text = "B"
        '
        'Lbl31Koku_4
        '
        Me.Lbl31Koku_4.AutoSize = True
        Me.Lbl31Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl31Koku_4.Name = "Lbl31Koku_4"
        Me.Lbl31Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Koku_4.TabIndex = 25
        Me.Lbl31Koku_4.Text = "B"
        '
        'Lbl31Sya_3
        '
        Me.Lbl31Sya_3.AutoSize = True
        Me.Lbl31Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl31Sya_3.Name = "Lbl31Sya_3"
        Me.Lbl31Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sya_3.TabIndex = 26
        Me.Lbl31Sya_3.Text = "B"
        '
        'Lbl31Sya_1
        '
        Me.Lbl31Sya_1.AutoSize = True
        Me.Lbl31Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl31Sya_1.Name = "Lbl31Sya_1"
        Me.Lbl31Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Sya_1.TabIndex = 27
        Me.Lbl31Sya_1.Text = "B"
        '
        'Name31
        '
        Me.Name31.AutoSize = True
        Me.Name31.Location = New System.Drawing.Point(3, 6)
        Me.Name31.Name = "Name31"
        Me.Name31.Size = New System.Drawing.Size(46, 12)
        Me.Name31.TabIndex = 12
        Me.Name31.Text = "Name31"
        '
        'Lbl31Koku_5
        '
        Me.Lbl31Koku_5.AutoSize = True
        Me.Lbl31Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl31Koku_5.Name = "Lbl31Koku_5"
        Me.Lbl31Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Koku_5.TabIndex = 26
        Me.Lbl31Koku_5.Text = "B"
        '
        'Lbl31Koku_3
        '
        Me.Lbl31Koku_3.AutoSize = True
        Me.Lbl31Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl31Koku_3.Name = "Lbl31Koku_3"
        Me.Lbl31Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Koku_3.TabIndex = 24
        Me.Lbl31Koku_3.Text = "B"
        '
        'Lbl31Koku_2
        '
        Me.Lbl31Koku_2.AutoSize = True
        Me.Lbl31Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl31Koku_2.Name = "Lbl31Koku_2"
        Me.Lbl31Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Koku_2.TabIndex = 16
        Me.Lbl31Koku_2.Text = "B"
        '
        'Lbl31Koku_1
        '
        Me.Lbl31Koku_1.AutoSize = True
        Me.Lbl31Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl31Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl31Koku_1.Name = "Lbl31Koku_1"
        Me.Lbl31Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl31Koku_1.TabIndex = 14
        Me.Lbl31Koku_1.Text = "B"
        '
        'P_Name24
        '
        Me.P_Name24.Controls.Add(Me.Lbl24Tai_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Tai_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Kate_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Tai_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Tai_1)
        Me.P_Name24.Controls.Add(Me.Lbl24Zu_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Kate_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Kate_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Kate_1)
        Me.P_Name24.Controls.Add(Me.Lbl24Zu_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Zu_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Zu_1)
        Me.P_Name24.Controls.Add(Me.Lbl24On_4)
        Me.P_Name24.Controls.Add(Me.Lbl24On_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Sei_3)
        Me.P_Name24.Controls.Add(Me.Lbl24On_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Rika_4)
        Me.P_Name24.Controls.Add(Me.Lbl24On_1)
        Me.P_Name24.Controls.Add(Me.Lbl24Sei_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Sei_1)
        Me.P_Name24.Controls.Add(Me.Lbl24Rika_3)
        Me.P_Name24.Controls.Add(Me.Lbl24San_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Rika_2)
        Me.P_Name24.Controls.Add(Me.Lbl24San_1)
        Me.P_Name24.Controls.Add(Me.Lbl24Rika_1)
        Me.P_Name24.Controls.Add(Me.Lbl24San_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Sya_2)
        Me.P_Name24.Controls.Add(Me.Lbl24San_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Sya_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Koku_4)
        Me.P_Name24.Controls.Add(Me.Lbl24Sya_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Sya_1)
        Me.P_Name24.Controls.Add(Me.Name24)
        Me.P_Name24.Controls.Add(Me.Lbl24Koku_5)
        Me.P_Name24.Controls.Add(Me.Lbl24Koku_3)
        Me.P_Name24.Controls.Add(Me.Lbl24Koku_2)
        Me.P_Name24.Controls.Add(Me.Lbl24Koku_1)
        Me.P_Name24.Location = New System.Drawing.Point(2, 630)
        Me.P_Name24.Name = "P_Name24"
        Me.P_Name24.Size = New System.Drawing.Size(960, 21)
        Me.P_Name24.TabIndex = 79
        '
        'Lbl24Tai_2
        '
        Me.Lbl24Tai_2.AutoSize = True
        Me.Lbl24Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl24Tai_2.Name = "Lbl24Tai_2"
        Me.Lbl24Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Tai_2.TabIndex = 111
        Me.Lbl24Tai_2.Text = "B"
        '
        'Lbl24Tai_4
        '
        Me.Lbl24Tai_4.AutoSize = True
        Me.Lbl24Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl24Tai_4.Name = "Lbl24Tai_4"
        Me.Lbl24Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Tai_4.TabIndex = 108
        Me.Lbl24Tai_4.Text = "B"
        '
        'Lbl24Kate_3
        '
        Me.Lbl24Kate_3.AutoSize = True
        Me.Lbl24Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl24Kate_3.Name = "Lbl24Kate_3"
        Me.Lbl24Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kate_3.TabIndex = 112
        Me.Lbl24Kate_3.Text = "B"
        '
        'Lbl24Tai_3
        '
        Me.Lbl24Tai_3.AutoSize = True
        Me.Lbl24Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl24Tai_3.Name = "Lbl24Tai_3"
        Me.Lbl24Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Tai_3.TabIndex = 107
        Me.Lbl24Tai_3.Text = "B"
        '
        'Lbl24Tai_1
        '
        Me.Lbl24Tai_1.AutoSize = True
        Me.Lbl24Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl24Tai_1.Name = "Lbl24Tai_1"
        Me.Lbl24Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Tai_1.TabIndex = 109
        Me.Lbl24Tai_1.Text = "B"
        '
        'Lbl24Zu_4
        '
        Me.Lbl24Zu_4.AutoSize = True
        Me.Lbl24Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl24Zu_4.Name = "Lbl24Zu_4"
        Me.Lbl24Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Zu_4.TabIndex = 104
        Me.Lbl24Zu_4.Text = "B"
        '
        'Lbl24Kate_4
        '
        Me.Lbl24Kate_4.AutoSize = True
        Me.Lbl24Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl24Kate_4.Name = "Lbl24Kate_4"
        Me.Lbl24Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kate_4.TabIndex = 105
        Me.Lbl24Kate_4.Text = "B"
        '
        'Lbl24Kate_2
        '
        Me.Lbl24Kate_2.AutoSize = True
        Me.Lbl24Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl24Kate_2.Name = "Lbl24Kate_2"
        Me.Lbl24Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kate_2.TabIndex = 110
        Me.Lbl24Kate_2.Text = "B"
        '
        'Lbl24Kate_1
        '
        Me.Lbl24Kate_1.AutoSize = True
        Me.Lbl24Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl24Kate_1.Name = "Lbl24Kate_1"
        Me.Lbl24Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kate_1.TabIndex = 106
        Me.Lbl24Kate_1.Text = "B"
        '
        'Lbl24Zu_3
        '
        Me.Lbl24Zu_3.AutoSize = True
        Me.Lbl24Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl24Zu_3.Name = "Lbl24Zu_3"
        Me.Lbl24Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Zu_3.TabIndex = 103
        Me.Lbl24Zu_3.Text = "B"
        '
        'Lbl24Zu_2
        '
        Me.Lbl24Zu_2.AutoSize = True
        Me.Lbl24Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl24Zu_2.Name = "Lbl24Zu_2"
        Me.Lbl24Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Zu_2.TabIndex = 102
        Me.Lbl24Zu_2.Text = "B"
        '
        'Lbl24Zu_1
        '
        Me.Lbl24Zu_1.AutoSize = True
        Me.Lbl24Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl24Zu_1.Name = "Lbl24Zu_1"
        Me.Lbl24Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Zu_1.TabIndex = 101
        Me.Lbl24Zu_1.Text = "B"
        '
        'Lbl24On_4
        '
        Me.Lbl24On_4.AutoSize = True
        Me.Lbl24On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl24On_4.Name = "Lbl24On_4"
        Me.Lbl24On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24On_4.TabIndex = 100
        Me.Lbl24On_4.Text = "B"
        '
        'Lbl24On_3
        '
        Me.Lbl24On_3.AutoSize = True
        Me.Lbl24On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl24On_3.Name = "Lbl24On_3"
        Me.Lbl24On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24On_3.TabIndex = 40
        Me.Lbl24On_3.Text = "B"
        '
        'Lbl24Sei_3
        '
        Me.Lbl24Sei_3.AutoSize = True
        Me.Lbl24Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl24Sei_3.Name = "Lbl24Sei_3"
        Me.Lbl24Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sei_3.TabIndex = 41
        Me.Lbl24Sei_3.Text = "B"
        '
        'Lbl24On_2
        '
        Me.Lbl24On_2.AutoSize = True
        Me.Lbl24On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl24On_2.Name = "Lbl24On_2"
        Me.Lbl24On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24On_2.TabIndex = 35
        Me.Lbl24On_2.Text = "B"
        '
        'Lbl24Rika_4
        '
        Me.Lbl24Rika_4.AutoSize = True
        Me.Lbl24Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl24Rika_4.Name = "Lbl24Rika_4"
        Me.Lbl24Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Rika_4.TabIndex = 29
        Me.Lbl24Rika_4.Text = "B"
        '
        'Lbl24On_1
        '
        Me.Lbl24On_1.AutoSize = True
        Me.Lbl24On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl24On_1.Name = "Lbl24On_1"
        Me.Lbl24On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24On_1.TabIndex = 30
        Me.Lbl24On_1.Text = "B"
        '
        'Lbl24Sei_2
        '
        Me.Lbl24Sei_2.AutoSize = True
        Me.Lbl24Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl24Sei_2.Name = "Lbl24Sei_2"
        Me.Lbl24Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sei_2.TabIndex = 37
        Me.Lbl24Sei_2.Text = "B"
        '
        'Lbl24Sei_1
        '
        Me.Lbl24Sei_1.AutoSize = True
        Me.Lbl24Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl24Sei_1.Name = "Lbl24Sei_1"
        Me.Lbl24Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sei_1.TabIndex = 32
        Me.Lbl24Sei_1.Text = "B"
        '
        'Lbl24Rika_3
        '
        Me.Lbl24Rika_3.AutoSize = True
        Me.Lbl24Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl24Rika_3.Name = "Lbl24Rika_3"
        Me.Lbl24Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Rika_3.TabIndex = 28
        Me.Lbl24Rika_3.Text = "B"
        '
        'Lbl24San_4
        '
        Me.Lbl24San_4.AutoSize = True
        Me.Lbl24San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl24San_4.Name = "Lbl24San_4"
        Me.Lbl24San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24San_4.TabIndex = 28
        Me.Lbl24San_4.Text = "B"
        '
        'Lbl24Rika_2
        '
        Me.Lbl24Rika_2.AutoSize = True
        Me.Lbl24Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl24Rika_2.Name = "Lbl24Rika_2"
        Me.Lbl24Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Rika_2.TabIndex = 27
        Me.Lbl24Rika_2.Text = "B"
        '
        'Lbl24San_1
        '
        Me.Lbl24San_1.AutoSize = True
        Me.Lbl24San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl24San_1.Name = "Lbl24San_1"
        Me.Lbl24San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24San_1.TabIndex = 28
        Me.Lbl24San_1.Text = "B"
        '
        'Lbl24Rika_1
        '
        Me.Lbl24Rika_1.AutoSize = True
        Me.Lbl24Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl24Rika_1.Name = "Lbl24Rika_1"
        Me.Lbl24Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Rika_1.TabIndex = 26
        Me.Lbl24Rika_1.Text = "B"
        '
        'Lbl24San_3
        '
        Me.Lbl24San_3.AutoSize = True
        Me.Lbl24San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl24San_3.Name = "Lbl24San_3"
        Me.Lbl24San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24San_3.TabIndex = 27
        Me.Lbl24San_3.Text = "B"
        '
        'Lbl24Sya_2
        '
        Me.Lbl24Sya_2.AutoSize = True
        Me.Lbl24Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl24Sya_2.Name = "Lbl24Sya_2"
        Me.Lbl24Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sya_2.TabIndex = 28
        Me.Lbl24Sya_2.Text = "B"
        '
        'Lbl24San_2
        '
        Me.Lbl24San_2.AutoSize = True
        Me.Lbl24San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl24San_2.Name = "Lbl24San_2"
        Me.Lbl24San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24San_2.TabIndex = 26
        Me.Lbl24San_2.Text = "B"
        '
        'Lbl24Sya_4
        '
        Me.Lbl24Sya_4.AutoSize = True
        Me.Lbl24Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl24Sya_4.Name = "Lbl24Sya_4"
        Me.Lbl24Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sya_4.TabIndex = 27
        Me.Lbl24Sya_4.Text = "B"
        '
        'Lbl24Koku_4
        '
        Me.Lbl24Koku_4.AutoSize = True
        Me.Lbl24Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl24Koku_4.Name = "Lbl24Koku_4"
        Me.Lbl24Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Koku_4.TabIndex = 25
        Me.Lbl24Koku_4.Text = "B"
        '
        'Lbl24Sya_3
        '
        Me.Lbl24Sya_3.AutoSize = True
        Me.Lbl24Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl24Sya_3.Name = "Lbl24Sya_3"
        Me.Lbl24Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sya_3.TabIndex = 26
        Me.Lbl24Sya_3.Text = "B"
        '
        'Lbl24Sya_1
        '
        Me.Lbl24Sya_1.AutoSize = True
        Me.Lbl24Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl24Sya_1.Name = "Lbl24Sya_1"
        Me.Lbl24Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Sya_1.TabIndex = 27
        Me.Lbl24Sya_1.Text = "B"
        '
        'Name24
        '
        Me.Name24.AutoSize = True
        Me.Name24.Location = New System.Drawing.Point(3, 6)
        Me.Name24.Name = "Name24"
        Me.Name24.Size = New System.Drawing.Size(46, 12)
        Me.Name24.TabIndex = 12
        Me.Name24.Text = "Name24"
        '
        'Lbl24Koku_5
        '
        Me.Lbl24Koku_5.AutoSize = True
        Me.Lbl24Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl24Koku_5.Name = "Lbl24Koku_5"
        Me.Lbl24Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Koku_5.TabIndex = 26
        Me.Lbl24Koku_5.Text = "B"
        '
        'Lbl24Koku_3
        '
        Me.Lbl24Koku_3.AutoSize = True
        Me.Lbl24Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl24Koku_3.Name = "Lbl24Koku_3"
        Me.Lbl24Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Koku_3.TabIndex = 24
        Me.Lbl24Koku_3.Text = "B"
        '
        'Lbl24Koku_2
        '
        Me.Lbl24Koku_2.AutoSize = True
        Me.Lbl24Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl24Koku_2.Name = "Lbl24Koku_2"
        Me.Lbl24Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Koku_2.TabIndex = 16
        Me.Lbl24Koku_2.Text = "B"
        '
        'Lbl24Koku_1
        '
        Me.Lbl24Koku_1.AutoSize = True
        Me.Lbl24Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl24Koku_1.Name = "Lbl24Koku_1"
        Me.Lbl24Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Koku_1.TabIndex = 14
        Me.Lbl24Koku_1.Text = "B"
        '
        'P_Name30
        '
        Me.P_Name30.Controls.Add(Me.Lbl30Tai_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Tai_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Kate_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Tai_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Tai_1)
        Me.P_Name30.Controls.Add(Me.Lbl30Zu_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Kate_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Kate_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Kate_1)
        Me.P_Name30.Controls.Add(Me.Lbl30Zu_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Zu_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Zu_1)
        Me.P_Name30.Controls.Add(Me.Lbl30On_4)
        Me.P_Name30.Controls.Add(Me.Lbl30On_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Sei_3)
        Me.P_Name30.Controls.Add(Me.Lbl30On_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Rika_4)
        Me.P_Name30.Controls.Add(Me.Lbl30On_1)
        Me.P_Name30.Controls.Add(Me.Lbl30Sei_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Sei_1)
        Me.P_Name30.Controls.Add(Me.Lbl30Rika_3)
        Me.P_Name30.Controls.Add(Me.Lbl30San_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Rika_2)
        Me.P_Name30.Controls.Add(Me.Lbl30San_1)
        Me.P_Name30.Controls.Add(Me.Lbl30Rika_1)
        Me.P_Name30.Controls.Add(Me.Lbl30San_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Sya_2)
        Me.P_Name30.Controls.Add(Me.Lbl30San_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Sya_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Koku_4)
        Me.P_Name30.Controls.Add(Me.Lbl30Sya_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Sya_1)
        Me.P_Name30.Controls.Add(Me.Name30)
        Me.P_Name30.Controls.Add(Me.Lbl30Koku_5)
        Me.P_Name30.Controls.Add(Me.Lbl30Koku_3)
        Me.P_Name30.Controls.Add(Me.Lbl30Koku_2)
        Me.P_Name30.Controls.Add(Me.Lbl30Koku_1)
    End Sub

End Class
