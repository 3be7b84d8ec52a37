Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Me.Lbl33Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Tai_2.TabIndex = 112
        Me.Lbl33Tai_2.Text = "B"
        '
        'Lbl33Tai_4
        '
        Me.Lbl33Tai_4.AutoSize = True
        Me.Lbl33Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl33Tai_4.Name = "Lbl33Tai_4"
        Me.Lbl33Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Tai_4.TabIndex = 109
        Me.Lbl33Tai_4.Text = "B"
        '
        'Lbl33Kate_3
        '
        Me.Lbl33Kate_3.AutoSize = True
        Me.Lbl33Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl33Kate_3.Name = "Lbl33Kate_3"
        Me.Lbl33Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kate_3.TabIndex = 113
        Me.Lbl33Kate_3.Text = "B"
        '
        'Lbl33Tai_3
        '
        Me.Lbl33Tai_3.AutoSize = True
        Me.Lbl33Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl33Tai_3.Name = "Lbl33Tai_3"
        Me.Lbl33Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Tai_3.TabIndex = 108
        Me.Lbl33Tai_3.Text = "B"
        '
        'Lbl33Tai_1
        '
        Me.Lbl33Tai_1.AutoSize = True
        Me.Lbl33Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl33Tai_1.Name = "Lbl33Tai_1"
        Me.Lbl33Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Tai_1.TabIndex = 110
        Me.Lbl33Tai_1.Text = "B"
        '
        'Lbl33Zu_4
        '
        Me.Lbl33Zu_4.AutoSize = True
        Me.Lbl33Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl33Zu_4.Name = "Lbl33Zu_4"
        Me.Lbl33Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Zu_4.TabIndex = 105
        Me.Lbl33Zu_4.Text = "B"
        '
        'Lbl33Kate_4
        '
        Me.Lbl33Kate_4.AutoSize = True
        Me.Lbl33Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl33Kate_4.Name = "Lbl33Kate_4"
        Me.Lbl33Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kate_4.TabIndex = 106
        Me.Lbl33Kate_4.Text = "B"
        '
        'Lbl33Kate_2
        '
        Me.Lbl33Kate_2.AutoSize = True
        Me.Lbl33Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl33Kate_2.Name = "Lbl33Kate_2"
        Me.Lbl33Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kate_2.TabIndex = 111
        Me.Lbl33Kate_2.Text = "B"
        '
        'Lbl33Kate_1
        '
        Me.Lbl33Kate_1.AutoSize = True
        Me.Lbl33Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl33Kate_1.Name = "Lbl33Kate_1"
        Me.Lbl33Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kate_1.TabIndex = 107
        Me.Lbl33Kate_1.Text = "B"
        '
        'Lbl33Zu_3
        '
        Me.Lbl33Zu_3.AutoSize = True
        Me.Lbl33Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl33Zu_3.Name = "Lbl33Zu_3"
        Me.Lbl33Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Zu_3.TabIndex = 104
        Me.Lbl33Zu_3.Text = "B"
        '
        'Lbl33Zu_2
        '
        Me.Lbl33Zu_2.AutoSize = True
        Me.Lbl33Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl33Zu_2.Name = "Lbl33Zu_2"
        Me.Lbl33Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Zu_2.TabIndex = 103
        Me.Lbl33Zu_2.Text = "B"
        '
        'Lbl33Zu_1
        '
        Me.Lbl33Zu_1.AutoSize = True
        Me.Lbl33Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl33Zu_1.Name = "Lbl33Zu_1"
        Me.Lbl33Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Zu_1.TabIndex = 102
        Me.Lbl33Zu_1.Text = "B"
        '
        'Lbl33On_4
        '
        Me.Lbl33On_4.AutoSize = True
        Me.Lbl33On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl33On_4.Name = "Lbl33On_4"
        Me.Lbl33On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33On_4.TabIndex = 101
        Me.Lbl33On_4.Text = "B"
        '
        'Lbl33On_3
        '
        Me.Lbl33On_3.AutoSize = True
        Me.Lbl33On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl33On_3.Name = "Lbl33On_3"
        Me.Lbl33On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33On_3.TabIndex = 40
        Me.Lbl33On_3.Text = "B"
        '
        'Lbl33Sei_3
        '
        Me.Lbl33Sei_3.AutoSize = True
        Me.Lbl33Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl33Sei_3.Name = "Lbl33Sei_3"
        Me.Lbl33Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sei_3.TabIndex = 41
        Me.Lbl33Sei_3.Text = "B"
        '
        'Lbl33On_2
        '
        Me.Lbl33On_2.AutoSize = True
        Me.Lbl33On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl33On_2.Name = "Lbl33On_2"
        Me.Lbl33On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33On_2.TabIndex = 35
        Me.Lbl33On_2.Text = "B"
        '
        'Lbl33Rika_4
        '
        Me.Lbl33Rika_4.AutoSize = True
        Me.Lbl33Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl33Rika_4.Name = "Lbl33Rika_4"
        Me.Lbl33Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Rika_4.TabIndex = 29
        Me.Lbl33Rika_4.Text = "B"
        '
        'Lbl33On_1
        '
        Me.Lbl33On_1.AutoSize = True
        Me.Lbl33On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl33On_1.Name = "Lbl33On_1"
        Me.Lbl33On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33On_1.TabIndex = 30
        Me.Lbl33On_1.Text = "B"
        '
        'Lbl33Sei_2
        '
        Me.Lbl33Sei_2.AutoSize = True
        Me.Lbl33Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl33Sei_2.Name = "Lbl33Sei_2"
        Me.Lbl33Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sei_2.TabIndex = 37
        Me.Lbl33Sei_2.Text = "B"
        '
        'Lbl33Sei_1
        '
        Me.Lbl33Sei_1.AutoSize = True
        Me.Lbl33Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl33Sei_1.Name = "Lbl33Sei_1"
        Me.Lbl33Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sei_1.TabIndex = 32
        Me.Lbl33Sei_1.Text = "B"
        '
        'Lbl33Rika_3
        '
        Me.Lbl33Rika_3.AutoSize = True
        Me.Lbl33Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl33Rika_3.Name = "Lbl33Rika_3"
        Me.Lbl33Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Rika_3.TabIndex = 28
        Me.Lbl33Rika_3.Text = "B"
        '
        'Lbl33San_4
        '
        Me.Lbl33San_4.AutoSize = True
        Me.Lbl33San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl33San_4.Name = "Lbl33San_4"
        Me.Lbl33San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33San_4.TabIndex = 28
        Me.Lbl33San_4.Text = "B"
        '
        'Lbl33Rika_2
        '
        Me.Lbl33Rika_2.AutoSize = True
        Me.Lbl33Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl33Rika_2.Name = "Lbl33Rika_2"
        Me.Lbl33Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Rika_2.TabIndex = 27
        Me.Lbl33Rika_2.Text = "B"
        '
        'Lbl33San_1
        '
        Me.Lbl33San_1.AutoSize = True
        Me.Lbl33San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl33San_1.Name = "Lbl33San_1"
        Me.Lbl33San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33San_1.TabIndex = 28
        Me.Lbl33San_1.Text = "B"
        '
        'Lbl33Rika_1
        '
        Me.Lbl33Rika_1.AutoSize = True
        Me.Lbl33Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl33Rika_1.Name = "Lbl33Rika_1"
        Me.Lbl33Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Rika_1.TabIndex = 26
        Me.Lbl33Rika_1.Text = "B"
        '
        'Lbl33San_3
        '
        Me.Lbl33San_3.AutoSize = True
        Me.Lbl33San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl33San_3.Name = "Lbl33San_3"
        Me.Lbl33San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33San_3.TabIndex = 27
        Me.Lbl33San_3.Text = "B"
        '
        'Lbl33Sya_2
        '
        Me.Lbl33Sya_2.AutoSize = True
        Me.Lbl33Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl33Sya_2.Name = "Lbl33Sya_2"
        Me.Lbl33Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sya_2.TabIndex = 28
        Me.Lbl33Sya_2.Text = "B"
        '
        'Lbl33San_2
        '
        Me.Lbl33San_2.AutoSize = True
        Me.Lbl33San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl33San_2.Name = "Lbl33San_2"
        Me.Lbl33San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33San_2.TabIndex = 26
        Me.Lbl33San_2.Text = "B"
        '
        'Lbl33Sya_4
        '
        Me.Lbl33Sya_4.AutoSize = True
        Me.Lbl33Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl33Sya_4.Name = "Lbl33Sya_4"
        Me.Lbl33Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sya_4.TabIndex = 27
        Me.Lbl33Sya_4.Text = "B"
        '
        'Lbl33Koku_4
        '
        Me.Lbl33Koku_4.AutoSize = True
        Me.Lbl33Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl33Koku_4.Name = "Lbl33Koku_4"
        Me.Lbl33Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Koku_4.TabIndex = 25
        Me.Lbl33Koku_4.Text = "B"
        '
        'Lbl33Sya_3
        '
        Me.Lbl33Sya_3.AutoSize = True
        Me.Lbl33Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl33Sya_3.Name = "Lbl33Sya_3"
        Me.Lbl33Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sya_3.TabIndex = 26
        Me.Lbl33Sya_3.Text = "B"
        '
        'Lbl33Sya_1
        '
        Me.Lbl33Sya_1.AutoSize = True
        Me.Lbl33Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl33Sya_1.Name = "Lbl33Sya_1"
        Me.Lbl33Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Sya_1.TabIndex = 27
        Me.Lbl33Sya_1.Text = "B"
        '
        'Name33
        '
        Me.Name33.AutoSize = True
        Me.Name33.Location = New System.Drawing.Point(3, 6)
        Me.Name33.Name = "Name33"
        Me.Name33.Size = New System.Drawing.Size(46, 12)
        Me.Name33.TabIndex = 12
        Me.Name33.Text = "Name33"
        '
        'Lbl33Koku_5
        '
        Me.Lbl33Koku_5.AutoSize = True
        Me.Lbl33Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl33Koku_5.Name = "Lbl33Koku_5"
        Me.Lbl33Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Koku_5.TabIndex = 26
        Me.Lbl33Koku_5.Text = "B"
        '
        'Lbl33Koku_3
        '
        Me.Lbl33Koku_3.AutoSize = True
        Me.Lbl33Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl33Koku_3.Name = "Lbl33Koku_3"
        Me.Lbl33Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Koku_3.TabIndex = 24
        Me.Lbl33Koku_3.Text = "B"
        '
        'Lbl33Koku_2
        '
        Me.Lbl33Koku_2.AutoSize = True
        Me.Lbl33Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl33Koku_2.Name = "Lbl33Koku_2"
        Me.Lbl33Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Koku_2.TabIndex = 16
        Me.Lbl33Koku_2.Text = "B"
        '
        'Lbl33Koku_1
        '
        Me.Lbl33Koku_1.AutoSize = True
        Me.Lbl33Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl33Koku_1.Name = "Lbl33Koku_1"
        Me.Lbl33Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Koku_1.TabIndex = 14
        Me.Lbl33Koku_1.Text = "B"
        '
        'P_Name36
        '
        Me.P_Name36.Controls.Add(Me.Lbl36Tai_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Tai_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Kate_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Tai_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Tai_1)
        Me.P_Name36.Controls.Add(Me.Lbl36Zu_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Kate_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Kate_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Kate_1)
        Me.P_Name36.Controls.Add(Me.Lbl36Zu_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Zu_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Zu_1)
        Me.P_Name36.Controls.Add(Me.Lbl36On_4)
        Me.P_Name36.Controls.Add(Me.Lbl36On_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Sei_3)
        Me.P_Name36.Controls.Add(Me.Lbl36On_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Rika_4)
        Me.P_Name36.Controls.Add(Me.Lbl36On_1)
        Me.P_Name36.Controls.Add(Me.Lbl36Sei_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Sei_1)
        Me.P_Name36.Controls.Add(Me.Lbl36Rika_3)
        Me.P_Name36.Controls.Add(Me.Lbl36San_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Rika_2)
        Me.P_Name36.Controls.Add(Me.Lbl36San_1)
        Me.P_Name36.Controls.Add(Me.Lbl36Rika_1)
        Me.P_Name36.Controls.Add(Me.Lbl36San_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Sya_2)
        Me.P_Name36.Controls.Add(Me.Lbl36San_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Sya_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Koku_4)
        Me.P_Name36.Controls.Add(Me.Lbl36Sya_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Sya_1)
        Me.P_Name36.Controls.Add(Me.Name36)
        Me.P_Name36.Controls.Add(Me.Lbl36Koku_5)
        Me.P_Name36.Controls.Add(Me.Lbl36Koku_3)
        Me.P_Name36.Controls.Add(Me.Lbl36Koku_2)
        Me.P_Name36.Controls.Add(Me.Lbl36Koku_1)
        Me.P_Name36.Location = New System.Drawing.Point(2, 954)
        Me.P_Name36.Name = "P_Name36"
        Me.P_Name36.Size = New System.Drawing.Size(960, 21)
        Me.P_Name36.TabIndex = 86
        '
        'Lbl36Tai_2
        '
        Me.Lbl36Tai_2.AutoSize = True
        Me.Lbl36Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl36Tai_2.Name = "Lbl36Tai_2"
        Me.Lbl36Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Tai_2.TabIndex = 114
        Me.Lbl36Tai_2.Text = "B"
        '
        'Lbl36Tai_4
        '
        Me.Lbl36Tai_4.AutoSize = True
        Me.Lbl36Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl36Tai_4.Name = "Lbl36Tai_4"
        Me.Lbl36Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Tai_4.TabIndex = 111
        Me.Lbl36Tai_4.Text = "B"
        '
        'Lbl36Kate_3
        '
        Me.Lbl36Kate_3.AutoSize = True
        Me.Lbl36Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl36Kate_3.Name = "Lbl36Kate_3"
        Me.Lbl36Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kate_3.TabIndex = 115
        Me.Lbl36Kate_3.Text = "B"
        '
        'Lbl36Tai_3
        '
        Me.Lbl36Tai_3.AutoSize = True
        Me.Lbl36Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl36Tai_3.Name = "Lbl36Tai_3"
        Me.Lbl36Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Tai_3.TabIndex = 110
        Me.Lbl36Tai_3.Text = "B"
        '
        'Lbl36Tai_1
        '
        Me.Lbl36Tai_1.AutoSize = True
        Me.Lbl36Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl36Tai_1.Name = "Lbl36Tai_1"
        Me.Lbl36Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Tai_1.TabIndex = 112
        Me.Lbl36Tai_1.Text = "B"
        '
        'Lbl36Zu_4
        '
        Me.Lbl36Zu_4.AutoSize = True
        Me.Lbl36Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl36Zu_4.Name = "Lbl36Zu_4"
        Me.Lbl36Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Zu_4.TabIndex = 107
        Me.Lbl36Zu_4.Text = "B"
        '
        'Lbl36Kate_4
        '
        Me.Lbl36Kate_4.AutoSize = True
        Me.Lbl36Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl36Kate_4.Name = "Lbl36Kate_4"
        Me.Lbl36Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kate_4.TabIndex = 108
        Me.Lbl36Kate_4.Text = "B"
        '
        'Lbl36Kate_2
        '
        Me.Lbl36Kate_2.AutoSize = True
        Me.Lbl36Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl36Kate_2.Name = "Lbl36Kate_2"
        Me.Lbl36Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kate_2.TabIndex = 113
        Me.Lbl36Kate_2.Text = "B"
        '
        'Lbl36Kate_1
        '
        Me.Lbl36Kate_1.AutoSize = True
        Me.Lbl36Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl36Kate_1.Name = "Lbl36Kate_1"
        Me.Lbl36Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kate_1.TabIndex = 109
        Me.Lbl36Kate_1.Text = "B"
        '
        'Lbl36Zu_3
        '
        Me.Lbl36Zu_3.AutoSize = True
        Me.Lbl36Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl36Zu_3.Name = "Lbl36Zu_3"
        Me.Lbl36Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Zu_3.TabIndex = 106
        Me.Lbl36Zu_3.Text = "B"
        '
        'Lbl36Zu_2
        '
        Me.Lbl36Zu_2.AutoSize = True
        Me.Lbl36Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl36Zu_2.Name = "Lbl36Zu_2"
        Me.Lbl36Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Zu_2.TabIndex = 105
        Me.Lbl36Zu_2.Text = "B"
        '
        'Lbl36Zu_1
        '
        Me.Lbl36Zu_1.AutoSize = True
        Me.Lbl36Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl36Zu_1.Name = "Lbl36Zu_1"
        Me.Lbl36Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Zu_1.TabIndex = 104
        Me.Lbl36Zu_1.Text = "B"
        '
        'Lbl36On_4
        '
        Me.Lbl36On_4.AutoSize = True
        Me.Lbl36On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl36On_4.Name = "Lbl36On_4"
        Me.Lbl36On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36On_4.TabIndex = 103
        Me.Lbl36On_4.Text = "B"
        '
        'Lbl36On_3
        '
        Me.Lbl36On_3.AutoSize = True
        Me.Lbl36On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl36On_3.Name = "Lbl36On_3"
        Me.Lbl36On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36On_3.TabIndex = 40
        Me.Lbl36On_3.Text = "B"
        '
        'Lbl36Sei_3
        '
        Me.Lbl36Sei_3.AutoSize = True
        Me.Lbl36Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl36Sei_3.Name = "Lbl36Sei_3"
        Me.Lbl36Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sei_3.TabIndex = 41
        Me.Lbl36Sei_3.Text = "B"
        '
        'Lbl36On_2
        '
        Me.Lbl36On_2.AutoSize = True
        Me.Lbl36On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl36On_2.Name = "Lbl36On_2"
        Me.Lbl36On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36On_2.TabIndex = 35
        Me.Lbl36On_2.Text = "B"
        '
        'Lbl36Rika_4
        '
        Me.Lbl36Rika_4.AutoSize = True
        Me.Lbl36Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl36Rika_4.Name = "Lbl36Rika_4"
        Me.Lbl36Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Rika_4.TabIndex = 29
        Me.Lbl36Rika_4.Text = "B"
        '
        'Lbl36On_1
        '
        Me.Lbl36On_1.AutoSize = True
        Me.Lbl36On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl36On_1.Name = "Lbl36On_1"
        Me.Lbl36On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36On_1.TabIndex = 30
        Me.Lbl36On_1.Text = "B"
        '
        'Lbl36Sei_2
        '
        Me.Lbl36Sei_2.AutoSize = True
        Me.Lbl36Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl36Sei_2.Name = "Lbl36Sei_2"
        Me.Lbl36Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sei_2.TabIndex = 37
        Me.Lbl36Sei_2.Text = "B"
        '
        'Lbl36Sei_1
        '
        Me.Lbl36Sei_1.AutoSize = True
        Me.Lbl36Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl36Sei_1.Name = "Lbl36Sei_1"
        Me.Lbl36Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sei_1.TabIndex = 32
        Me.Lbl36Sei_1.Text = "B"
        '
        'Lbl36Rika_3
        '
        Me.Lbl36Rika_3.AutoSize = True
        Me.Lbl36Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl36Rika_3.Name = "Lbl36Rika_3"
        Me.Lbl36Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Rika_3.TabIndex = 28
        Me.Lbl36Rika_3.Text = "B"
        '
        'Lbl36San_4
        '
        Me.Lbl36San_4.AutoSize = True
        Me.Lbl36San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl36San_4.Name = "Lbl36San_4"
        Me.Lbl36San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36San_4.TabIndex = 28
        Me.Lbl36San_4.Text = "B"
        '
        'Lbl36Rika_2
        '
        Me.Lbl36Rika_2.AutoSize = True
        Me.Lbl36Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl36Rika_2.Name = "Lbl36Rika_2"
        Me.Lbl36Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Rika_2.TabIndex = 27
        Me.Lbl36Rika_2.Text = "B"
        '
        'Lbl36San_1
        '
        Me.Lbl36San_1.AutoSize = True
        Me.Lbl36San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl36San_1.Name = "Lbl36San_1"
        Me.Lbl36San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36San_1.TabIndex = 28
        Me.Lbl36San_1.Text = "B"
        '
        'Lbl36Rika_1
        '
        Me.Lbl36Rika_1.AutoSize = True
        Me.Lbl36Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl36Rika_1.Name = "Lbl36Rika_1"
        Me.Lbl36Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Rika_1.TabIndex = 26
        Me.Lbl36Rika_1.Text = "B"
        '
        'Lbl36San_3
        '
        Me.Lbl36San_3.AutoSize = True
        Me.Lbl36San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl36San_3.Name = "Lbl36San_3"
        Me.Lbl36San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36San_3.TabIndex = 27
        Me.Lbl36San_3.Text = "B"
        '
        'Lbl36Sya_2
        '
        Me.Lbl36Sya_2.AutoSize = True
        Me.Lbl36Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl36Sya_2.Name = "Lbl36Sya_2"
        Me.Lbl36Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sya_2.TabIndex = 28
        Me.Lbl36Sya_2.Text = "B"
        '
        'Lbl36San_2
        '
        Me.Lbl36San_2.AutoSize = True
        Me.Lbl36San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl36San_2.Name = "Lbl36San_2"
        Me.Lbl36San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36San_2.TabIndex = 26
        Me.Lbl36San_2.Text = "B"
        '
        'Lbl36Sya_4
        '
        Me.Lbl36Sya_4.AutoSize = True
        Me.Lbl36Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl36Sya_4.Name = "Lbl36Sya_4"
        Me.Lbl36Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sya_4.TabIndex = 27
        Me.Lbl36Sya_4.Text = "B"
        '
        'Lbl36Koku_4
        '
        Me.Lbl36Koku_4.AutoSize = True
        Me.Lbl36Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl36Koku_4.Name = "Lbl36Koku_4"
        Me.Lbl36Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Koku_4.TabIndex = 25
        Me.Lbl36Koku_4.Text = "B"
        '
        'Lbl36Sya_3
        '
        Me.Lbl36Sya_3.AutoSize = True
        Me.Lbl36Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl36Sya_3.Name = "Lbl36Sya_3"
        Me.Lbl36Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sya_3.TabIndex = 26
        Me.Lbl36Sya_3.Text = "B"
        '
        'Lbl36Sya_1
        '
        Me.Lbl36Sya_1.AutoSize = True
        Me.Lbl36Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl36Sya_1.Name = "Lbl36Sya_1"
        Me.Lbl36Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Sya_1.TabIndex = 27
        Me.Lbl36Sya_1.Text = "B"
        '
        'Name36
        '
        Me.Name36.AutoSize = True
        Me.Name36.Location = New System.Drawing.Point(3, 6)
        Me.Name36.Name = "Name36"
        Me.Name36.Size = New System.Drawing.Size(46, 12)
        Me.Name36.TabIndex = 12
        Me.Name36.Text = "Name36"
        '
        'Lbl36Koku_5
        '
        Me.Lbl36Koku_5.AutoSize = True
        Me.Lbl36Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl36Koku_5.Name = "Lbl36Koku_5"
        Me.Lbl36Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Koku_5.TabIndex = 26
        Me.Lbl36Koku_5.Text = "B"
        '
        'Lbl36Koku_3
        '
        Me.Lbl36Koku_3.AutoSize = True
        Me.Lbl36Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl36Koku_3.Name = "Lbl36Koku_3"
        Me.Lbl36Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Koku_3.TabIndex = 24
        Me.Lbl36Koku_3.Text = "B"
        '
        'Lbl36Koku_2
        '
        Me.Lbl36Koku_2.AutoSize = True
        Me.Lbl36Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl36Koku_2.Name = "Lbl36Koku_2"
        Me.Lbl36Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Koku_2.TabIndex = 16
        Me.Lbl36Koku_2.Text = "B"
        '
        'Lbl36Koku_1
        '
        Me.Lbl36Koku_1.AutoSize = True
        Me.Lbl36Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl36Koku_1.Name = "Lbl36Koku_1"
        Me.Lbl36Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Koku_1.TabIndex = 14
        Me.Lbl36Koku_1.Text = "B"
        '
        'P_Name29
        '
        Me.P_Name29.Controls.Add(Me.Lbl29Tai_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Tai_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Kate_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Tai_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Tai_1)
        Me.P_Name29.Controls.Add(Me.Lbl29Zu_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Kate_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Kate_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Kate_1)
        Me.P_Name29.Controls.Add(Me.Lbl29Zu_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Zu_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Zu_1)
        Me.P_Name29.Controls.Add(Me.Lbl29On_4)
        Me.P_Name29.Controls.Add(Me.Lbl29On_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Sei_3)
        Me.P_Name29.Controls.Add(Me.Lbl29On_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Rika_4)
        Me.P_Name29.Controls.Add(Me.Lbl29On_1)
        Me.P_Name29.Controls.Add(Me.Lbl29Sei_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Sei_1)
        Me.P_Name29.Controls.Add(Me.Lbl29Rika_3)
        Me.P_Name29.Controls.Add(Me.Lbl29San_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Rika_2)
        Me.P_Name29.Controls.Add(Me.Lbl29San_1)
        Me.P_Name29.Controls.Add(Me.Lbl29Rika_1)
        Me.P_Name29.Controls.Add(Me.Lbl29San_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Sya_2)
        Me.P_Name29.Controls.Add(Me.Lbl29San_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Sya_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Koku_4)
        Me.P_Name29.Controls.Add(Me.Lbl29Sya_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Sya_1)
        Me.P_Name29.Controls.Add(Me.Name29)
        Me.P_Name29.Controls.Add(Me.Lbl29Koku_5)
        Me.P_Name29.Controls.Add(Me.Lbl29Koku_3)
        Me.P_Name29.Controls.Add(Me.Lbl29Koku_2)
        Me.P_Name29.Controls.Add(Me.Lbl29Koku_1)
        Me.P_Name29.Location = New System.Drawing.Point(2, 765)
        Me.P_Name29.Name = "P_Name29"
        Me.P_Name29.Size = New System.Drawing.Size(960, 21)
        Me.P_Name29.TabIndex = 79
        '
        'Lbl29Tai_2
        '
        Me.Lbl29Tai_2.AutoSize = True
        Me.Lbl29Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl29Tai_2.Name = "Lbl29Tai_2"
        Me.Lbl29Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Tai_2.TabIndex = 112
        Me.Lbl29Tai_2.Text = "B"
        '
        'Lbl29Tai_4
        '
        Me.Lbl29Tai_4.AutoSize = True
        Me.Lbl29Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl29Tai_4.Name = "Lbl29Tai_4"
        Me.Lbl29Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Tai_4.TabIndex = 109
        Me.Lbl29Tai_4.Text = "B"
        '
        'Lbl29Kate_3
        '
        Me.Lbl29Kate_3.AutoSize = True
        Me.Lbl29Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl29Kate_3.Name = "Lbl29Kate_3"
        Me.Lbl29Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Kate_3.TabIndex = 113
        Me.Lbl29Kate_3.Text = "B"
        '
        'Lbl29Tai_3
        '
        Me.Lbl29Tai_3.AutoSize = True
        Me.Lbl29Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl29Tai_3.Name = "Lbl29Tai_3"
        Me.Lbl29Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Tai_3.TabIndex = 108
        Me.Lbl29Tai_3.Text = "B"
        '
        'Lbl29Tai_1
        '
        Me.Lbl29Tai_1.AutoSize = True
        Me.Lbl29Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl29Tai_1.Name = "Lbl29Tai_1"
        Me.Lbl29Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Tai_1.TabIndex = 110
        Me.Lbl29Tai_1.Text = "B"
        '
        'Lbl29Zu_4
        '
        Me.Lbl29Zu_4.AutoSize = True
        Me.Lbl29Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl29Zu_4.Name = "Lbl29Zu_4"
        Me.Lbl29Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Zu_4.TabIndex = 105
        Me.Lbl29Zu_4.Text = "B"
        '
        'Lbl29Kate_4
        '
        Me.Lbl29Kate_4.AutoSize = True
        Me.Lbl29Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl29Kate_4.Name = "Lbl29Kate_4"
        Me.Lbl29Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Kate_4.TabIndex = 106
        Me.Lbl29Kate_4.Text = "B"
        '
        'Lbl29Kate_2
        '
        Me.Lbl29Kate_2.AutoSize = True
        Me.Lbl29Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl29Kate_2.Name = "Lbl29Kate_2"
        Me.Lbl29Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Kate_2.TabIndex = 111
        Me.Lbl29Kate_2.Text = "B"
        '
        'Lbl29Kate_1
        '
        Me.Lbl29Kate_1.AutoSize = True
        Me.Lbl29Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl29Kate_1.Name = "Lbl29Kate_1"
        Me.Lbl29Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Kate_1.TabIndex = 107
        Me.Lbl29Kate_1.Text = "B"
        '
        'Lbl29Zu_3
        '
        Me.Lbl29Zu_3.AutoSize = True
        Me.Lbl29Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl29Zu_3.Name = "Lbl29Zu_3"
        Me.Lbl29Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Zu_3.TabIndex = 104
        Me.Lbl29Zu_3.Text = "B"
        '
        'Lbl29Zu_2
        '
        Me.Lbl29Zu_2.AutoSize = True
        Me.Lbl29Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl29Zu_2.Name = "Lbl29Zu_2"
        Me.Lbl29Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Zu_2.TabIndex = 103
        Me.Lbl29Zu_2.Text = "B"
        '
        'Lbl29Zu_1
        '
        Me.Lbl29Zu_1.AutoSize = True
        Me.Lbl29Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl29Zu_1.Name = "Lbl29Zu_1"
        Me.Lbl29Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29Zu_1.TabIndex = 102
        Me.Lbl29Zu_1.Text = "B"
        '
        'Lbl29On_4
        '
        Me.Lbl29On_4.AutoSize = True
        Me.Lbl29On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl29On_4.Name = "Lbl29On_4"
        Me.Lbl29On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29On_4.TabIndex = 101
        Me.Lbl29On_4.Text = "B"
        '
        'Lbl29On_3
        '
        Me.Lbl29On_3.AutoSize = True
        Me.Lbl29On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl29On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl29On_3.Name = "Lbl29On_3"
        Me.Lbl29On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl29On_3.TabIndex = 40
        Me.Lbl29On_3.Text = "B"
        '
        'Lbl29Sei_3
        '
        Me.Lbl29Sei_3.AutoSize = True
        Me.Lbl29Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
