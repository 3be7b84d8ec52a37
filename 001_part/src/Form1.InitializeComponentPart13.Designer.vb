Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'P_Name30
        '
        Me.P_Name30.Location = New System.Drawing.Point(2, 792)
        Me.P_Name30.Name = "P_Name30"
        Me.P_Name30.Size = New System.Drawing.Size(960, 21)
        Me.P_Name30.TabIndex = 80
        '
        'Lbl30Tai_2
        '
        Me.Lbl30Tai_2.AutoSize = True
        Me.Lbl30Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl30Tai_2.Name = "Lbl30Tai_2"
        Me.Lbl30Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Tai_2.TabIndex = 112
        Me.Lbl30Tai_2.Text = "B"
        '
        'Lbl30Tai_4
        '
        Me.Lbl30Tai_4.AutoSize = True
        Me.Lbl30Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl30Tai_4.Name = "Lbl30Tai_4"
        Me.Lbl30Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Tai_4.TabIndex = 109
        Me.Lbl30Tai_4.Text = "B"
        '
        'Lbl30Kate_3
        '
        Me.Lbl30Kate_3.AutoSize = True
        Me.Lbl30Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl30Kate_3.Name = "Lbl30Kate_3"
        Me.Lbl30Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Kate_3.TabIndex = 113
        Me.Lbl30Kate_3.Text = "B"
        '
        'Lbl30Tai_3
        '
        Me.Lbl30Tai_3.AutoSize = True
        Me.Lbl30Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl30Tai_3.Name = "Lbl30Tai_3"
        Me.Lbl30Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Tai_3.TabIndex = 108
        Me.Lbl30Tai_3.Text = "B"
        '
        'Lbl30Tai_1
        '
        Me.Lbl30Tai_1.AutoSize = True
        Me.Lbl30Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl30Tai_1.Name = "Lbl30Tai_1"
        Me.Lbl30Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Tai_1.TabIndex = 110
        Me.Lbl30Tai_1.Text = "B"
        '
        'Lbl30Zu_4
        '
        Me.Lbl30Zu_4.AutoSize = True
        Me.Lbl30Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl30Zu_4.Name = "Lbl30Zu_4"
        Me.Lbl30Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Zu_4.TabIndex = 105
        Me.Lbl30Zu_4.Text = "B"
        '
        'Lbl30Kate_4
        '
        Me.Lbl30Kate_4.AutoSize = True
        Me.Lbl30Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl30Kate_4.Name = "Lbl30Kate_4"
        Me.Lbl30Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Kate_4.TabIndex = 106
        Me.Lbl30Kate_4.Text = "B"
        '
        'Lbl30Kate_2
        '
        Me.Lbl30Kate_2.AutoSize = True
        Me.Lbl30Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl30Kate_2.Name = "Lbl30Kate_2"
        Me.Lbl30Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Kate_2.TabIndex = 111
        Me.Lbl30Kate_2.Text = "B"
        '
        'Lbl30Kate_1
        '
        Me.Lbl30Kate_1.AutoSize = True
        Me.Lbl30Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl30Kate_1.Name = "Lbl30Kate_1"
        Me.Lbl30Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Kate_1.TabIndex = 107
        Me.Lbl30Kate_1.Text = "B"
        '
        'Lbl30Zu_3
        '
        Me.Lbl30Zu_3.AutoSize = True
        Me.Lbl30Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl30Zu_3.Name = "Lbl30Zu_3"
        Me.Lbl30Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Zu_3.TabIndex = 104
        Me.Lbl30Zu_3.Text = "B"
        '
        'Lbl30Zu_2
        '
        Me.Lbl30Zu_2.AutoSize = True
        Me.Lbl30Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl30Zu_2.Name = "Lbl30Zu_2"
        Me.Lbl30Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Zu_2.TabIndex = 103
        Me.Lbl30Zu_2.Text = "B"
        '
        'Lbl30Zu_1
        '
        Me.Lbl30Zu_1.AutoSize = True
        Me.Lbl30Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl30Zu_1.Name = "Lbl30Zu_1"
        Me.Lbl30Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Zu_1.TabIndex = 102
        Me.Lbl30Zu_1.Text = "B"
        '
        'Lbl30On_4
        '
        Me.Lbl30On_4.AutoSize = True
        Me.Lbl30On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl30On_4.Name = "Lbl30On_4"
        Me.Lbl30On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30On_4.TabIndex = 101
        Me.Lbl30On_4.Text = "B"
        '
        'Lbl30On_3
        '
        Me.Lbl30On_3.AutoSize = True
        Me.Lbl30On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl30On_3.Name = "Lbl30On_3"
        Me.Lbl30On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30On_3.TabIndex = 40
        Me.Lbl30On_3.Text = "B"
        '
        'Lbl30Sei_3
        '
        Me.Lbl30Sei_3.AutoSize = True
        Me.Lbl30Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl30Sei_3.Name = "Lbl30Sei_3"
        Me.Lbl30Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sei_3.TabIndex = 41
        Me.Lbl30Sei_3.Text = "B"
        '
        'Lbl30On_2
        '
        Me.Lbl30On_2.AutoSize = True
        Me.Lbl30On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl30On_2.Name = "Lbl30On_2"
        Me.Lbl30On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30On_2.TabIndex = 35
        Me.Lbl30On_2.Text = "B"
        '
        'Lbl30Rika_4
        '
        Me.Lbl30Rika_4.AutoSize = True
        Me.Lbl30Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl30Rika_4.Name = "Lbl30Rika_4"
        Me.Lbl30Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Rika_4.TabIndex = 29
        Me.Lbl30Rika_4.Text = "B"
        '
        'Lbl30On_1
        '
        Me.Lbl30On_1.AutoSize = True
        Me.Lbl30On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl30On_1.Name = "Lbl30On_1"
        Me.Lbl30On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30On_1.TabIndex = 30
        Me.Lbl30On_1.Text = "B"
        '
        'Lbl30Sei_2
        '
        Me.Lbl30Sei_2.AutoSize = True
        Me.Lbl30Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl30Sei_2.Name = "Lbl30Sei_2"
        Me.Lbl30Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sei_2.TabIndex = 37
        Me.Lbl30Sei_2.Text = "B"
        '
        'Lbl30Sei_1
        '
        Me.Lbl30Sei_1.AutoSize = True
        Me.Lbl30Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl30Sei_1.Name = "Lbl30Sei_1"
        Me.Lbl30Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sei_1.TabIndex = 32
        Me.Lbl30Sei_1.Text = "B"
        '
        'Lbl30Rika_3
        '
        Me.Lbl30Rika_3.AutoSize = True
        Me.Lbl30Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl30Rika_3.Name = "Lbl30Rika_3"
        Me.Lbl30Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Rika_3.TabIndex = 28
        Me.Lbl30Rika_3.Text = "B"
        '
        'Lbl30San_4
        '
        Me.Lbl30San_4.AutoSize = True
        Me.Lbl30San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl30San_4.Name = "Lbl30San_4"
        Me.Lbl30San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30San_4.TabIndex = 28
        Me.Lbl30San_4.Text = "B"
        '
        'Lbl30Rika_2
        '
        Me.Lbl30Rika_2.AutoSize = True
        Me.Lbl30Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl30Rika_2.Name = "Lbl30Rika_2"
        Me.Lbl30Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Rika_2.TabIndex = 27
        Me.Lbl30Rika_2.Text = "B"
        '
        'Lbl30San_1
        '
        Me.Lbl30San_1.AutoSize = True
        Me.Lbl30San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl30San_1.Name = "Lbl30San_1"
        Me.Lbl30San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30San_1.TabIndex = 28
        Me.Lbl30San_1.Text = "B"
        '
        'Lbl30Rika_1
        '
        Me.Lbl30Rika_1.AutoSize = True
        Me.Lbl30Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl30Rika_1.Name = "Lbl30Rika_1"
        Me.Lbl30Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Rika_1.TabIndex = 26
        Me.Lbl30Rika_1.Text = "B"
        '
        'Lbl30San_3
        '
        Me.Lbl30San_3.AutoSize = True
        Me.Lbl30San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl30San_3.Name = "Lbl30San_3"
        Me.Lbl30San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30San_3.TabIndex = 27
        Me.Lbl30San_3.Text = "B"
        '
        'Lbl30Sya_2
        '
        Me.Lbl30Sya_2.AutoSize = True
        Me.Lbl30Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl30Sya_2.Name = "Lbl30Sya_2"
        Me.Lbl30Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sya_2.TabIndex = 28
        Me.Lbl30Sya_2.Text = "B"
        '
        'Lbl30San_2
        '
        Me.Lbl30San_2.AutoSize = True
        Me.Lbl30San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl30San_2.Name = "Lbl30San_2"
        Me.Lbl30San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30San_2.TabIndex = 26
        Me.Lbl30San_2.Text = "B"
        '
        'Lbl30Sya_4
        '
        Me.Lbl30Sya_4.AutoSize = True
        Me.Lbl30Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl30Sya_4.Name = "Lbl30Sya_4"
        Me.Lbl30Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sya_4.TabIndex = 27
        Me.Lbl30Sya_4.Text = "B"
        '
        'Lbl30Koku_4
        '
        Me.Lbl30Koku_4.AutoSize = True
        Me.Lbl30Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl30Koku_4.Name = "Lbl30Koku_4"
        Me.Lbl30Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Koku_4.TabIndex = 25
        Me.Lbl30Koku_4.Text = "B"
        '
        'Lbl30Sya_3
        '
        Me.Lbl30Sya_3.AutoSize = True
        Me.Lbl30Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl30Sya_3.Name = "Lbl30Sya_3"
        Me.Lbl30Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sya_3.TabIndex = 26
        Me.Lbl30Sya_3.Text = "B"
        '
        'Lbl30Sya_1
        '
        Me.Lbl30Sya_1.AutoSize = True
        Me.Lbl30Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl30Sya_1.Name = "Lbl30Sya_1"
        Me.Lbl30Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Sya_1.TabIndex = 27
        Me.Lbl30Sya_1.Text = "B"
        '
        'Name30
        '
        Me.Name30.AutoSize = True
        Me.Name30.Location = New System.Drawing.Point(3, 6)
        Me.Name30.Name = "Name30"
        Me.Name30.Size = New System.Drawing.Size(46, 12)
        Me.Name30.TabIndex = 12
        Me.Name30.Text = "Name30"
        '
        'Lbl30Koku_5
        '
        Me.Lbl30Koku_5.AutoSize = True
        Me.Lbl30Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl30Koku_5.Name = "Lbl30Koku_5"
        Me.Lbl30Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Koku_5.TabIndex = 26
        Me.Lbl30Koku_5.Text = "B"
        '
        'Lbl30Koku_3
        '
        Me.Lbl30Koku_3.AutoSize = True
        Me.Lbl30Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl30Koku_3.Name = "Lbl30Koku_3"
        Me.Lbl30Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Koku_3.TabIndex = 24
        Me.Lbl30Koku_3.Text = "B"
        '
        'Lbl30Koku_2
        '
        Me.Lbl30Koku_2.AutoSize = True
        Me.Lbl30Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl30Koku_2.Name = "Lbl30Koku_2"
        Me.Lbl30Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Koku_2.TabIndex = 16
        Me.Lbl30Koku_2.Text = "B"
        '
        'Lbl30Koku_1
        '
        Me.Lbl30Koku_1.AutoSize = True
        Me.Lbl30Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl30Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl30Koku_1.Name = "Lbl30Koku_1"
        Me.Lbl30Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl30Koku_1.TabIndex = 14
        Me.Lbl30Koku_1.Text = "B"
        '
        'P_Name27
        '
        Me.P_Name27.Controls.Add(Me.Lbl27Tai_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Tai_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Kate_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Tai_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Tai_1)
        Me.P_Name27.Controls.Add(Me.Lbl27Zu_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Kate_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Kate_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Kate_1)
        Me.P_Name27.Controls.Add(Me.Lbl27Zu_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Zu_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Zu_1)
        Me.P_Name27.Controls.Add(Me.Lbl27On_4)
        Me.P_Name27.Controls.Add(Me.Lbl27On_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Sei_3)
        Me.P_Name27.Controls.Add(Me.Lbl27On_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Rika_4)
        Me.P_Name27.Controls.Add(Me.Lbl27On_1)
        Me.P_Name27.Controls.Add(Me.Lbl27Sei_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Sei_1)
        Me.P_Name27.Controls.Add(Me.Lbl27Rika_3)
        Me.P_Name27.Controls.Add(Me.Lbl27San_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Rika_2)
        Me.P_Name27.Controls.Add(Me.Lbl27San_1)
        Me.P_Name27.Controls.Add(Me.Lbl27Rika_1)
        Me.P_Name27.Controls.Add(Me.Lbl27San_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Sya_2)
        Me.P_Name27.Controls.Add(Me.Lbl27San_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Sya_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Koku_4)
        Me.P_Name27.Controls.Add(Me.Lbl27Sya_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Sya_1)
        Me.P_Name27.Controls.Add(Me.Name27)
        Me.P_Name27.Controls.Add(Me.Lbl27Koku_5)
        Me.P_Name27.Controls.Add(Me.Lbl27Koku_3)
        Me.P_Name27.Controls.Add(Me.Lbl27Koku_2)
        Me.P_Name27.Controls.Add(Me.Lbl27Koku_1)
        Me.P_Name27.Location = New System.Drawing.Point(2, 711)
        Me.P_Name27.Name = "P_Name27"
        Me.P_Name27.Size = New System.Drawing.Size(960, 21)
        Me.P_Name27.TabIndex = 77
        '
        'Lbl27Tai_2
        '
        Me.Lbl27Tai_2.AutoSize = True
        Me.Lbl27Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl27Tai_2.Name = "Lbl27Tai_2"
        Me.Lbl27Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Tai_2.TabIndex = 112
        Me.Lbl27Tai_2.Text = "B"
        '
        'Lbl27Tai_4
        '
        Me.Lbl27Tai_4.AutoSize = True
        Me.Lbl27Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl27Tai_4.Name = "Lbl27Tai_4"
        Me.Lbl27Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Tai_4.TabIndex = 109
        Me.Lbl27Tai_4.Text = "B"
        '
        'Lbl27Kate_3
        '
        Me.Lbl27Kate_3.AutoSize = True
        Me.Lbl27Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl27Kate_3.Name = "Lbl27Kate_3"
        Me.Lbl27Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kate_3.TabIndex = 113
        Me.Lbl27Kate_3.Text = "B"
        '
        'Lbl27Tai_3
        '
        Me.Lbl27Tai_3.AutoSize = True
        Me.Lbl27Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl27Tai_3.Name = "Lbl27Tai_3"
        Me.Lbl27Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Tai_3.TabIndex = 108
        Me.Lbl27Tai_3.Text = "B"
        '
        'Lbl27Tai_1
        '
        Me.Lbl27Tai_1.AutoSize = True
        Me.Lbl27Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl27Tai_1.Name = "Lbl27Tai_1"
        Me.Lbl27Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Tai_1.TabIndex = 110
        Me.Lbl27Tai_1.Text = "B"
        '
        'Lbl27Zu_4
        '
        Me.Lbl27Zu_4.AutoSize = True
        Me.Lbl27Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl27Zu_4.Name = "Lbl27Zu_4"
        Me.Lbl27Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Zu_4.TabIndex = 105
        Me.Lbl27Zu_4.Text = "B"
        '
        'Lbl27Kate_4
        '
        Me.Lbl27Kate_4.AutoSize = True
        Me.Lbl27Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl27Kate_4.Name = "Lbl27Kate_4"
        Me.Lbl27Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kate_4.TabIndex = 106
        Me.Lbl27Kate_4.Text = "B"
        '
        'Lbl27Kate_2
        '
        Me.Lbl27Kate_2.AutoSize = True
        Me.Lbl27Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl27Kate_2.Name = "Lbl27Kate_2"
        Me.Lbl27Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kate_2.TabIndex = 111
        Me.Lbl27Kate_2.Text = "B"
        '
        'Lbl27Kate_1
        '
        Me.Lbl27Kate_1.AutoSize = True
        Me.Lbl27Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl27Kate_1.Name = "Lbl27Kate_1"
        Me.Lbl27Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kate_1.TabIndex = 107
        Me.Lbl27Kate_1.Text = "B"
        '
        'Lbl27Zu_3
        '
        Me.Lbl27Zu_3.AutoSize = True
        Me.Lbl27Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl27Zu_3.Name = "Lbl27Zu_3"
        Me.Lbl27Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Zu_3.TabIndex = 104
        Me.Lbl27Zu_3.Text = "B"
        '
        'Lbl27Zu_2
        '
        Me.Lbl27Zu_2.AutoSize = True
        Me.Lbl27Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl27Zu_2.Name = "Lbl27Zu_2"
        Me.Lbl27Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Zu_2.TabIndex = 103
        Me.Lbl27Zu_2.Text = "B"
        '
        'Lbl27Zu_1
        '
        Me.Lbl27Zu_1.AutoSize = True
        Me.Lbl27Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl27Zu_1.Name = "Lbl27Zu_1"
        Me.Lbl27Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Zu_1.TabIndex = 102
        Me.Lbl27Zu_1.Text = "B"
        '
        'Lbl27On_4
        '
        Me.Lbl27On_4.AutoSize = True
        Me.Lbl27On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl27On_4.Name = "Lbl27On_4"
        Me.Lbl27On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27On_4.TabIndex = 101
        Me.Lbl27On_4.Text = "B"
        '
        'Lbl27On_3
        '
        Me.Lbl27On_3.AutoSize = True
        Me.Lbl27On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl27On_3.Name = "Lbl27On_3"
        Me.Lbl27On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27On_3.TabIndex = 40
        Me.Lbl27On_3.Text = "B"
        '
        'Lbl27Sei_3
        '
        Me.Lbl27Sei_3.AutoSize = True
        Me.Lbl27Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl27Sei_3.Name = "Lbl27Sei_3"
        Me.Lbl27Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sei_3.TabIndex = 41
        Me.Lbl27Sei_3.Text = "B"
        '
        'Lbl27On_2
        '
        Me.Lbl27On_2.AutoSize = True
        Me.Lbl27On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl27On_2.Name = "Lbl27On_2"
        Me.Lbl27On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27On_2.TabIndex = 35
        Me.Lbl27On_2.Text = "B"
        '
        'Lbl27Rika_4
        '
        Me.Lbl27Rika_4.AutoSize = True
        Me.Lbl27Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl27Rika_4.Name = "Lbl27Rika_4"
        Me.Lbl27Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Rika_4.TabIndex = 29
        Me.Lbl27Rika_4.Text = "B"
        '
        'Lbl27On_1
        '
        Me.Lbl27On_1.AutoSize = True
        Me.Lbl27On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl27On_1.Name = "Lbl27On_1"
        Me.Lbl27On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27On_1.TabIndex = 30
        Me.Lbl27On_1.Text = "B"
        '
        'Lbl27Sei_2
        '
        Me.Lbl27Sei_2.AutoSize = True
        Me.Lbl27Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl27Sei_2.Name = "Lbl27Sei_2"
        Me.Lbl27Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sei_2.TabIndex = 37
        Me.Lbl27Sei_2.Text = "B"
        '
        'Lbl27Sei_1
        '
        Me.Lbl27Sei_1.AutoSize = True
        Me.Lbl27Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl27Sei_1.Name = "Lbl27Sei_1"
        Me.Lbl27Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sei_1.TabIndex = 32
        Me.Lbl27Sei_1.Text = "B"
        '
        'Lbl27Rika_3
        '
        Me.Lbl27Rika_3.AutoSize = True
        Me.Lbl27Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl27Rika_3.Name = "Lbl27Rika_3"
        Me.Lbl27Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Rika_3.TabIndex = 28
        Me.Lbl27Rika_3.Text = "B"
        '
        'Lbl27San_4
        '
        Me.Lbl27San_4.AutoSize = True
        Me.Lbl27San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl27San_4.Name = "Lbl27San_4"
        Me.Lbl27San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27San_4.TabIndex = 28
        Me.Lbl27San_4.Text = "B"
        '
        'Lbl27Rika_2
        '
        Me.Lbl27Rika_2.AutoSize = True
        Me.Lbl27Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl27Rika_2.Name = "Lbl27Rika_2"
        Me.Lbl27Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Rika_2.TabIndex = 27
        Me.Lbl27Rika_2.Text = "B"
        '
        'Lbl27San_1
        '
        Me.Lbl27San_1.AutoSize = True
        Me.Lbl27San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl27San_1.Name = "Lbl27San_1"
        Me.Lbl27San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27San_1.TabIndex = 28
        Me.Lbl27San_1.Text = "B"
        '
        'Lbl27Rika_1
        '
        Me.Lbl27Rika_1.AutoSize = True
        Me.Lbl27Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl27Rika_1.Name = "Lbl27Rika_1"
        Me.Lbl27Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Rika_1.TabIndex = 26
        Me.Lbl27Rika_1.Text = "B"
        '
        'Lbl27San_3
        '
        Me.Lbl27San_3.AutoSize = True
        Me.Lbl27San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl27San_3.Name = "Lbl27San_3"
        Me.Lbl27San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27San_3.TabIndex = 27
        Me.Lbl27San_3.Text = "B"
        '
        'Lbl27Sya_2
        '
        Me.Lbl27Sya_2.AutoSize = True
        Me.Lbl27Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl27Sya_2.Name = "Lbl27Sya_2"
        Me.Lbl27Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sya_2.TabIndex = 28
        Me.Lbl27Sya_2.Text = "B"
        '
        'Lbl27San_2
        '
        Me.Lbl27San_2.AutoSize = True
        Me.Lbl27San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl27San_2.Name = "Lbl27San_2"
        Me.Lbl27San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27San_2.TabIndex = 26
        Me.Lbl27San_2.Text = "B"
        '
        'Lbl27Sya_4
        '
        Me.Lbl27Sya_4.AutoSize = True
        Me.Lbl27Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl27Sya_4.Name = "Lbl27Sya_4"
        Me.Lbl27Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sya_4.TabIndex = 27
        Me.Lbl27Sya_4.Text = "B"
        '
        'Lbl27Koku_4
        '
        Me.Lbl27Koku_4.AutoSize = True
        Me.Lbl27Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl27Koku_4.Name = "Lbl27Koku_4"
        Me.Lbl27Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Koku_4.TabIndex = 25
        Me.Lbl27Koku_4.Text = "B"
        '
        'Lbl27Sya_3
        '
        Me.Lbl27Sya_3.AutoSize = True
        Me.Lbl27Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl27Sya_3.Name = "Lbl27Sya_3"
        Me.Lbl27Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sya_3.TabIndex = 26
        Me.Lbl27Sya_3.Text = "B"
        '
        'Lbl27Sya_1
        '
        Me.Lbl27Sya_1.AutoSize = True
        Me.Lbl27Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl27Sya_1.Name = "Lbl27Sya_1"
        Me.Lbl27Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Sya_1.TabIndex = 27
        Me.Lbl27Sya_1.Text = "B"
        '
        'Name27
        '
        Me.Name27.AutoSize = True
        Me.Name27.Location = New System.Drawing.Point(3, 6)
        Me.Name27.Name = "Name27"
        Me.Name27.Size = New System.Drawing.Size(46, 12)
        Me.Name27.TabIndex = 12
        Me.Name27.Text = "Name27"
        '
        'Lbl27Koku_5
        '
        Me.Lbl27Koku_5.AutoSize = True
        Me.Lbl27Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl27Koku_5.Name = "Lbl27Koku_5"
        Me.Lbl27Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Koku_5.TabIndex = 26
        Me.Lbl27Koku_5.Text = "B"
        '
        'Lbl27Koku_3
        '
        Me.Lbl27Koku_3.AutoSize = True
        Me.Lbl27Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl27Koku_3.Name = "Lbl27Koku_3"
        Me.Lbl27Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Koku_3.TabIndex = 24
        Me.Lbl27Koku_3.Text = "B"
        '
        'Lbl27Koku_2
        '
        Me.Lbl27Koku_2.AutoSize = True
        Me.Lbl27Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl27Koku_2.Name = "Lbl27Koku_2"
        Me.Lbl27Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Koku_2.TabIndex = 16
        Me.Lbl27Koku_2.Text = "B"
        '
        'Lbl27Koku_1
        '
        Me.Lbl27Koku_1.AutoSize = True
        Me.Lbl27Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl27Koku_1.Name = "Lbl27Koku_1"
        Me.Lbl27Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Koku_1.TabIndex = 14
        Me.Lbl27Koku_1.Text = "B"
        '
        'P_Name2
        '
        Me.P_Name2.Controls.Add(Me.Lbl2Tai_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Tai_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Kate_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Tai_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Tai_1)
        Me.P_Name2.Controls.Add(Me.Lbl2Zu_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Kate_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Kate_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Kate_1)
        Me.P_Name2.Controls.Add(Me.Lbl2Zu_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Zu_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Zu_1)
        Me.P_Name2.Controls.Add(Me.Lbl2On_4)
        Me.P_Name2.Controls.Add(Me.Lbl2On_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Sei_3)
        Me.P_Name2.Controls.Add(Me.Lbl2On_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Rika_4)
        Me.P_Name2.Controls.Add(Me.Lbl2On_1)
        Me.P_Name2.Controls.Add(Me.Lbl2Sei_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Sei_1)
        Me.P_Name2.Controls.Add(Me.Lbl2Rika_3)
        Me.P_Name2.Controls.Add(Me.Lbl2San_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Rika_2)
        Me.P_Name2.Controls.Add(Me.Lbl2San_1)
        Me.P_Name2.Controls.Add(Me.Lbl2Rika_1)
        Me.P_Name2.Controls.Add(Me.Lbl2San_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Sya_2)
        Me.P_Name2.Controls.Add(Me.Lbl2San_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Sya_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Koku_4)
        Me.P_Name2.Controls.Add(Me.Lbl2Sya_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Sya_1)
        Me.P_Name2.Controls.Add(Me.Name2)
        Me.P_Name2.Controls.Add(Me.Lbl2Koku_5)
        Me.P_Name2.Controls.Add(Me.Lbl2Koku_3)
        Me.P_Name2.Controls.Add(Me.Lbl2Koku_2)
        Me.P_Name2.Controls.Add(Me.Lbl2Koku_1)
        Me.P_Name2.Location = New System.Drawing.Point(2, 33)
        Me.P_Name2.Name = "P_Name2"
        Me.P_Name2.Size = New System.Drawing.Size(960, 21)
        Me.P_Name2.TabIndex = 55
        '
        'Lbl2Tai_2
        '
        Me.Lbl2Tai_2.AutoSize = True
        Me.Lbl2Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl2Tai_2.Name = "Lbl2Tai_2"
        Me.Lbl2Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Tai_2.TabIndex = 108
        Me.Lbl2Tai_2.Text = "B"
        '
        'Lbl2Tai_4
        '
        Me.Lbl2Tai_4.AutoSize = True
        Me.Lbl2Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl2Tai_4.Name = "Lbl2Tai_4"
        Me.Lbl2Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Tai_4.TabIndex = 105
        Me.Lbl2Tai_4.Text = "B"
        '
        'Lbl2Kate_3
        '
        Me.Lbl2Kate_3.AutoSize = True
        Me.Lbl2Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl2Kate_3.Name = "Lbl2Kate_3"
        Me.Lbl2Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kate_3.TabIndex = 109
        Me.Lbl2Kate_3.Text = "B"
        '
        'Lbl2Tai_3
        '
        Me.Lbl2Tai_3.AutoSize = True
        Me.Lbl2Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl2Tai_3.Name = "Lbl2Tai_3"
        Me.Lbl2Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Tai_3.TabIndex = 104
        Me.Lbl2Tai_3.Text = "B"
        '
        'Lbl2Tai_1
        '
        Me.Lbl2Tai_1.AutoSize = True
        Me.Lbl2Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl2Tai_1.Name = "Lbl2Tai_1"
        Me.Lbl2Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Tai_1.TabIndex = 106
        Me.Lbl2Tai_1.Text = "B"
        '
        'Lbl2Zu_4
        '
        Me.Lbl2Zu_4.AutoSize = True
        Me.Lbl2Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl2Zu_4.Name = "Lbl2Zu_4"
        Me.Lbl2Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Zu_4.TabIndex = 101
        Me.Lbl2Zu_4.Text = "B"
        '
        'Lbl2Kate_4
        '
        Me.Lbl2Kate_4.AutoSize = True
        Me.Lbl2Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl2Kate_4.Name = "Lbl2Kate_4"
        Me.Lbl2Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kate_4.TabIndex = 102
        Me.Lbl2Kate_4.Text = "B"
        '
        'Lbl2Kate_2
        '
        Me.Lbl2Kate_2.AutoSize = True
        Me.Lbl2Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl2Kate_2.Name = "Lbl2Kate_2"
        Me.Lbl2Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kate_2.TabIndex = 107
        Me.Lbl2Kate_2.Text = "B"
        '
        'Lbl2Kate_1
        '
        Me.Lbl2Kate_1.AutoSize = True
        Me.Lbl2Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl2Kate_1.Name = "Lbl2Kate_1"
        Me.Lbl2Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kate_1.TabIndex = 103
        Me.Lbl2Kate_1.Text = "B"
        '
        'Lbl2Zu_3
        '
        Me.Lbl2Zu_3.AutoSize = True
        Me.Lbl2Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl2Zu_3.Name = "Lbl2Zu_3"
        Me.Lbl2Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Zu_3.TabIndex = 100
        Me.Lbl2Zu_3.Text = "B"
        '
        'Lbl2Zu_2
        '
        Me.Lbl2Zu_2.AutoSize = True
        Me.Lbl2Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl2Zu_2.Name = "Lbl2Zu_2"
        Me.Lbl2Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Zu_2.TabIndex = 99
        Me.Lbl2Zu_2.Text = "B"
        '
        'Lbl2Zu_1
        '
        Me.Lbl2Zu_1.AutoSize = True
        Me.Lbl2Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl2Zu_1.Name = "Lbl2Zu_1"
        Me.Lbl2Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Zu_1.TabIndex = 98
        Me.Lbl2Zu_1.Text = "B"
        '
        'Lbl2On_4
        '
        Me.Lbl2On_4.AutoSize = True
        Me.Lbl2On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl2On_4.Name = "Lbl2On_4"
        Me.Lbl2On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2On_4.TabIndex = 97
        Me.Lbl2On_4.Text = "B"
        '
        'Lbl2On_3
        '
        Me.Lbl2On_3.AutoSize = True
        Me.Lbl2On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2On_3.Location = New System.Drawing.Point(630, 3)
    End Sub

End Class
