Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        '
        'Lbl6Koku_4
        '
        Me.Lbl6Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl6Koku_4.Name = "Lbl6Koku_4"
        Me.Lbl6Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Koku_4.TabIndex = 25
        Me.Lbl6Koku_4.Text = "B"
        '
        'Lbl6Sya_3
        '
        Me.Lbl6Sya_3.AutoSize = True
        Me.Lbl6Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl6Sya_3.Name = "Lbl6Sya_3"
        Me.Lbl6Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sya_3.TabIndex = 26
        Me.Lbl6Sya_3.Text = "B"
        '
        'Lbl6Sya_1
        '
        Me.Lbl6Sya_1.AutoSize = True
        Me.Lbl6Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl6Sya_1.Name = "Lbl6Sya_1"
        Me.Lbl6Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Sya_1.TabIndex = 27
        Me.Lbl6Sya_1.Text = "B"
        '
        'Name6
        '
        Me.Name6.AutoSize = True
        Me.Name6.Location = New System.Drawing.Point(3, 6)
        Me.Name6.Name = "Name6"
        Me.Name6.Size = New System.Drawing.Size(40, 12)
        Me.Name6.TabIndex = 12
        Me.Name6.Text = "Name6"
        '
        'Lbl6Koku_5
        '
        Me.Lbl6Koku_5.AutoSize = True
        Me.Lbl6Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl6Koku_5.Name = "Lbl6Koku_5"
        Me.Lbl6Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Koku_5.TabIndex = 26
        Me.Lbl6Koku_5.Text = "B"
        '
        'Lbl6Koku_3
        '
        Me.Lbl6Koku_3.AutoSize = True
        Me.Lbl6Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl6Koku_3.Name = "Lbl6Koku_3"
        Me.Lbl6Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Koku_3.TabIndex = 24
        Me.Lbl6Koku_3.Text = "B"
        '
        'Lbl6Koku_2
        '
        Me.Lbl6Koku_2.AutoSize = True
        Me.Lbl6Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl6Koku_2.Name = "Lbl6Koku_2"
        Me.Lbl6Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Koku_2.TabIndex = 16
        Me.Lbl6Koku_2.Text = "B"
        '
        'Lbl6Koku_1
        '
        Me.Lbl6Koku_1.AutoSize = True
        Me.Lbl6Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl6Koku_1.Name = "Lbl6Koku_1"
        Me.Lbl6Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Koku_1.TabIndex = 14
        Me.Lbl6Koku_1.Text = "B"
        '
        'P_Name19
        '
        Me.P_Name19.Controls.Add(Me.Lbl19Tai_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Tai_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Kate_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Tai_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Tai_1)
        Me.P_Name19.Controls.Add(Me.Lbl19Zu_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Kate_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Kate_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Kate_1)
        Me.P_Name19.Controls.Add(Me.Lbl19Zu_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Zu_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Zu_1)
        Me.P_Name19.Controls.Add(Me.Lbl19On_4)
        Me.P_Name19.Controls.Add(Me.Lbl19On_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Sei_3)
        Me.P_Name19.Controls.Add(Me.Lbl19On_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Rika_4)
        Me.P_Name19.Controls.Add(Me.Lbl19On_1)
        Me.P_Name19.Controls.Add(Me.Lbl19Sei_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Sei_1)
        Me.P_Name19.Controls.Add(Me.Lbl19Rika_3)
        Me.P_Name19.Controls.Add(Me.Lbl19San_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Rika_2)
        Me.P_Name19.Controls.Add(Me.Lbl19San_1)
        Me.P_Name19.Controls.Add(Me.Lbl19Rika_1)
        Me.P_Name19.Controls.Add(Me.Lbl19San_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Sya_2)
        Me.P_Name19.Controls.Add(Me.Lbl19San_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Sya_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Koku_4)
        Me.P_Name19.Controls.Add(Me.Lbl19Sya_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Sya_1)
        Me.P_Name19.Controls.Add(Me.Name19)
        Me.P_Name19.Controls.Add(Me.Lbl19Koku_5)
        Me.P_Name19.Controls.Add(Me.Lbl19Koku_3)
        Me.P_Name19.Controls.Add(Me.Lbl19Koku_2)
        Me.P_Name19.Controls.Add(Me.Lbl19Koku_1)
        Me.P_Name19.Location = New System.Drawing.Point(2, 495)
        Me.P_Name19.Name = "P_Name19"
        Me.P_Name19.Size = New System.Drawing.Size(960, 21)
        Me.P_Name19.TabIndex = 73
        '
        'Lbl19Tai_2
        '
        Me.Lbl19Tai_2.AutoSize = True
        Me.Lbl19Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl19Tai_2.Name = "Lbl19Tai_2"
        Me.Lbl19Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Tai_2.TabIndex = 110
        Me.Lbl19Tai_2.Text = "B"
        '
        'Lbl19Tai_4
        '
        Me.Lbl19Tai_4.AutoSize = True
        Me.Lbl19Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl19Tai_4.Name = "Lbl19Tai_4"
        Me.Lbl19Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Tai_4.TabIndex = 107
        Me.Lbl19Tai_4.Text = "B"
        '
        'Lbl19Kate_3
        '
        Me.Lbl19Kate_3.AutoSize = True
        Me.Lbl19Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl19Kate_3.Name = "Lbl19Kate_3"
        Me.Lbl19Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kate_3.TabIndex = 111
        Me.Lbl19Kate_3.Text = "B"
        '
        'Lbl19Tai_3
        '
        Me.Lbl19Tai_3.AutoSize = True
        Me.Lbl19Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl19Tai_3.Name = "Lbl19Tai_3"
        Me.Lbl19Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Tai_3.TabIndex = 106
        Me.Lbl19Tai_3.Text = "B"
        '
        'Lbl19Tai_1
        '
        Me.Lbl19Tai_1.AutoSize = True
        Me.Lbl19Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl19Tai_1.Name = "Lbl19Tai_1"
        Me.Lbl19Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Tai_1.TabIndex = 108
        Me.Lbl19Tai_1.Text = "B"
        '
        'Lbl19Zu_4
        '
        Me.Lbl19Zu_4.AutoSize = True
        Me.Lbl19Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl19Zu_4.Name = "Lbl19Zu_4"
        Me.Lbl19Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Zu_4.TabIndex = 103
        Me.Lbl19Zu_4.Text = "B"
        '
        'Lbl19Kate_4
        '
        Me.Lbl19Kate_4.AutoSize = True
        Me.Lbl19Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl19Kate_4.Name = "Lbl19Kate_4"
        Me.Lbl19Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kate_4.TabIndex = 104
        Me.Lbl19Kate_4.Text = "B"
        '
        'Lbl19Kate_2
        '
        Me.Lbl19Kate_2.AutoSize = True
        Me.Lbl19Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl19Kate_2.Name = "Lbl19Kate_2"
        Me.Lbl19Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kate_2.TabIndex = 109
        Me.Lbl19Kate_2.Text = "B"
        '
        'Lbl19Kate_1
        '
        Me.Lbl19Kate_1.AutoSize = True
        Me.Lbl19Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl19Kate_1.Name = "Lbl19Kate_1"
        Me.Lbl19Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kate_1.TabIndex = 105
        Me.Lbl19Kate_1.Text = "B"
        '
        'Lbl19Zu_3
        '
        Me.Lbl19Zu_3.AutoSize = True
        Me.Lbl19Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl19Zu_3.Name = "Lbl19Zu_3"
        Me.Lbl19Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Zu_3.TabIndex = 102
        Me.Lbl19Zu_3.Text = "B"
        '
        'Lbl19Zu_2
        '
        Me.Lbl19Zu_2.AutoSize = True
        Me.Lbl19Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl19Zu_2.Name = "Lbl19Zu_2"
        Me.Lbl19Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Zu_2.TabIndex = 101
        Me.Lbl19Zu_2.Text = "B"
        '
        'Lbl19Zu_1
        '
        Me.Lbl19Zu_1.AutoSize = True
        Me.Lbl19Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl19Zu_1.Name = "Lbl19Zu_1"
        Me.Lbl19Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Zu_1.TabIndex = 100
        Me.Lbl19Zu_1.Text = "B"
        '
        'Lbl19On_4
        '
        Me.Lbl19On_4.AutoSize = True
        Me.Lbl19On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl19On_4.Name = "Lbl19On_4"
        Me.Lbl19On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19On_4.TabIndex = 99
        Me.Lbl19On_4.Text = "B"
        '
        'Lbl19On_3
        '
        Me.Lbl19On_3.AutoSize = True
        Me.Lbl19On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl19On_3.Name = "Lbl19On_3"
        Me.Lbl19On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19On_3.TabIndex = 40
        Me.Lbl19On_3.Text = "B"
        '
        'Lbl19Sei_3
        '
        Me.Lbl19Sei_3.AutoSize = True
        Me.Lbl19Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl19Sei_3.Name = "Lbl19Sei_3"
        Me.Lbl19Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sei_3.TabIndex = 41
        Me.Lbl19Sei_3.Text = "B"
        '
        'Lbl19On_2
        '
        Me.Lbl19On_2.AutoSize = True
        Me.Lbl19On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl19On_2.Name = "Lbl19On_2"
        Me.Lbl19On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19On_2.TabIndex = 35
        Me.Lbl19On_2.Text = "B"
        '
        'Lbl19Rika_4
        '
        Me.Lbl19Rika_4.AutoSize = True
        Me.Lbl19Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl19Rika_4.Name = "Lbl19Rika_4"
        Me.Lbl19Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Rika_4.TabIndex = 29
        Me.Lbl19Rika_4.Text = "B"
        '
        'Lbl19On_1
        '
        Me.Lbl19On_1.AutoSize = True
        Me.Lbl19On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl19On_1.Name = "Lbl19On_1"
        Me.Lbl19On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19On_1.TabIndex = 30
        Me.Lbl19On_1.Text = "B"
        '
        'Lbl19Sei_2
        '
        Me.Lbl19Sei_2.AutoSize = True
        Me.Lbl19Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl19Sei_2.Name = "Lbl19Sei_2"
        Me.Lbl19Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sei_2.TabIndex = 37
        Me.Lbl19Sei_2.Text = "B"
        '
        'Lbl19Sei_1
        '
        Me.Lbl19Sei_1.AutoSize = True
        Me.Lbl19Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl19Sei_1.Name = "Lbl19Sei_1"
        Me.Lbl19Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sei_1.TabIndex = 32
        Me.Lbl19Sei_1.Text = "B"
        '
        'Lbl19Rika_3
        '
        Me.Lbl19Rika_3.AutoSize = True
        Me.Lbl19Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl19Rika_3.Name = "Lbl19Rika_3"
        Me.Lbl19Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Rika_3.TabIndex = 28
        Me.Lbl19Rika_3.Text = "B"
        '
        'Lbl19San_4
        '
        Me.Lbl19San_4.AutoSize = True
        Me.Lbl19San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl19San_4.Name = "Lbl19San_4"
        Me.Lbl19San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19San_4.TabIndex = 28
        Me.Lbl19San_4.Text = "B"
        '
        'Lbl19Rika_2
        '
        Me.Lbl19Rika_2.AutoSize = True
        Me.Lbl19Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl19Rika_2.Name = "Lbl19Rika_2"
        Me.Lbl19Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Rika_2.TabIndex = 27
        Me.Lbl19Rika_2.Text = "B"
        '
        'Lbl19San_1
        '
        Me.Lbl19San_1.AutoSize = True
        Me.Lbl19San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl19San_1.Name = "Lbl19San_1"
        Me.Lbl19San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19San_1.TabIndex = 28
        Me.Lbl19San_1.Text = "B"
        '
        'Lbl19Rika_1
        '
        Me.Lbl19Rika_1.AutoSize = True
        Me.Lbl19Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl19Rika_1.Name = "Lbl19Rika_1"
        Me.Lbl19Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Rika_1.TabIndex = 26
        Me.Lbl19Rika_1.Text = "B"
        '
        'Lbl19San_3
        '
        Me.Lbl19San_3.AutoSize = True
        Me.Lbl19San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl19San_3.Name = "Lbl19San_3"
        Me.Lbl19San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19San_3.TabIndex = 27
        Me.Lbl19San_3.Text = "B"
        '
        'Lbl19Sya_2
        '
        Me.Lbl19Sya_2.AutoSize = True
        Me.Lbl19Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl19Sya_2.Name = "Lbl19Sya_2"
        Me.Lbl19Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sya_2.TabIndex = 28
        Me.Lbl19Sya_2.Text = "B"
        '
        'Lbl19San_2
        '
        Me.Lbl19San_2.AutoSize = True
        Me.Lbl19San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl19San_2.Name = "Lbl19San_2"
        Me.Lbl19San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19San_2.TabIndex = 26
        Me.Lbl19San_2.Text = "B"
        '
        'Lbl19Sya_4
        '
        Me.Lbl19Sya_4.AutoSize = True
        Me.Lbl19Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl19Sya_4.Name = "Lbl19Sya_4"
        Me.Lbl19Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sya_4.TabIndex = 27
        Me.Lbl19Sya_4.Text = "B"
        '
        'Lbl19Koku_4
        '
        Me.Lbl19Koku_4.AutoSize = True
        Me.Lbl19Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl19Koku_4.Name = "Lbl19Koku_4"
        Me.Lbl19Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Koku_4.TabIndex = 25
        Me.Lbl19Koku_4.Text = "B"
        '
        'Lbl19Sya_3
        '
        Me.Lbl19Sya_3.AutoSize = True
        Me.Lbl19Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl19Sya_3.Name = "Lbl19Sya_3"
        Me.Lbl19Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sya_3.TabIndex = 26
        Me.Lbl19Sya_3.Text = "B"
        '
        'Lbl19Sya_1
        '
        Me.Lbl19Sya_1.AutoSize = True
        Me.Lbl19Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl19Sya_1.Name = "Lbl19Sya_1"
        Me.Lbl19Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Sya_1.TabIndex = 27
        Me.Lbl19Sya_1.Text = "B"
        '
        'Name19
        '
        Me.Name19.AutoSize = True
        Me.Name19.Location = New System.Drawing.Point(3, 6)
        Me.Name19.Name = "Name19"
        Me.Name19.Size = New System.Drawing.Size(46, 12)
        Me.Name19.TabIndex = 12
        Me.Name19.Text = "Name19"
        '
        'Lbl19Koku_5
        '
        Me.Lbl19Koku_5.AutoSize = True
        Me.Lbl19Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl19Koku_5.Name = "Lbl19Koku_5"
        Me.Lbl19Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Koku_5.TabIndex = 26
        Me.Lbl19Koku_5.Text = "B"
        '
        'Lbl19Koku_3
        '
        Me.Lbl19Koku_3.AutoSize = True
        Me.Lbl19Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl19Koku_3.Name = "Lbl19Koku_3"
        Me.Lbl19Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Koku_3.TabIndex = 24
        Me.Lbl19Koku_3.Text = "B"
        '
        'Lbl19Koku_2
        '
        Me.Lbl19Koku_2.AutoSize = True
        Me.Lbl19Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl19Koku_2.Name = "Lbl19Koku_2"
        Me.Lbl19Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Koku_2.TabIndex = 16
        Me.Lbl19Koku_2.Text = "B"
        '
        'Lbl19Koku_1
        '
        Me.Lbl19Koku_1.AutoSize = True
        Me.Lbl19Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl19Koku_1.Name = "Lbl19Koku_1"
        Me.Lbl19Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Koku_1.TabIndex = 14
        Me.Lbl19Koku_1.Text = "B"
        '
        'P_Name7
        '
        Me.P_Name7.Controls.Add(Me.Lbl7Tai_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Tai_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Kate_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Tai_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Tai_1)
        Me.P_Name7.Controls.Add(Me.Lbl7Zu_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Kate_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Kate_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Kate_1)
        Me.P_Name7.Controls.Add(Me.Lbl7Zu_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Zu_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Zu_1)
        Me.P_Name7.Controls.Add(Me.Lbl7On_4)
        Me.P_Name7.Controls.Add(Me.Lbl7On_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Sei_3)
        Me.P_Name7.Controls.Add(Me.Lbl7On_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Rika_4)
        Me.P_Name7.Controls.Add(Me.Lbl7On_1)
        Me.P_Name7.Controls.Add(Me.Lbl7Sei_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Sei_1)
        Me.P_Name7.Controls.Add(Me.Lbl7Rika_3)
        Me.P_Name7.Controls.Add(Me.Lbl7San_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Rika_2)
        Me.P_Name7.Controls.Add(Me.Lbl7San_1)
        Me.P_Name7.Controls.Add(Me.Lbl7Rika_1)
        Me.P_Name7.Controls.Add(Me.Lbl7San_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Sya_2)
        Me.P_Name7.Controls.Add(Me.Lbl7San_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Sya_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Koku_4)
        Me.P_Name7.Controls.Add(Me.Lbl7Sya_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Sya_1)
        Me.P_Name7.Controls.Add(Me.Name7)
        Me.P_Name7.Controls.Add(Me.Lbl7Koku_5)
        Me.P_Name7.Controls.Add(Me.Lbl7Koku_3)
        Me.P_Name7.Controls.Add(Me.Lbl7Koku_2)
        Me.P_Name7.Controls.Add(Me.Lbl7Koku_1)
        Me.P_Name7.Location = New System.Drawing.Point(2, 168)
        Me.P_Name7.Name = "P_Name7"
        Me.P_Name7.Size = New System.Drawing.Size(960, 21)
        Me.P_Name7.TabIndex = 60
        '
        'Lbl7Tai_2
        '
        Me.Lbl7Tai_2.AutoSize = True
        Me.Lbl7Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl7Tai_2.Name = "Lbl7Tai_2"
        Me.Lbl7Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Tai_2.TabIndex = 109
        Me.Lbl7Tai_2.Text = "B"
        '
        'Lbl7Tai_4
        '
        Me.Lbl7Tai_4.AutoSize = True
        Me.Lbl7Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl7Tai_4.Name = "Lbl7Tai_4"
        Me.Lbl7Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Tai_4.TabIndex = 106
        Me.Lbl7Tai_4.Text = "B"
        '
        'Lbl7Kate_3
        '
        Me.Lbl7Kate_3.AutoSize = True
        Me.Lbl7Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl7Kate_3.Name = "Lbl7Kate_3"
        Me.Lbl7Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kate_3.TabIndex = 110
        Me.Lbl7Kate_3.Text = "B"
        '
        'Lbl7Tai_3
        '
        Me.Lbl7Tai_3.AutoSize = True
        Me.Lbl7Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl7Tai_3.Name = "Lbl7Tai_3"
        Me.Lbl7Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Tai_3.TabIndex = 105
        Me.Lbl7Tai_3.Text = "B"
        '
        'Lbl7Tai_1
        '
        Me.Lbl7Tai_1.AutoSize = True
        Me.Lbl7Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl7Tai_1.Name = "Lbl7Tai_1"
        Me.Lbl7Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Tai_1.TabIndex = 107
        Me.Lbl7Tai_1.Text = "B"
        '
        'Lbl7Zu_4
        '
        Me.Lbl7Zu_4.AutoSize = True
        Me.Lbl7Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl7Zu_4.Name = "Lbl7Zu_4"
        Me.Lbl7Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Zu_4.TabIndex = 102
        Me.Lbl7Zu_4.Text = "B"
        '
        'Lbl7Kate_4
        '
        Me.Lbl7Kate_4.AutoSize = True
        Me.Lbl7Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl7Kate_4.Name = "Lbl7Kate_4"
        Me.Lbl7Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kate_4.TabIndex = 103
        Me.Lbl7Kate_4.Text = "B"
        '
        'Lbl7Kate_2
        '
        Me.Lbl7Kate_2.AutoSize = True
        Me.Lbl7Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl7Kate_2.Name = "Lbl7Kate_2"
        Me.Lbl7Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kate_2.TabIndex = 108
        Me.Lbl7Kate_2.Text = "B"
        '
        'Lbl7Kate_1
        '
        Me.Lbl7Kate_1.AutoSize = True
        Me.Lbl7Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl7Kate_1.Name = "Lbl7Kate_1"
        Me.Lbl7Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kate_1.TabIndex = 104
        Me.Lbl7Kate_1.Text = "B"
        '
        'Lbl7Zu_3
        '
        Me.Lbl7Zu_3.AutoSize = True
        Me.Lbl7Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl7Zu_3.Name = "Lbl7Zu_3"
        Me.Lbl7Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Zu_3.TabIndex = 101
        Me.Lbl7Zu_3.Text = "B"
        '
        'Lbl7Zu_2
        '
        Me.Lbl7Zu_2.AutoSize = True
        Me.Lbl7Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl7Zu_2.Name = "Lbl7Zu_2"
        Me.Lbl7Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Zu_2.TabIndex = 100
        Me.Lbl7Zu_2.Text = "B"
        '
        'Lbl7Zu_1
        '
        Me.Lbl7Zu_1.AutoSize = True
        Me.Lbl7Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl7Zu_1.Name = "Lbl7Zu_1"
        Me.Lbl7Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Zu_1.TabIndex = 99
        Me.Lbl7Zu_1.Text = "B"
        '
        'Lbl7On_4
        '
        Me.Lbl7On_4.AutoSize = True
        Me.Lbl7On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl7On_4.Name = "Lbl7On_4"
        Me.Lbl7On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7On_4.TabIndex = 98
        Me.Lbl7On_4.Text = "B"
        '
        'Lbl7On_3
        '
        Me.Lbl7On_3.AutoSize = True
        Me.Lbl7On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl7On_3.Name = "Lbl7On_3"
        Me.Lbl7On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7On_3.TabIndex = 40
        Me.Lbl7On_3.Text = "B"
        '
        'Lbl7Sei_3
        '
        Me.Lbl7Sei_3.AutoSize = True
        Me.Lbl7Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl7Sei_3.Name = "Lbl7Sei_3"
        Me.Lbl7Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sei_3.TabIndex = 41
        Me.Lbl7Sei_3.Text = "B"
        '
        'Lbl7On_2
        '
        Me.Lbl7On_2.AutoSize = True
        Me.Lbl7On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl7On_2.Name = "Lbl7On_2"
        Me.Lbl7On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7On_2.TabIndex = 35
        Me.Lbl7On_2.Text = "B"
        '
        'Lbl7Rika_4
        '
        Me.Lbl7Rika_4.AutoSize = True
        Me.Lbl7Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl7Rika_4.Name = "Lbl7Rika_4"
        Me.Lbl7Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Rika_4.TabIndex = 29
        Me.Lbl7Rika_4.Text = "B"
        '
        'Lbl7On_1
        '
        Me.Lbl7On_1.AutoSize = True
        Me.Lbl7On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl7On_1.Name = "Lbl7On_1"
        Me.Lbl7On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7On_1.TabIndex = 30
        Me.Lbl7On_1.Text = "B"
        '
        'Lbl7Sei_2
        '
        Me.Lbl7Sei_2.AutoSize = True
        Me.Lbl7Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl7Sei_2.Name = "Lbl7Sei_2"
        Me.Lbl7Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sei_2.TabIndex = 37
        Me.Lbl7Sei_2.Text = "B"
        '
        'Lbl7Sei_1
        '
        Me.Lbl7Sei_1.AutoSize = True
        Me.Lbl7Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl7Sei_1.Name = "Lbl7Sei_1"
        Me.Lbl7Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sei_1.TabIndex = 32
        Me.Lbl7Sei_1.Text = "B"
        '
        'Lbl7Rika_3
        '
        Me.Lbl7Rika_3.AutoSize = True
        Me.Lbl7Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl7Rika_3.Name = "Lbl7Rika_3"
        Me.Lbl7Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Rika_3.TabIndex = 28
        Me.Lbl7Rika_3.Text = "B"
        '
        'Lbl7San_4
        '
        Me.Lbl7San_4.AutoSize = True
        Me.Lbl7San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl7San_4.Name = "Lbl7San_4"
        Me.Lbl7San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7San_4.TabIndex = 28
        Me.Lbl7San_4.Text = "B"
        '
        'Lbl7Rika_2
        '
        Me.Lbl7Rika_2.AutoSize = True
        Me.Lbl7Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl7Rika_2.Name = "Lbl7Rika_2"
        Me.Lbl7Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Rika_2.TabIndex = 27
        Me.Lbl7Rika_2.Text = "B"
        '
        'Lbl7San_1
        '
        Me.Lbl7San_1.AutoSize = True
        Me.Lbl7San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl7San_1.Name = "Lbl7San_1"
        Me.Lbl7San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7San_1.TabIndex = 28
        Me.Lbl7San_1.Text = "B"
        '
        'Lbl7Rika_1
        '
        Me.Lbl7Rika_1.AutoSize = True
        Me.Lbl7Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl7Rika_1.Name = "Lbl7Rika_1"
        Me.Lbl7Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Rika_1.TabIndex = 26
        Me.Lbl7Rika_1.Text = "B"
        '
        'Lbl7San_3
        '
        Me.Lbl7San_3.AutoSize = True
        Me.Lbl7San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl7San_3.Name = "Lbl7San_3"
        Me.Lbl7San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7San_3.TabIndex = 27
        Me.Lbl7San_3.Text = "B"
        '
        'Lbl7Sya_2
        '
        Me.Lbl7Sya_2.AutoSize = True
        Me.Lbl7Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl7Sya_2.Name = "Lbl7Sya_2"
        Me.Lbl7Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sya_2.TabIndex = 28
        Me.Lbl7Sya_2.Text = "B"
        '
        'Lbl7San_2
        '
        Me.Lbl7San_2.AutoSize = True
        Me.Lbl7San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl7San_2.Name = "Lbl7San_2"
        Me.Lbl7San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7San_2.TabIndex = 26
        Me.Lbl7San_2.Text = "B"
        '
        'Lbl7Sya_4
        '
        Me.Lbl7Sya_4.AutoSize = True
        Me.Lbl7Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl7Sya_4.Name = "Lbl7Sya_4"
        Me.Lbl7Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sya_4.TabIndex = 27
        Me.Lbl7Sya_4.Text = "B"
        '
        'Lbl7Koku_4
        '
        Me.Lbl7Koku_4.AutoSize = True
        Me.Lbl7Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl7Koku_4.Name = "Lbl7Koku_4"
        Me.Lbl7Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Koku_4.TabIndex = 25
        Me.Lbl7Koku_4.Text = "B"
        '
        'Lbl7Sya_3
        '
        Me.Lbl7Sya_3.AutoSize = True
        Me.Lbl7Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl7Sya_3.Name = "Lbl7Sya_3"
        Me.Lbl7Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sya_3.TabIndex = 26
        Me.Lbl7Sya_3.Text = "B"
        '
        'Lbl7Sya_1
        '
        Me.Lbl7Sya_1.AutoSize = True
        Me.Lbl7Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl7Sya_1.Name = "Lbl7Sya_1"
        Me.Lbl7Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Sya_1.TabIndex = 27
        Me.Lbl7Sya_1.Text = "B"
        '
        'Name7
        '
        Me.Name7.AutoSize = True
        Me.Name7.Location = New System.Drawing.Point(3, 6)
        Me.Name7.Name = "Name7"
        Me.Name7.Size = New System.Drawing.Size(40, 12)
        Me.Name7.TabIndex = 12
        Me.Name7.Text = "Name7"
        '
        'Lbl7Koku_5
        '
        Me.Lbl7Koku_5.AutoSize = True
        Me.Lbl7Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl7Koku_5.Name = "Lbl7Koku_5"
        Me.Lbl7Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Koku_5.TabIndex = 26
        Me.Lbl7Koku_5.Text = "B"
        '
        'Lbl7Koku_3
        '
        Me.Lbl7Koku_3.AutoSize = True
        Me.Lbl7Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl7Koku_3.Name = "Lbl7Koku_3"
        Me.Lbl7Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Koku_3.TabIndex = 24
        Me.Lbl7Koku_3.Text = "B"
        '
        'Lbl7Koku_2
        '
        Me.Lbl7Koku_2.AutoSize = True
        Me.Lbl7Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl7Koku_2.Name = "Lbl7Koku_2"
        Me.Lbl7Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Koku_2.TabIndex = 16
        Me.Lbl7Koku_2.Text = "B"
        '
        'Lbl7Koku_1
        '
        Me.Lbl7Koku_1.AutoSize = True
        Me.Lbl7Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl7Koku_1.Name = "Lbl7Koku_1"
        Me.Lbl7Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Koku_1.TabIndex = 14
        Me.Lbl7Koku_1.Text = "B"
        '
        'P_Name18
        '
        Me.P_Name18.Controls.Add(Me.Lbl18Tai_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Tai_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Kate_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Tai_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Tai_1)
        Me.P_Name18.Controls.Add(Me.Lbl18Zu_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Kate_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Kate_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Kate_1)
        Me.P_Name18.Controls.Add(Me.Lbl18Zu_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Zu_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Zu_1)
        Me.P_Name18.Controls.Add(Me.Lbl18On_4)
        Me.P_Name18.Controls.Add(Me.Lbl18On_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Sei_3)
        Me.P_Name18.Controls.Add(Me.Lbl18On_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Rika_4)
        Me.P_Name18.Controls.Add(Me.Lbl18On_1)
        Me.P_Name18.Controls.Add(Me.Lbl18Sei_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Sei_1)
        Me.P_Name18.Controls.Add(Me.Lbl18Rika_3)
        Me.P_Name18.Controls.Add(Me.Lbl18San_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Rika_2)
        Me.P_Name18.Controls.Add(Me.Lbl18San_1)
        Me.P_Name18.Controls.Add(Me.Lbl18Rika_1)
        Me.P_Name18.Controls.Add(Me.Lbl18San_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Sya_2)
        Me.P_Name18.Controls.Add(Me.Lbl18San_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Sya_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Koku_4)
        Me.P_Name18.Controls.Add(Me.Lbl18Sya_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Sya_1)
        Me.P_Name18.Controls.Add(Me.Name18)
        Me.P_Name18.Controls.Add(Me.Lbl18Koku_5)
        Me.P_Name18.Controls.Add(Me.Lbl18Koku_3)
        Me.P_Name18.Controls.Add(Me.Lbl18Koku_2)
        Me.P_Name18.Controls.Add(Me.Lbl18Koku_1)
        Me.P_Name18.Location = New System.Drawing.Point(2, 468)
        Me.P_Name18.Name = "P_Name18"
        Me.P_Name18.Size = New System.Drawing.Size(960, 21)
        Me.P_Name18.TabIndex = 72
        '
        'Lbl18Tai_2
        '
        Me.Lbl18Tai_2.AutoSize = True
        Me.Lbl18Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl18Tai_2.Name = "Lbl18Tai_2"
        Me.Lbl18Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Tai_2.TabIndex = 110
        Me.Lbl18Tai_2.Text = "B"
        '
        'Lbl18Tai_4
        '
        Me.Lbl18Tai_4.AutoSize = True
        Me.Lbl18Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Tai_4.Location = New System.Drawing.Point(926, 3)
    End Sub

End Class
