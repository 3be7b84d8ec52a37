Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'Lbl17Rika_4
        '
        Me.Lbl17Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl17Rika_4.Name = "Lbl17Rika_4"
        Me.Lbl17Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Rika_4.TabIndex = 29
        Me.Lbl17Rika_4.Text = "B"
        '
        'Lbl17On_1
        '
        Me.Lbl17On_1.AutoSize = True
        Me.Lbl17On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl17On_1.Name = "Lbl17On_1"
        Me.Lbl17On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17On_1.TabIndex = 30
        Me.Lbl17On_1.Text = "B"
        '
        'Lbl17Sei_2
        '
        Me.Lbl17Sei_2.AutoSize = True
        Me.Lbl17Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl17Sei_2.Name = "Lbl17Sei_2"
        Me.Lbl17Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sei_2.TabIndex = 37
        Me.Lbl17Sei_2.Text = "B"
        '
        'Lbl17Sei_1
        '
        Me.Lbl17Sei_1.AutoSize = True
        Me.Lbl17Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl17Sei_1.Name = "Lbl17Sei_1"
        Me.Lbl17Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sei_1.TabIndex = 32
        Me.Lbl17Sei_1.Text = "B"
        '
        'Lbl17Rika_3
        '
        Me.Lbl17Rika_3.AutoSize = True
        Me.Lbl17Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl17Rika_3.Name = "Lbl17Rika_3"
        Me.Lbl17Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Rika_3.TabIndex = 28
        Me.Lbl17Rika_3.Text = "B"
        '
        'Lbl17San_4
        '
        Me.Lbl17San_4.AutoSize = True
        Me.Lbl17San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl17San_4.Name = "Lbl17San_4"
        Me.Lbl17San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17San_4.TabIndex = 28
        Me.Lbl17San_4.Text = "B"
        '
        'Lbl17Rika_2
        '
        Me.Lbl17Rika_2.AutoSize = True
        Me.Lbl17Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl17Rika_2.Name = "Lbl17Rika_2"
        Me.Lbl17Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Rika_2.TabIndex = 27
        Me.Lbl17Rika_2.Text = "B"
        '
        'Lbl17San_1
        '
        Me.Lbl17San_1.AutoSize = True
        Me.Lbl17San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl17San_1.Name = "Lbl17San_1"
        Me.Lbl17San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17San_1.TabIndex = 28
        Me.Lbl17San_1.Text = "B"
        '
        'Lbl17Rika_1
        '
        Me.Lbl17Rika_1.AutoSize = True
        Me.Lbl17Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl17Rika_1.Name = "Lbl17Rika_1"
        Me.Lbl17Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Rika_1.TabIndex = 26
        Me.Lbl17Rika_1.Text = "B"
        '
        'Lbl17San_3
        '
        Me.Lbl17San_3.AutoSize = True
        Me.Lbl17San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl17San_3.Name = "Lbl17San_3"
        Me.Lbl17San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17San_3.TabIndex = 27
        Me.Lbl17San_3.Text = "B"
        '
        'Lbl17Sya_2
        '
        Me.Lbl17Sya_2.AutoSize = True
        Me.Lbl17Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl17Sya_2.Name = "Lbl17Sya_2"
        Me.Lbl17Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sya_2.TabIndex = 28
        Me.Lbl17Sya_2.Text = "B"
        '
        'Lbl17San_2
        '
        Me.Lbl17San_2.AutoSize = True
        Me.Lbl17San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl17San_2.Name = "Lbl17San_2"
        Me.Lbl17San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17San_2.TabIndex = 26
        Me.Lbl17San_2.Text = "B"
        '
        'Lbl17Sya_4
        '
        Me.Lbl17Sya_4.AutoSize = True
        Me.Lbl17Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl17Sya_4.Name = "Lbl17Sya_4"
        Me.Lbl17Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sya_4.TabIndex = 27
        Me.Lbl17Sya_4.Text = "B"
        '
        'Lbl17Koku_4
        '
        Me.Lbl17Koku_4.AutoSize = True
        Me.Lbl17Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl17Koku_4.Name = "Lbl17Koku_4"
        Me.Lbl17Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Koku_4.TabIndex = 25
        Me.Lbl17Koku_4.Text = "B"
        '
        'Lbl17Sya_3
        '
        Me.Lbl17Sya_3.AutoSize = True
        Me.Lbl17Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl17Sya_3.Name = "Lbl17Sya_3"
        Me.Lbl17Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sya_3.TabIndex = 26
        Me.Lbl17Sya_3.Text = "B"
        '
        'Lbl17Sya_1
        '
        Me.Lbl17Sya_1.AutoSize = True
        Me.Lbl17Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl17Sya_1.Name = "Lbl17Sya_1"
        Me.Lbl17Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sya_1.TabIndex = 27
        Me.Lbl17Sya_1.Text = "B"
        '
        'Name17
        '
        Me.Name17.AutoSize = True
        Me.Name17.Location = New System.Drawing.Point(3, 6)
        Me.Name17.Name = "Name17"
        Me.Name17.Size = New System.Drawing.Size(46, 12)
        Me.Name17.TabIndex = 12
        Me.Name17.Text = "Name17"
        '
        'Lbl17Koku_5
        '
        Me.Lbl17Koku_5.AutoSize = True
        Me.Lbl17Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl17Koku_5.Name = "Lbl17Koku_5"
        Me.Lbl17Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Koku_5.TabIndex = 26
        Me.Lbl17Koku_5.Text = "B"
        '
        'Lbl17Koku_3
        '
        Me.Lbl17Koku_3.AutoSize = True
        Me.Lbl17Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl17Koku_3.Name = "Lbl17Koku_3"
        Me.Lbl17Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Koku_3.TabIndex = 24
        Me.Lbl17Koku_3.Text = "B"
        '
        'Lbl17Koku_2
        '
        Me.Lbl17Koku_2.AutoSize = True
        Me.Lbl17Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl17Koku_2.Name = "Lbl17Koku_2"
        Me.Lbl17Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Koku_2.TabIndex = 16
        Me.Lbl17Koku_2.Text = "B"
        '
        'Lbl17Koku_1
        '
        Me.Lbl17Koku_1.AutoSize = True
        Me.Lbl17Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl17Koku_1.Name = "Lbl17Koku_1"
        Me.Lbl17Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Koku_1.TabIndex = 14
        Me.Lbl17Koku_1.Text = "B"
        '
        'P_Name9
        '
        Me.P_Name9.Controls.Add(Me.Lbl9Tai_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Tai_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Kate_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Tai_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Tai_1)
        Me.P_Name9.Controls.Add(Me.Lbl9Zu_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Kate_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Kate_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Kate_1)
        Me.P_Name9.Controls.Add(Me.Lbl9Zu_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Zu_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Zu_1)
        Me.P_Name9.Controls.Add(Me.Lbl9On_4)
        Me.P_Name9.Controls.Add(Me.Lbl9On_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Sei_3)
        Me.P_Name9.Controls.Add(Me.Lbl9On_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Rika_4)
        Me.P_Name9.Controls.Add(Me.Lbl9On_1)
        Me.P_Name9.Controls.Add(Me.Lbl9Sei_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Sei_1)
        Me.P_Name9.Controls.Add(Me.Lbl9Rika_3)
        Me.P_Name9.Controls.Add(Me.Lbl9San_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Rika_2)
        Me.P_Name9.Controls.Add(Me.Lbl9San_1)
        Me.P_Name9.Controls.Add(Me.Lbl9Rika_1)
        Me.P_Name9.Controls.Add(Me.Lbl9San_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Sya_2)
        Me.P_Name9.Controls.Add(Me.Lbl9San_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Sya_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Koku_4)
        Me.P_Name9.Controls.Add(Me.Lbl9Sya_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Sya_1)
        Me.P_Name9.Controls.Add(Me.Name9)
        Me.P_Name9.Controls.Add(Me.Lbl9Koku_5)
        Me.P_Name9.Controls.Add(Me.Lbl9Koku_3)
        Me.P_Name9.Controls.Add(Me.Lbl9Koku_2)
        Me.P_Name9.Controls.Add(Me.Lbl9Koku_1)
        Me.P_Name9.Location = New System.Drawing.Point(2, 223)
        Me.P_Name9.Name = "P_Name9"
        Me.P_Name9.Size = New System.Drawing.Size(960, 21)
        Me.P_Name9.TabIndex = 62
        '
        'Lbl9Tai_2
        '
        Me.Lbl9Tai_2.AutoSize = True
        Me.Lbl9Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl9Tai_2.Name = "Lbl9Tai_2"
        Me.Lbl9Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Tai_2.TabIndex = 109
        Me.Lbl9Tai_2.Text = "B"
        '
        'Lbl9Tai_4
        '
        Me.Lbl9Tai_4.AutoSize = True
        Me.Lbl9Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl9Tai_4.Name = "Lbl9Tai_4"
        Me.Lbl9Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Tai_4.TabIndex = 106
        Me.Lbl9Tai_4.Text = "B"
        '
        'Lbl9Kate_3
        '
        Me.Lbl9Kate_3.AutoSize = True
        Me.Lbl9Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl9Kate_3.Name = "Lbl9Kate_3"
        Me.Lbl9Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kate_3.TabIndex = 110
        Me.Lbl9Kate_3.Text = "B"
        '
        'Lbl9Tai_3
        '
        Me.Lbl9Tai_3.AutoSize = True
        Me.Lbl9Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl9Tai_3.Name = "Lbl9Tai_3"
        Me.Lbl9Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Tai_3.TabIndex = 105
        Me.Lbl9Tai_3.Text = "B"
        '
        'Lbl9Tai_1
        '
        Me.Lbl9Tai_1.AutoSize = True
        Me.Lbl9Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl9Tai_1.Name = "Lbl9Tai_1"
        Me.Lbl9Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Tai_1.TabIndex = 107
        Me.Lbl9Tai_1.Text = "B"
        '
        'Lbl9Zu_4
        '
        Me.Lbl9Zu_4.AutoSize = True
        Me.Lbl9Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl9Zu_4.Name = "Lbl9Zu_4"
        Me.Lbl9Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Zu_4.TabIndex = 102
        Me.Lbl9Zu_4.Text = "B"
        '
        'Lbl9Kate_4
        '
        Me.Lbl9Kate_4.AutoSize = True
        Me.Lbl9Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl9Kate_4.Name = "Lbl9Kate_4"
        Me.Lbl9Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kate_4.TabIndex = 103
        Me.Lbl9Kate_4.Text = "B"
        '
        'Lbl9Kate_2
        '
        Me.Lbl9Kate_2.AutoSize = True
        Me.Lbl9Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl9Kate_2.Name = "Lbl9Kate_2"
        Me.Lbl9Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kate_2.TabIndex = 108
        Me.Lbl9Kate_2.Text = "B"
        '
        'Lbl9Kate_1
        '
        Me.Lbl9Kate_1.AutoSize = True
        Me.Lbl9Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl9Kate_1.Name = "Lbl9Kate_1"
        Me.Lbl9Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kate_1.TabIndex = 104
        Me.Lbl9Kate_1.Text = "B"
        '
        'Lbl9Zu_3
        '
        Me.Lbl9Zu_3.AutoSize = True
        Me.Lbl9Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl9Zu_3.Name = "Lbl9Zu_3"
        Me.Lbl9Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Zu_3.TabIndex = 101
        Me.Lbl9Zu_3.Text = "B"
        '
        'Lbl9Zu_2
        '
        Me.Lbl9Zu_2.AutoSize = True
        Me.Lbl9Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl9Zu_2.Name = "Lbl9Zu_2"
        Me.Lbl9Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Zu_2.TabIndex = 100
        Me.Lbl9Zu_2.Text = "B"
        '
        'Lbl9Zu_1
        '
        Me.Lbl9Zu_1.AutoSize = True
        Me.Lbl9Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl9Zu_1.Name = "Lbl9Zu_1"
        Me.Lbl9Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Zu_1.TabIndex = 99
        Me.Lbl9Zu_1.Text = "B"
        '
        'Lbl9On_4
        '
        Me.Lbl9On_4.AutoSize = True
        Me.Lbl9On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl9On_4.Name = "Lbl9On_4"
        Me.Lbl9On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9On_4.TabIndex = 98
        Me.Lbl9On_4.Text = "B"
        '
        'Lbl9On_3
        '
        Me.Lbl9On_3.AutoSize = True
        Me.Lbl9On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl9On_3.Name = "Lbl9On_3"
        Me.Lbl9On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9On_3.TabIndex = 40
        Me.Lbl9On_3.Text = "B"
        '
        'Lbl9Sei_3
        '
        Me.Lbl9Sei_3.AutoSize = True
        Me.Lbl9Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl9Sei_3.Name = "Lbl9Sei_3"
        Me.Lbl9Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sei_3.TabIndex = 41
        Me.Lbl9Sei_3.Text = "B"
        '
        'Lbl9On_2
        '
        Me.Lbl9On_2.AutoSize = True
        Me.Lbl9On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl9On_2.Name = "Lbl9On_2"
        Me.Lbl9On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9On_2.TabIndex = 35
        Me.Lbl9On_2.Text = "B"
        '
        'Lbl9Rika_4
        '
        Me.Lbl9Rika_4.AutoSize = True
        Me.Lbl9Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl9Rika_4.Name = "Lbl9Rika_4"
        Me.Lbl9Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Rika_4.TabIndex = 29
        Me.Lbl9Rika_4.Text = "B"
        '
        'Lbl9On_1
        '
        Me.Lbl9On_1.AutoSize = True
        Me.Lbl9On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl9On_1.Name = "Lbl9On_1"
        Me.Lbl9On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9On_1.TabIndex = 30
        Me.Lbl9On_1.Text = "B"
        '
        'Lbl9Sei_2
        '
        Me.Lbl9Sei_2.AutoSize = True
        Me.Lbl9Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl9Sei_2.Name = "Lbl9Sei_2"
        Me.Lbl9Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sei_2.TabIndex = 37
        Me.Lbl9Sei_2.Text = "B"
        '
        'Lbl9Sei_1
        '
        Me.Lbl9Sei_1.AutoSize = True
        Me.Lbl9Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl9Sei_1.Name = "Lbl9Sei_1"
        Me.Lbl9Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sei_1.TabIndex = 32
        Me.Lbl9Sei_1.Text = "B"
        '
        'Lbl9Rika_3
        '
        Me.Lbl9Rika_3.AutoSize = True
        Me.Lbl9Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl9Rika_3.Name = "Lbl9Rika_3"
        Me.Lbl9Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Rika_3.TabIndex = 28
        Me.Lbl9Rika_3.Text = "B"
        '
        'Lbl9San_4
        '
        Me.Lbl9San_4.AutoSize = True
        Me.Lbl9San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl9San_4.Name = "Lbl9San_4"
        Me.Lbl9San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9San_4.TabIndex = 28
        Me.Lbl9San_4.Text = "B"
        '
        'Lbl9Rika_2
        '
        Me.Lbl9Rika_2.AutoSize = True
        Me.Lbl9Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl9Rika_2.Name = "Lbl9Rika_2"
        Me.Lbl9Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Rika_2.TabIndex = 27
        Me.Lbl9Rika_2.Text = "B"
        '
        'Lbl9San_1
        '
        Me.Lbl9San_1.AutoSize = True
        Me.Lbl9San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl9San_1.Name = "Lbl9San_1"
        Me.Lbl9San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9San_1.TabIndex = 28
        Me.Lbl9San_1.Text = "B"
        '
        'Lbl9Rika_1
        '
        Me.Lbl9Rika_1.AutoSize = True
        Me.Lbl9Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl9Rika_1.Name = "Lbl9Rika_1"
        Me.Lbl9Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Rika_1.TabIndex = 26
        Me.Lbl9Rika_1.Text = "B"
        '
        'Lbl9San_3
        '
        Me.Lbl9San_3.AutoSize = True
        Me.Lbl9San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl9San_3.Name = "Lbl9San_3"
        Me.Lbl9San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9San_3.TabIndex = 27
        Me.Lbl9San_3.Text = "B"
        '
        'Lbl9Sya_2
        '
        Me.Lbl9Sya_2.AutoSize = True
        Me.Lbl9Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl9Sya_2.Name = "Lbl9Sya_2"
        Me.Lbl9Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sya_2.TabIndex = 28
        Me.Lbl9Sya_2.Text = "B"
        '
        'Lbl9San_2
        '
        Me.Lbl9San_2.AutoSize = True
        Me.Lbl9San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl9San_2.Name = "Lbl9San_2"
        Me.Lbl9San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9San_2.TabIndex = 26
        Me.Lbl9San_2.Text = "B"
        '
        'Lbl9Sya_4
        '
        Me.Lbl9Sya_4.AutoSize = True
        Me.Lbl9Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl9Sya_4.Name = "Lbl9Sya_4"
        Me.Lbl9Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sya_4.TabIndex = 27
        Me.Lbl9Sya_4.Text = "B"
        '
        'Lbl9Koku_4
        '
        Me.Lbl9Koku_4.AutoSize = True
        Me.Lbl9Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl9Koku_4.Name = "Lbl9Koku_4"
        Me.Lbl9Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Koku_4.TabIndex = 25
        Me.Lbl9Koku_4.Text = "B"
        '
        'Lbl9Sya_3
        '
        Me.Lbl9Sya_3.AutoSize = True
        Me.Lbl9Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl9Sya_3.Name = "Lbl9Sya_3"
        Me.Lbl9Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sya_3.TabIndex = 26
        Me.Lbl9Sya_3.Text = "B"
        '
        'Lbl9Sya_1
        '
        Me.Lbl9Sya_1.AutoSize = True
        Me.Lbl9Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl9Sya_1.Name = "Lbl9Sya_1"
        Me.Lbl9Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Sya_1.TabIndex = 27
        Me.Lbl9Sya_1.Text = "B"
        '
        'Name9
        '
        Me.Name9.AutoSize = True
        Me.Name9.Location = New System.Drawing.Point(3, 6)
        Me.Name9.Name = "Name9"
        Me.Name9.Size = New System.Drawing.Size(40, 12)
        Me.Name9.TabIndex = 12
        Me.Name9.Text = "Name9"
        '
        'Lbl9Koku_5
        '
        Me.Lbl9Koku_5.AutoSize = True
        Me.Lbl9Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl9Koku_5.Name = "Lbl9Koku_5"
        Me.Lbl9Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Koku_5.TabIndex = 26
        Me.Lbl9Koku_5.Text = "B"
        '
        'Lbl9Koku_3
        '
        Me.Lbl9Koku_3.AutoSize = True
        Me.Lbl9Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl9Koku_3.Name = "Lbl9Koku_3"
        Me.Lbl9Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Koku_3.TabIndex = 24
        Me.Lbl9Koku_3.Text = "B"
        '
        'Lbl9Koku_2
        '
        Me.Lbl9Koku_2.AutoSize = True
        Me.Lbl9Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl9Koku_2.Name = "Lbl9Koku_2"
        Me.Lbl9Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Koku_2.TabIndex = 16
        Me.Lbl9Koku_2.Text = "B"
        '
        'Lbl9Koku_1
        '
        Me.Lbl9Koku_1.AutoSize = True
        Me.Lbl9Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl9Koku_1.Name = "Lbl9Koku_1"
        Me.Lbl9Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Koku_1.TabIndex = 14
        Me.Lbl9Koku_1.Text = "B"
        '
        'P_Name16
        '
        Me.P_Name16.Controls.Add(Me.Lbl16Tai_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Tai_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Kate_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Tai_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Tai_1)
        Me.P_Name16.Controls.Add(Me.Lbl16Zu_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Kate_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Kate_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Kate_1)
        Me.P_Name16.Controls.Add(Me.Lbl16Zu_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Zu_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Zu_1)
        Me.P_Name16.Controls.Add(Me.Lbl16On_4)
        Me.P_Name16.Controls.Add(Me.Lbl16On_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Sei_3)
        Me.P_Name16.Controls.Add(Me.Lbl16On_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Rika_4)
        Me.P_Name16.Controls.Add(Me.Lbl16On_1)
        Me.P_Name16.Controls.Add(Me.Lbl16Sei_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Sei_1)
        Me.P_Name16.Controls.Add(Me.Lbl16Rika_3)
        Me.P_Name16.Controls.Add(Me.Lbl16San_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Rika_2)
        Me.P_Name16.Controls.Add(Me.Lbl16San_1)
        Me.P_Name16.Controls.Add(Me.Lbl16Rika_1)
        Me.P_Name16.Controls.Add(Me.Lbl16San_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Sya_2)
        Me.P_Name16.Controls.Add(Me.Lbl16San_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Sya_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Koku_4)
        Me.P_Name16.Controls.Add(Me.Lbl16Sya_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Sya_1)
        Me.P_Name16.Controls.Add(Me.Name16)
        Me.P_Name16.Controls.Add(Me.Lbl16Koku_5)
        Me.P_Name16.Controls.Add(Me.Lbl16Koku_3)
        Me.P_Name16.Controls.Add(Me.Lbl16Koku_2)
        Me.P_Name16.Controls.Add(Me.Lbl16Koku_1)
        Me.P_Name16.Location = New System.Drawing.Point(2, 413)
        Me.P_Name16.Name = "P_Name16"
        Me.P_Name16.Size = New System.Drawing.Size(960, 21)
        Me.P_Name16.TabIndex = 70
        '
        'Lbl16Tai_2
        '
        Me.Lbl16Tai_2.AutoSize = True
        Me.Lbl16Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl16Tai_2.Name = "Lbl16Tai_2"
        Me.Lbl16Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Tai_2.TabIndex = 110
        Me.Lbl16Tai_2.Text = "B"
        '
        'Lbl16Tai_4
        '
        Me.Lbl16Tai_4.AutoSize = True
        Me.Lbl16Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl16Tai_4.Name = "Lbl16Tai_4"
        Me.Lbl16Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Tai_4.TabIndex = 107
        Me.Lbl16Tai_4.Text = "B"
        '
        'Lbl16Kate_3
        '
        Me.Lbl16Kate_3.AutoSize = True
        Me.Lbl16Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl16Kate_3.Name = "Lbl16Kate_3"
        Me.Lbl16Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kate_3.TabIndex = 111
        Me.Lbl16Kate_3.Text = "B"
        '
        'Lbl16Tai_3
        '
        Me.Lbl16Tai_3.AutoSize = True
        Me.Lbl16Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl16Tai_3.Name = "Lbl16Tai_3"
        Me.Lbl16Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Tai_3.TabIndex = 106
        Me.Lbl16Tai_3.Text = "B"
        '
        'Lbl16Tai_1
        '
        Me.Lbl16Tai_1.AutoSize = True
        Me.Lbl16Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl16Tai_1.Name = "Lbl16Tai_1"
        Me.Lbl16Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Tai_1.TabIndex = 108
        Me.Lbl16Tai_1.Text = "B"
        '
        'Lbl16Zu_4
        '
        Me.Lbl16Zu_4.AutoSize = True
        Me.Lbl16Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl16Zu_4.Name = "Lbl16Zu_4"
        Me.Lbl16Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Zu_4.TabIndex = 103
        Me.Lbl16Zu_4.Text = "B"
        '
        'Lbl16Kate_4
        '
        Me.Lbl16Kate_4.AutoSize = True
        Me.Lbl16Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl16Kate_4.Name = "Lbl16Kate_4"
        Me.Lbl16Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kate_4.TabIndex = 104
        Me.Lbl16Kate_4.Text = "B"
        '
        'Lbl16Kate_2
        '
        Me.Lbl16Kate_2.AutoSize = True
        Me.Lbl16Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl16Kate_2.Name = "Lbl16Kate_2"
        Me.Lbl16Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kate_2.TabIndex = 109
        Me.Lbl16Kate_2.Text = "B"
        '
        'Lbl16Kate_1
        '
        Me.Lbl16Kate_1.AutoSize = True
        Me.Lbl16Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl16Kate_1.Name = "Lbl16Kate_1"
        Me.Lbl16Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kate_1.TabIndex = 105
        Me.Lbl16Kate_1.Text = "B"
        '
        'Lbl16Zu_3
        '
        Me.Lbl16Zu_3.AutoSize = True
        Me.Lbl16Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl16Zu_3.Name = "Lbl16Zu_3"
        Me.Lbl16Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Zu_3.TabIndex = 102
        Me.Lbl16Zu_3.Text = "B"
        '
        'Lbl16Zu_2
        '
        Me.Lbl16Zu_2.AutoSize = True
        Me.Lbl16Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl16Zu_2.Name = "Lbl16Zu_2"
        Me.Lbl16Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Zu_2.TabIndex = 101
        Me.Lbl16Zu_2.Text = "B"
        '
        'Lbl16Zu_1
        '
        Me.Lbl16Zu_1.AutoSize = True
        Me.Lbl16Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl16Zu_1.Name = "Lbl16Zu_1"
        Me.Lbl16Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Zu_1.TabIndex = 100
        Me.Lbl16Zu_1.Text = "B"
        '
        'Lbl16On_4
        '
        Me.Lbl16On_4.AutoSize = True
        Me.Lbl16On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl16On_4.Name = "Lbl16On_4"
        Me.Lbl16On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16On_4.TabIndex = 99
        Me.Lbl16On_4.Text = "B"
        '
        'Lbl16On_3
        '
        Me.Lbl16On_3.AutoSize = True
        Me.Lbl16On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl16On_3.Name = "Lbl16On_3"
        Me.Lbl16On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16On_3.TabIndex = 40
        Me.Lbl16On_3.Text = "B"
        '
        'Lbl16Sei_3
        '
        Me.Lbl16Sei_3.AutoSize = True
        Me.Lbl16Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl16Sei_3.Name = "Lbl16Sei_3"
        Me.Lbl16Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sei_3.TabIndex = 41
        Me.Lbl16Sei_3.Text = "B"
        '
        'Lbl16On_2
        '
        Me.Lbl16On_2.AutoSize = True
        Me.Lbl16On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl16On_2.Name = "Lbl16On_2"
        Me.Lbl16On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16On_2.TabIndex = 35
        Me.Lbl16On_2.Text = "B"
        '
        'Lbl16Rika_4
        '
        Me.Lbl16Rika_4.AutoSize = True
        Me.Lbl16Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl16Rika_4.Name = "Lbl16Rika_4"
        Me.Lbl16Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Rika_4.TabIndex = 29
        Me.Lbl16Rika_4.Text = "B"
        '
        'Lbl16On_1
        '
        Me.Lbl16On_1.AutoSize = True
        Me.Lbl16On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl16On_1.Name = "Lbl16On_1"
        Me.Lbl16On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16On_1.TabIndex = 30
        Me.Lbl16On_1.Text = "B"
        '
        'Lbl16Sei_2
        '
        Me.Lbl16Sei_2.AutoSize = True
        Me.Lbl16Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl16Sei_2.Name = "Lbl16Sei_2"
        Me.Lbl16Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sei_2.TabIndex = 37
        Me.Lbl16Sei_2.Text = "B"
        '
        'Lbl16Sei_1
        '
        Me.Lbl16Sei_1.AutoSize = True
        Me.Lbl16Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl16Sei_1.Name = "Lbl16Sei_1"
        Me.Lbl16Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sei_1.TabIndex = 32
        Me.Lbl16Sei_1.Text = "B"
        '
        'Lbl16Rika_3
        '
        Me.Lbl16Rika_3.AutoSize = True
        Me.Lbl16Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl16Rika_3.Name = "Lbl16Rika_3"
        Me.Lbl16Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Rika_3.TabIndex = 28
        Me.Lbl16Rika_3.Text = "B"
        '
        'Lbl16San_4
        '
        Me.Lbl16San_4.AutoSize = True
        Me.Lbl16San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl16San_4.Name = "Lbl16San_4"
        Me.Lbl16San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16San_4.TabIndex = 28
        Me.Lbl16San_4.Text = "B"
        '
        'Lbl16Rika_2
        '
        Me.Lbl16Rika_2.AutoSize = True
        Me.Lbl16Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl16Rika_2.Name = "Lbl16Rika_2"
        Me.Lbl16Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Rika_2.TabIndex = 27
        Me.Lbl16Rika_2.Text = "B"
        '
        'Lbl16San_1
        '
        Me.Lbl16San_1.AutoSize = True
        Me.Lbl16San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl16San_1.Name = "Lbl16San_1"
        Me.Lbl16San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16San_1.TabIndex = 28
        Me.Lbl16San_1.Text = "B"
        '
        'Lbl16Rika_1
        '
        Me.Lbl16Rika_1.AutoSize = True
        Me.Lbl16Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl16Rika_1.Name = "Lbl16Rika_1"
        Me.Lbl16Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Rika_1.TabIndex = 26
        Me.Lbl16Rika_1.Text = "B"
        '
        'Lbl16San_3
        '
        Me.Lbl16San_3.AutoSize = True
        Me.Lbl16San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl16San_3.Name = "Lbl16San_3"
        Me.Lbl16San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16San_3.TabIndex = 27
        Me.Lbl16San_3.Text = "B"
        '
        'Lbl16Sya_2
        '
        Me.Lbl16Sya_2.AutoSize = True
        Me.Lbl16Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl16Sya_2.Name = "Lbl16Sya_2"
        Me.Lbl16Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sya_2.TabIndex = 28
        Me.Lbl16Sya_2.Text = "B"
        '
        'Lbl16San_2
        '
        Me.Lbl16San_2.AutoSize = True
        Me.Lbl16San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl16San_2.Name = "Lbl16San_2"
        Me.Lbl16San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16San_2.TabIndex = 26
        Me.Lbl16San_2.Text = "B"
        '
        'Lbl16Sya_4
        '
        Me.Lbl16Sya_4.AutoSize = True
        Me.Lbl16Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl16Sya_4.Name = "Lbl16Sya_4"
        Me.Lbl16Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sya_4.TabIndex = 27
        Me.Lbl16Sya_4.Text = "B"
        '
        'Lbl16Koku_4
        '
        Me.Lbl16Koku_4.AutoSize = True
        Me.Lbl16Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl16Koku_4.Name = "Lbl16Koku_4"
        Me.Lbl16Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Koku_4.TabIndex = 25
        Me.Lbl16Koku_4.Text = "B"
        '
        'Lbl16Sya_3
        '
        Me.Lbl16Sya_3.AutoSize = True
        Me.Lbl16Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
