Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Lbl40Tai_2
        '
        Me.Lbl40Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Tai_2.TabIndex = 114
        Me.Lbl40Tai_2.Text = "B"
        '
        'Lbl40Tai_4
        '
        Me.Lbl40Tai_4.AutoSize = True
        Me.Lbl40Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl40Tai_4.Name = "Lbl40Tai_4"
        Me.Lbl40Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Tai_4.TabIndex = 111
        Me.Lbl40Tai_4.Text = "B"
        '
        'Lbl40Kate_3
        '
        Me.Lbl40Kate_3.AutoSize = True
        Me.Lbl40Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl40Kate_3.Name = "Lbl40Kate_3"
        Me.Lbl40Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kate_3.TabIndex = 115
        Me.Lbl40Kate_3.Text = "B"
        '
        'Lbl40Tai_3
        '
        Me.Lbl40Tai_3.AutoSize = True
        Me.Lbl40Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl40Tai_3.Name = "Lbl40Tai_3"
        Me.Lbl40Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Tai_3.TabIndex = 110
        Me.Lbl40Tai_3.Text = "B"
        '
        'Lbl40Tai_1
        '
        Me.Lbl40Tai_1.AutoSize = True
        Me.Lbl40Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl40Tai_1.Name = "Lbl40Tai_1"
        Me.Lbl40Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Tai_1.TabIndex = 112
        Me.Lbl40Tai_1.Text = "B"
        '
        'Lbl40Zu_4
        '
        Me.Lbl40Zu_4.AutoSize = True
        Me.Lbl40Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl40Zu_4.Name = "Lbl40Zu_4"
        Me.Lbl40Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Zu_4.TabIndex = 107
        Me.Lbl40Zu_4.Text = "B"
        '
        'Lbl40Kate_4
        '
        Me.Lbl40Kate_4.AutoSize = True
        Me.Lbl40Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl40Kate_4.Name = "Lbl40Kate_4"
        Me.Lbl40Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kate_4.TabIndex = 108
        Me.Lbl40Kate_4.Text = "B"
        '
        'Lbl40Kate_2
        '
        Me.Lbl40Kate_2.AutoSize = True
        Me.Lbl40Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl40Kate_2.Name = "Lbl40Kate_2"
        Me.Lbl40Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kate_2.TabIndex = 113
        Me.Lbl40Kate_2.Text = "B"
        '
        'Lbl40Kate_1
        '
        Me.Lbl40Kate_1.AutoSize = True
        Me.Lbl40Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl40Kate_1.Name = "Lbl40Kate_1"
        Me.Lbl40Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Kate_1.TabIndex = 109
        Me.Lbl40Kate_1.Text = "B"
        '
        'Lbl40Zu_3
        '
        Me.Lbl40Zu_3.AutoSize = True
        Me.Lbl40Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl40Zu_3.Name = "Lbl40Zu_3"
        Me.Lbl40Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Zu_3.TabIndex = 106
        Me.Lbl40Zu_3.Text = "B"
        '
        'Lbl40Zu_2
        '
        Me.Lbl40Zu_2.AutoSize = True
        Me.Lbl40Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl40Zu_2.Name = "Lbl40Zu_2"
        Me.Lbl40Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Zu_2.TabIndex = 105
        Me.Lbl40Zu_2.Text = "B"
        '
        'Lbl40Zu_1
        '
        Me.Lbl40Zu_1.AutoSize = True
        Me.Lbl40Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl40Zu_1.Name = "Lbl40Zu_1"
        Me.Lbl40Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Zu_1.TabIndex = 104
        Me.Lbl40Zu_1.Text = "B"
        '
        'Lbl40On_4
        '
        Me.Lbl40On_4.AutoSize = True
        Me.Lbl40On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl40On_4.Name = "Lbl40On_4"
        Me.Lbl40On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40On_4.TabIndex = 103
        Me.Lbl40On_4.Text = "B"
        '
        'Lbl40On_3
        '
        Me.Lbl40On_3.AutoSize = True
        Me.Lbl40On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl40On_3.Name = "Lbl40On_3"
        Me.Lbl40On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40On_3.TabIndex = 40
        Me.Lbl40On_3.Text = "B"
        '
        'Lbl40Sei_3
        '
        Me.Lbl40Sei_3.AutoSize = True
        Me.Lbl40Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl40Sei_3.Name = "Lbl40Sei_3"
        Me.Lbl40Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sei_3.TabIndex = 41
        Me.Lbl40Sei_3.Text = "B"
        '
        'Lbl40On_2
        '
        Me.Lbl40On_2.AutoSize = True
        Me.Lbl40On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl40On_2.Name = "Lbl40On_2"
        Me.Lbl40On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40On_2.TabIndex = 35
        Me.Lbl40On_2.Text = "B"
        '
        'Lbl40Rika_4
        '
        Me.Lbl40Rika_4.AutoSize = True
        Me.Lbl40Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl40Rika_4.Name = "Lbl40Rika_4"
        Me.Lbl40Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Rika_4.TabIndex = 29
        Me.Lbl40Rika_4.Text = "B"
        '
        'Lbl40On_1
        '
        Me.Lbl40On_1.AutoSize = True
        Me.Lbl40On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl40On_1.Name = "Lbl40On_1"
        Me.Lbl40On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40On_1.TabIndex = 30
        Me.Lbl40On_1.Text = "B"
        '
        'Lbl40Sei_2
        '
        Me.Lbl40Sei_2.AutoSize = True
        Me.Lbl40Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl40Sei_2.Name = "Lbl40Sei_2"
        Me.Lbl40Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sei_2.TabIndex = 37
        Me.Lbl40Sei_2.Text = "B"
        '
        'Lbl40Sei_1
        '
        Me.Lbl40Sei_1.AutoSize = True
        Me.Lbl40Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl40Sei_1.Name = "Lbl40Sei_1"
        Me.Lbl40Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sei_1.TabIndex = 32
        Me.Lbl40Sei_1.Text = "B"
        '
        'Lbl40Rika_3
        '
        Me.Lbl40Rika_3.AutoSize = True
        Me.Lbl40Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl40Rika_3.Name = "Lbl40Rika_3"
        Me.Lbl40Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Rika_3.TabIndex = 28
        Me.Lbl40Rika_3.Text = "B"
        '
        'Lbl40San_4
        '
        Me.Lbl40San_4.AutoSize = True
        Me.Lbl40San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl40San_4.Name = "Lbl40San_4"
        Me.Lbl40San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40San_4.TabIndex = 28
        Me.Lbl40San_4.Text = "B"
        '
        'Lbl40Rika_2
        '
        Me.Lbl40Rika_2.AutoSize = True
        Me.Lbl40Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl40Rika_2.Name = "Lbl40Rika_2"
        Me.Lbl40Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Rika_2.TabIndex = 27
        Me.Lbl40Rika_2.Text = "B"
        '
        'Lbl40San_1
        '
        Me.Lbl40San_1.AutoSize = True
        Me.Lbl40San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl40San_1.Name = "Lbl40San_1"
        Me.Lbl40San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40San_1.TabIndex = 28
        Me.Lbl40San_1.Text = "B"
        '
        'Lbl40Rika_1
        '
        Me.Lbl40Rika_1.AutoSize = True
        Me.Lbl40Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl40Rika_1.Name = "Lbl40Rika_1"
        Me.Lbl40Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Rika_1.TabIndex = 26
        Me.Lbl40Rika_1.Text = "B"
        '
        'Lbl40San_3
        '
        Me.Lbl40San_3.AutoSize = True
        Me.Lbl40San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl40San_3.Name = "Lbl40San_3"
        Me.Lbl40San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40San_3.TabIndex = 27
        Me.Lbl40San_3.Text = "B"
        '
        'Lbl40Sya_2
        '
        Me.Lbl40Sya_2.AutoSize = True
        Me.Lbl40Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl40Sya_2.Name = "Lbl40Sya_2"
        Me.Lbl40Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sya_2.TabIndex = 28
        Me.Lbl40Sya_2.Text = "B"
        '
        'Lbl40San_2
        '
        Me.Lbl40San_2.AutoSize = True
        Me.Lbl40San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl40San_2.Name = "Lbl40San_2"
        Me.Lbl40San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40San_2.TabIndex = 26
        Me.Lbl40San_2.Text = "B"
        '
        'Lbl40Sya_4
        '
        Me.Lbl40Sya_4.AutoSize = True
        Me.Lbl40Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl40Sya_4.Name = "Lbl40Sya_4"
        Me.Lbl40Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sya_4.TabIndex = 27
        Me.Lbl40Sya_4.Text = "B"
        '
        'Lbl40Koku_4
        '
        Me.Lbl40Koku_4.AutoSize = True
        Me.Lbl40Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl40Koku_4.Name = "Lbl40Koku_4"
        Me.Lbl40Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Koku_4.TabIndex = 25
        Me.Lbl40Koku_4.Text = "B"
        '
        'Lbl40Sya_3
        '
        Me.Lbl40Sya_3.AutoSize = True
        Me.Lbl40Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl40Sya_3.Name = "Lbl40Sya_3"
        Me.Lbl40Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sya_3.TabIndex = 26
        Me.Lbl40Sya_3.Text = "B"
        '
        'Lbl40Sya_1
        '
        Me.Lbl40Sya_1.AutoSize = True
        Me.Lbl40Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl40Sya_1.Name = "Lbl40Sya_1"
        Me.Lbl40Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Sya_1.TabIndex = 27
        Me.Lbl40Sya_1.Text = "B"
        '
        'Name40
        '
        Me.Name40.AutoSize = True
        Me.Name40.Location = New System.Drawing.Point(3, 6)
        Me.Name40.Name = "Name40"
        Me.Name40.Size = New System.Drawing.Size(46, 12)
        Me.Name40.TabIndex = 12
        Me.Name40.Text = "Name40"
        '
        'Lbl40Koku_5
        '
        Me.Lbl40Koku_5.AutoSize = True
        Me.Lbl40Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl40Koku_5.Name = "Lbl40Koku_5"
        Me.Lbl40Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Koku_5.TabIndex = 26
        Me.Lbl40Koku_5.Text = "B"
        '
        'Lbl40Koku_3
        '
        Me.Lbl40Koku_3.AutoSize = True
        Me.Lbl40Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl40Koku_3.Name = "Lbl40Koku_3"
        Me.Lbl40Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Koku_3.TabIndex = 24
        Me.Lbl40Koku_3.Text = "B"
        '
        'Lbl40Koku_2
        '
        Me.Lbl40Koku_2.AutoSize = True
        Me.Lbl40Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl40Koku_2.Name = "Lbl40Koku_2"
        Me.Lbl40Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Koku_2.TabIndex = 16
        Me.Lbl40Koku_2.Text = "B"
        '
        'Lbl40Koku_1
        '
        Me.Lbl40Koku_1.AutoSize = True
        Me.Lbl40Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl40Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl40Koku_1.Name = "Lbl40Koku_1"
        Me.Lbl40Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl40Koku_1.TabIndex = 14
        Me.Lbl40Koku_1.Text = "B"
        '
        'P_Name35
        '
        Me.P_Name35.Controls.Add(Me.Lbl35Tai_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Tai_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Kate_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Tai_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Tai_1)
        Me.P_Name35.Controls.Add(Me.Lbl35Zu_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Kate_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Kate_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Kate_1)
        Me.P_Name35.Controls.Add(Me.Lbl35Zu_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Zu_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Zu_1)
        Me.P_Name35.Controls.Add(Me.Lbl35On_4)
        Me.P_Name35.Controls.Add(Me.Lbl35On_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Sei_3)
        Me.P_Name35.Controls.Add(Me.Lbl35On_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Rika_4)
        Me.P_Name35.Controls.Add(Me.Lbl35On_1)
        Me.P_Name35.Controls.Add(Me.Lbl35Sei_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Sei_1)
        Me.P_Name35.Controls.Add(Me.Lbl35Rika_3)
        Me.P_Name35.Controls.Add(Me.Lbl35San_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Rika_2)
        Me.P_Name35.Controls.Add(Me.Lbl35San_1)
        Me.P_Name35.Controls.Add(Me.Lbl35Rika_1)
        Me.P_Name35.Controls.Add(Me.Lbl35San_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Sya_2)
        Me.P_Name35.Controls.Add(Me.Lbl35San_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Sya_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Koku_4)
        Me.P_Name35.Controls.Add(Me.Lbl35Sya_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Sya_1)
        Me.P_Name35.Controls.Add(Me.Name35)
        Me.P_Name35.Controls.Add(Me.Lbl35Koku_5)
        Me.P_Name35.Controls.Add(Me.Lbl35Koku_3)
        Me.P_Name35.Controls.Add(Me.Lbl35Koku_2)
        Me.P_Name35.Controls.Add(Me.Lbl35Koku_1)
        Me.P_Name35.Location = New System.Drawing.Point(2, 927)
        Me.P_Name35.Name = "P_Name35"
        Me.P_Name35.Size = New System.Drawing.Size(960, 21)
        Me.P_Name35.TabIndex = 85
        '
        'Lbl35Tai_2
        '
        Me.Lbl35Tai_2.AutoSize = True
        Me.Lbl35Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl35Tai_2.Name = "Lbl35Tai_2"
        Me.Lbl35Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Tai_2.TabIndex = 113
        Me.Lbl35Tai_2.Text = "B"
        '
        'Lbl35Tai_4
        '
        Me.Lbl35Tai_4.AutoSize = True
        Me.Lbl35Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl35Tai_4.Name = "Lbl35Tai_4"
        Me.Lbl35Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Tai_4.TabIndex = 110
        Me.Lbl35Tai_4.Text = "B"
        '
        'Lbl35Kate_3
        '
        Me.Lbl35Kate_3.AutoSize = True
        Me.Lbl35Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl35Kate_3.Name = "Lbl35Kate_3"
        Me.Lbl35Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kate_3.TabIndex = 114
        Me.Lbl35Kate_3.Text = "B"
        '
        'Lbl35Tai_3
        '
        Me.Lbl35Tai_3.AutoSize = True
        Me.Lbl35Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl35Tai_3.Name = "Lbl35Tai_3"
        Me.Lbl35Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Tai_3.TabIndex = 109
        Me.Lbl35Tai_3.Text = "B"
        '
        'Lbl35Tai_1
        '
        Me.Lbl35Tai_1.AutoSize = True
        Me.Lbl35Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl35Tai_1.Name = "Lbl35Tai_1"
        Me.Lbl35Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Tai_1.TabIndex = 111
        Me.Lbl35Tai_1.Text = "B"
        '
        'Lbl35Zu_4
        '
        Me.Lbl35Zu_4.AutoSize = True
        Me.Lbl35Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl35Zu_4.Name = "Lbl35Zu_4"
        Me.Lbl35Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Zu_4.TabIndex = 106
        Me.Lbl35Zu_4.Text = "B"
        '
        'Lbl35Kate_4
        '
        Me.Lbl35Kate_4.AutoSize = True
        Me.Lbl35Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl35Kate_4.Name = "Lbl35Kate_4"
        Me.Lbl35Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kate_4.TabIndex = 107
        Me.Lbl35Kate_4.Text = "B"
        '
        'Lbl35Kate_2
        '
        Me.Lbl35Kate_2.AutoSize = True
        Me.Lbl35Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl35Kate_2.Name = "Lbl35Kate_2"
        Me.Lbl35Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kate_2.TabIndex = 112
        Me.Lbl35Kate_2.Text = "B"
        '
        'Lbl35Kate_1
        '
        Me.Lbl35Kate_1.AutoSize = True
        Me.Lbl35Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl35Kate_1.Name = "Lbl35Kate_1"
        Me.Lbl35Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kate_1.TabIndex = 108
        Me.Lbl35Kate_1.Text = "B"
        '
        'Lbl35Zu_3
        '
        Me.Lbl35Zu_3.AutoSize = True
        Me.Lbl35Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl35Zu_3.Name = "Lbl35Zu_3"
        Me.Lbl35Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Zu_3.TabIndex = 105
        Me.Lbl35Zu_3.Text = "B"
        '
        'Lbl35Zu_2
        '
        Me.Lbl35Zu_2.AutoSize = True
        Me.Lbl35Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl35Zu_2.Name = "Lbl35Zu_2"
        Me.Lbl35Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Zu_2.TabIndex = 104
        Me.Lbl35Zu_2.Text = "B"
        '
        'Lbl35Zu_1
        '
        Me.Lbl35Zu_1.AutoSize = True
        Me.Lbl35Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl35Zu_1.Name = "Lbl35Zu_1"
        Me.Lbl35Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Zu_1.TabIndex = 103
        Me.Lbl35Zu_1.Text = "B"
        '
        'Lbl35On_4
        '
        Me.Lbl35On_4.AutoSize = True
        Me.Lbl35On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl35On_4.Name = "Lbl35On_4"
        Me.Lbl35On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35On_4.TabIndex = 102
        Me.Lbl35On_4.Text = "B"
        '
        'Lbl35On_3
        '
        Me.Lbl35On_3.AutoSize = True
        Me.Lbl35On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl35On_3.Name = "Lbl35On_3"
        Me.Lbl35On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35On_3.TabIndex = 40
        Me.Lbl35On_3.Text = "B"
        '
        'Lbl35Sei_3
        '
        Me.Lbl35Sei_3.AutoSize = True
        Me.Lbl35Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl35Sei_3.Name = "Lbl35Sei_3"
        Me.Lbl35Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sei_3.TabIndex = 41
        Me.Lbl35Sei_3.Text = "B"
        '
        'Lbl35On_2
        '
        Me.Lbl35On_2.AutoSize = True
        Me.Lbl35On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl35On_2.Name = "Lbl35On_2"
        Me.Lbl35On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35On_2.TabIndex = 35
        Me.Lbl35On_2.Text = "B"
        '
        'Lbl35Rika_4
        '
        Me.Lbl35Rika_4.AutoSize = True
        Me.Lbl35Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl35Rika_4.Name = "Lbl35Rika_4"
        Me.Lbl35Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Rika_4.TabIndex = 29
        Me.Lbl35Rika_4.Text = "B"
        '
        'Lbl35On_1
        '
        Me.Lbl35On_1.AutoSize = True
        Me.Lbl35On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl35On_1.Name = "Lbl35On_1"
        Me.Lbl35On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35On_1.TabIndex = 30
        Me.Lbl35On_1.Text = "B"
        '
        'Lbl35Sei_2
        '
        Me.Lbl35Sei_2.AutoSize = True
        Me.Lbl35Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl35Sei_2.Name = "Lbl35Sei_2"
        Me.Lbl35Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sei_2.TabIndex = 37
        Me.Lbl35Sei_2.Text = "B"
        '
        'Lbl35Sei_1
        '
        Me.Lbl35Sei_1.AutoSize = True
        Me.Lbl35Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl35Sei_1.Name = "Lbl35Sei_1"
        Me.Lbl35Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sei_1.TabIndex = 32
        Me.Lbl35Sei_1.Text = "B"
        '
        'Lbl35Rika_3
        '
        Me.Lbl35Rika_3.AutoSize = True
        Me.Lbl35Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl35Rika_3.Name = "Lbl35Rika_3"
        Me.Lbl35Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Rika_3.TabIndex = 28
        Me.Lbl35Rika_3.Text = "B"
        '
        'Lbl35San_4
        '
        Me.Lbl35San_4.AutoSize = True
        Me.Lbl35San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl35San_4.Name = "Lbl35San_4"
        Me.Lbl35San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35San_4.TabIndex = 28
        Me.Lbl35San_4.Text = "B"
        '
        'Lbl35Rika_2
        '
        Me.Lbl35Rika_2.AutoSize = True
        Me.Lbl35Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl35Rika_2.Name = "Lbl35Rika_2"
        Me.Lbl35Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Rika_2.TabIndex = 27
        Me.Lbl35Rika_2.Text = "B"
        '
        'Lbl35San_1
        '
        Me.Lbl35San_1.AutoSize = True
        Me.Lbl35San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl35San_1.Name = "Lbl35San_1"
        Me.Lbl35San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35San_1.TabIndex = 28
        Me.Lbl35San_1.Text = "B"
        '
        'Lbl35Rika_1
        '
        Me.Lbl35Rika_1.AutoSize = True
        Me.Lbl35Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl35Rika_1.Name = "Lbl35Rika_1"
        Me.Lbl35Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Rika_1.TabIndex = 26
        Me.Lbl35Rika_1.Text = "B"
        '
        'Lbl35San_3
        '
        Me.Lbl35San_3.AutoSize = True
        Me.Lbl35San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl35San_3.Name = "Lbl35San_3"
        Me.Lbl35San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35San_3.TabIndex = 27
        Me.Lbl35San_3.Text = "B"
        '
        'Lbl35Sya_2
        '
        Me.Lbl35Sya_2.AutoSize = True
        Me.Lbl35Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl35Sya_2.Name = "Lbl35Sya_2"
        Me.Lbl35Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sya_2.TabIndex = 28
        Me.Lbl35Sya_2.Text = "B"
        '
        'Lbl35San_2
        '
        Me.Lbl35San_2.AutoSize = True
        Me.Lbl35San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl35San_2.Name = "Lbl35San_2"
        Me.Lbl35San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35San_2.TabIndex = 26
        Me.Lbl35San_2.Text = "B"
        '
        'Lbl35Sya_4
        '
        Me.Lbl35Sya_4.AutoSize = True
        Me.Lbl35Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl35Sya_4.Name = "Lbl35Sya_4"
        Me.Lbl35Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sya_4.TabIndex = 27
        Me.Lbl35Sya_4.Text = "B"
        '
        'Lbl35Koku_4
        '
        Me.Lbl35Koku_4.AutoSize = True
        Me.Lbl35Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl35Koku_4.Name = "Lbl35Koku_4"
        Me.Lbl35Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Koku_4.TabIndex = 25
        Me.Lbl35Koku_4.Text = "B"
        '
        'Lbl35Sya_3
        '
        Me.Lbl35Sya_3.AutoSize = True
        Me.Lbl35Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl35Sya_3.Name = "Lbl35Sya_3"
        Me.Lbl35Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sya_3.TabIndex = 26
        Me.Lbl35Sya_3.Text = "B"
        '
        'Lbl35Sya_1
        '
        Me.Lbl35Sya_1.AutoSize = True
        Me.Lbl35Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl35Sya_1.Name = "Lbl35Sya_1"
        Me.Lbl35Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Sya_1.TabIndex = 27
        Me.Lbl35Sya_1.Text = "B"
        '
        'Name35
        '
        Me.Name35.AutoSize = True
        Me.Name35.Location = New System.Drawing.Point(3, 6)
        Me.Name35.Name = "Name35"
        Me.Name35.Size = New System.Drawing.Size(46, 12)
        Me.Name35.TabIndex = 12
        Me.Name35.Text = "Name35"
        '
        'Lbl35Koku_5
        '
        Me.Lbl35Koku_5.AutoSize = True
        Me.Lbl35Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl35Koku_5.Name = "Lbl35Koku_5"
        Me.Lbl35Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Koku_5.TabIndex = 26
        Me.Lbl35Koku_5.Text = "B"
        '
        'Lbl35Koku_3
        '
        Me.Lbl35Koku_3.AutoSize = True
        Me.Lbl35Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl35Koku_3.Name = "Lbl35Koku_3"
        Me.Lbl35Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Koku_3.TabIndex = 24
        Me.Lbl35Koku_3.Text = "B"
        '
        'Lbl35Koku_2
        '
        Me.Lbl35Koku_2.AutoSize = True
        Me.Lbl35Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl35Koku_2.Name = "Lbl35Koku_2"
        Me.Lbl35Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Koku_2.TabIndex = 16
        Me.Lbl35Koku_2.Text = "B"
        '
        'Lbl35Koku_1
        '
        Me.Lbl35Koku_1.AutoSize = True
        Me.Lbl35Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl35Koku_1.Name = "Lbl35Koku_1"
        Me.Lbl35Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Koku_1.TabIndex = 14
        Me.Lbl35Koku_1.Text = "B"
        '
        'P_Name39
        '
        Me.P_Name39.Controls.Add(Me.Lbl39Tai_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Tai_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Kate_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Tai_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Tai_1)
        Me.P_Name39.Controls.Add(Me.Lbl39Zu_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Kate_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Kate_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Kate_1)
        Me.P_Name39.Controls.Add(Me.Lbl39Zu_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Zu_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Zu_1)
        Me.P_Name39.Controls.Add(Me.Lbl39On_4)
        Me.P_Name39.Controls.Add(Me.Lbl39On_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Sei_3)
        Me.P_Name39.Controls.Add(Me.Lbl39On_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Rika_4)
        Me.P_Name39.Controls.Add(Me.Lbl39On_1)
        Me.P_Name39.Controls.Add(Me.Lbl39Sei_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Sei_1)
        Me.P_Name39.Controls.Add(Me.Lbl39Rika_3)
        Me.P_Name39.Controls.Add(Me.Lbl39San_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Rika_2)
        Me.P_Name39.Controls.Add(Me.Lbl39San_1)
        Me.P_Name39.Controls.Add(Me.Lbl39Rika_1)
        Me.P_Name39.Controls.Add(Me.Lbl39San_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Sya_2)
        Me.P_Name39.Controls.Add(Me.Lbl39San_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Sya_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Koku_4)
        Me.P_Name39.Controls.Add(Me.Lbl39Sya_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Sya_1)
        Me.P_Name39.Controls.Add(Me.Name39)
        Me.P_Name39.Controls.Add(Me.Lbl39Koku_5)
        Me.P_Name39.Controls.Add(Me.Lbl39Koku_3)
        Me.P_Name39.Controls.Add(Me.Lbl39Koku_2)
        Me.P_Name39.Controls.Add(Me.Lbl39Koku_1)
        Me.P_Name39.Location = New System.Drawing.Point(2, 1035)
        Me.P_Name39.Name = "P_Name39"
        Me.P_Name39.Size = New System.Drawing.Size(960, 21)
        Me.P_Name39.TabIndex = 89
        '
        'Lbl39Tai_2
        '
        Me.Lbl39Tai_2.AutoSize = True
        Me.Lbl39Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl39Tai_2.Name = "Lbl39Tai_2"
        Me.Lbl39Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Tai_2.TabIndex = 114
        Me.Lbl39Tai_2.Text = "B"
        '
        'Lbl39Tai_4
        '
        Me.Lbl39Tai_4.AutoSize = True
        Me.Lbl39Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl39Tai_4.Name = "Lbl39Tai_4"
        Me.Lbl39Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Tai_4.TabIndex = 111
        Me.Lbl39Tai_4.Text = "B"
        '
        'Lbl39Kate_3
        '
        Me.Lbl39Kate_3.AutoSize = True
        Me.Lbl39Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl39Kate_3.Name = "Lbl39Kate_3"
        Me.Lbl39Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kate_3.TabIndex = 115
        Me.Lbl39Kate_3.Text = "B"
        '
        'Lbl39Tai_3
        '
        Me.Lbl39Tai_3.AutoSize = True
        Me.Lbl39Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl39Tai_3.Name = "Lbl39Tai_3"
        Me.Lbl39Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Tai_3.TabIndex = 110
        Me.Lbl39Tai_3.Text = "B"
        '
        'Lbl39Tai_1
        '
        Me.Lbl39Tai_1.AutoSize = True
        Me.Lbl39Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl39Tai_1.Name = "Lbl39Tai_1"
        Me.Lbl39Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Tai_1.TabIndex = 112
        Me.Lbl39Tai_1.Text = "B"
        '
        'Lbl39Zu_4
        '
        Me.Lbl39Zu_4.AutoSize = True
        Me.Lbl39Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl39Zu_4.Name = "Lbl39Zu_4"
        Me.Lbl39Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Zu_4.TabIndex = 107
        Me.Lbl39Zu_4.Text = "B"
        '
        'Lbl39Kate_4
        '
        Me.Lbl39Kate_4.AutoSize = True
        Me.Lbl39Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl39Kate_4.Name = "Lbl39Kate_4"
        Me.Lbl39Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kate_4.TabIndex = 108
        Me.Lbl39Kate_4.Text = "B"
        '
        'Lbl39Kate_2
        '
        Me.Lbl39Kate_2.AutoSize = True
        Me.Lbl39Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl39Kate_2.Name = "Lbl39Kate_2"
        Me.Lbl39Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kate_2.TabIndex = 113
        Me.Lbl39Kate_2.Text = "B"
        '
        'Lbl39Kate_1
        '
        Me.Lbl39Kate_1.AutoSize = True
        Me.Lbl39Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl39Kate_1.Name = "Lbl39Kate_1"
        Me.Lbl39Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Kate_1.TabIndex = 109
        Me.Lbl39Kate_1.Text = "B"
        '
        'Lbl39Zu_3
        '
        Me.Lbl39Zu_3.AutoSize = True
        Me.Lbl39Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl39Zu_3.Name = "Lbl39Zu_3"
        Me.Lbl39Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Zu_3.TabIndex = 106
        Me.Lbl39Zu_3.Text = "B"
        '
        'Lbl39Zu_2
        '
        Me.Lbl39Zu_2.AutoSize = True
        Me.Lbl39Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl39Zu_2.Name = "Lbl39Zu_2"
        Me.Lbl39Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Zu_2.TabIndex = 105
        Me.Lbl39Zu_2.Text = "B"
        '
        'Lbl39Zu_1
        '
        Me.Lbl39Zu_1.AutoSize = True
        Me.Lbl39Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl39Zu_1.Name = "Lbl39Zu_1"
        Me.Lbl39Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Zu_1.TabIndex = 104
        Me.Lbl39Zu_1.Text = "B"
        '
        'Lbl39On_4
        '
        Me.Lbl39On_4.AutoSize = True
        Me.Lbl39On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl39On_4.Name = "Lbl39On_4"
        Me.Lbl39On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39On_4.TabIndex = 103
        Me.Lbl39On_4.Text = "B"
        '
        'Lbl39On_3
        '
        Me.Lbl39On_3.AutoSize = True
        Me.Lbl39On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl39On_3.Name = "Lbl39On_3"
        Me.Lbl39On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39On_3.TabIndex = 40
        Me.Lbl39On_3.Text = "B"
        '
        'Lbl39Sei_3
        '
        Me.Lbl39Sei_3.AutoSize = True
        Me.Lbl39Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl39Sei_3.Name = "Lbl39Sei_3"
        Me.Lbl39Sei_3.Size = New System.Drawing.Size(17, 16)
    End Sub

End Class
