Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Lbl16Sya_3
        '
        Me.Lbl16Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl16Sya_3.Name = "Lbl16Sya_3"
        Me.Lbl16Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sya_3.TabIndex = 26
        Me.Lbl16Sya_3.Text = "B"
        '
        'Lbl16Sya_1
        '
        Me.Lbl16Sya_1.AutoSize = True
        Me.Lbl16Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl16Sya_1.Name = "Lbl16Sya_1"
        Me.Lbl16Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Sya_1.TabIndex = 27
        Me.Lbl16Sya_1.Text = "B"
        '
        'Name16
        '
        Me.Name16.AutoSize = True
        Me.Name16.Location = New System.Drawing.Point(3, 6)
        Me.Name16.Name = "Name16"
        Me.Name16.Size = New System.Drawing.Size(46, 12)
        Me.Name16.TabIndex = 12
        Me.Name16.Text = "Name16"
        '
        'Lbl16Koku_5
        '
        Me.Lbl16Koku_5.AutoSize = True
        Me.Lbl16Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl16Koku_5.Name = "Lbl16Koku_5"
        Me.Lbl16Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Koku_5.TabIndex = 26
        Me.Lbl16Koku_5.Text = "B"
        '
        'Lbl16Koku_3
        '
        Me.Lbl16Koku_3.AutoSize = True
        Me.Lbl16Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl16Koku_3.Name = "Lbl16Koku_3"
        Me.Lbl16Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Koku_3.TabIndex = 24
        Me.Lbl16Koku_3.Text = "B"
        '
        'Lbl16Koku_2
        '
        Me.Lbl16Koku_2.AutoSize = True
        Me.Lbl16Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl16Koku_2.Name = "Lbl16Koku_2"
        Me.Lbl16Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Koku_2.TabIndex = 16
        Me.Lbl16Koku_2.Text = "B"
        '
        'Lbl16Koku_1
        '
        Me.Lbl16Koku_1.AutoSize = True
        Me.Lbl16Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl16Koku_1.Name = "Lbl16Koku_1"
        Me.Lbl16Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Koku_1.TabIndex = 14
        Me.Lbl16Koku_1.Text = "B"
        '
        'P_Name20
        '
        Me.P_Name20.Controls.Add(Me.Lbl20Tai_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Tai_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Kate_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Tai_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Tai_1)
        Me.P_Name20.Controls.Add(Me.Lbl20Zu_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Kate_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Kate_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Kate_1)
        Me.P_Name20.Controls.Add(Me.Lbl20Zu_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Zu_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Zu_1)
        Me.P_Name20.Controls.Add(Me.Lbl20On_4)
        Me.P_Name20.Controls.Add(Me.Lbl20On_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Sei_3)
        Me.P_Name20.Controls.Add(Me.Lbl20On_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Rika_4)
        Me.P_Name20.Controls.Add(Me.Lbl20On_1)
        Me.P_Name20.Controls.Add(Me.Lbl20Sei_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Sei_1)
        Me.P_Name20.Controls.Add(Me.Lbl20Rika_3)
        Me.P_Name20.Controls.Add(Me.Lbl20San_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Rika_2)
        Me.P_Name20.Controls.Add(Me.Lbl20San_1)
        Me.P_Name20.Controls.Add(Me.Lbl20Rika_1)
        Me.P_Name20.Controls.Add(Me.Lbl20San_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Sya_2)
        Me.P_Name20.Controls.Add(Me.Lbl20San_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Sya_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Koku_4)
        Me.P_Name20.Controls.Add(Me.Lbl20Sya_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Sya_1)
        Me.P_Name20.Controls.Add(Me.Name20)
        Me.P_Name20.Controls.Add(Me.Lbl20Koku_5)
        Me.P_Name20.Controls.Add(Me.Lbl20Koku_3)
        Me.P_Name20.Controls.Add(Me.Lbl20Koku_2)
        Me.P_Name20.Controls.Add(Me.Lbl20Koku_1)
        Me.P_Name20.Location = New System.Drawing.Point(2, 521)
        Me.P_Name20.Name = "P_Name20"
        Me.P_Name20.Size = New System.Drawing.Size(960, 21)
        Me.P_Name20.TabIndex = 69
        '
        'Lbl20Tai_2
        '
        Me.Lbl20Tai_2.AutoSize = True
        Me.Lbl20Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl20Tai_2.Name = "Lbl20Tai_2"
        Me.Lbl20Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Tai_2.TabIndex = 110
        Me.Lbl20Tai_2.Text = "B"
        '
        'Lbl20Tai_4
        '
        Me.Lbl20Tai_4.AutoSize = True
        Me.Lbl20Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl20Tai_4.Name = "Lbl20Tai_4"
        Me.Lbl20Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Tai_4.TabIndex = 107
        Me.Lbl20Tai_4.Text = "B"
        '
        'Lbl20Kate_3
        '
        Me.Lbl20Kate_3.AutoSize = True
        Me.Lbl20Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl20Kate_3.Name = "Lbl20Kate_3"
        Me.Lbl20Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kate_3.TabIndex = 111
        Me.Lbl20Kate_3.Text = "B"
        '
        'Lbl20Tai_3
        '
        Me.Lbl20Tai_3.AutoSize = True
        Me.Lbl20Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl20Tai_3.Name = "Lbl20Tai_3"
        Me.Lbl20Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Tai_3.TabIndex = 106
        Me.Lbl20Tai_3.Text = "B"
        '
        'Lbl20Tai_1
        '
        Me.Lbl20Tai_1.AutoSize = True
        Me.Lbl20Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl20Tai_1.Name = "Lbl20Tai_1"
        Me.Lbl20Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Tai_1.TabIndex = 108
        Me.Lbl20Tai_1.Text = "B"
        '
        'Lbl20Zu_4
        '
        Me.Lbl20Zu_4.AutoSize = True
        Me.Lbl20Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl20Zu_4.Name = "Lbl20Zu_4"
        Me.Lbl20Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Zu_4.TabIndex = 103
        Me.Lbl20Zu_4.Text = "B"
        '
        'Lbl20Kate_4
        '
        Me.Lbl20Kate_4.AutoSize = True
        Me.Lbl20Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl20Kate_4.Name = "Lbl20Kate_4"
        Me.Lbl20Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kate_4.TabIndex = 104
        Me.Lbl20Kate_4.Text = "B"
        '
        'Lbl20Kate_2
        '
        Me.Lbl20Kate_2.AutoSize = True
        Me.Lbl20Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl20Kate_2.Name = "Lbl20Kate_2"
        Me.Lbl20Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kate_2.TabIndex = 109
        Me.Lbl20Kate_2.Text = "B"
        '
        'Lbl20Kate_1
        '
        Me.Lbl20Kate_1.AutoSize = True
        Me.Lbl20Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl20Kate_1.Name = "Lbl20Kate_1"
        Me.Lbl20Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kate_1.TabIndex = 105
        Me.Lbl20Kate_1.Text = "B"
        '
        'Lbl20Zu_3
        '
        Me.Lbl20Zu_3.AutoSize = True
        Me.Lbl20Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl20Zu_3.Name = "Lbl20Zu_3"
        Me.Lbl20Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Zu_3.TabIndex = 102
        Me.Lbl20Zu_3.Text = "B"
        '
        'Lbl20Zu_2
        '
        Me.Lbl20Zu_2.AutoSize = True
        Me.Lbl20Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl20Zu_2.Name = "Lbl20Zu_2"
        Me.Lbl20Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Zu_2.TabIndex = 101
        Me.Lbl20Zu_2.Text = "B"
        '
        'Lbl20Zu_1
        '
        Me.Lbl20Zu_1.AutoSize = True
        Me.Lbl20Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl20Zu_1.Name = "Lbl20Zu_1"
        Me.Lbl20Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Zu_1.TabIndex = 100
        Me.Lbl20Zu_1.Text = "B"
        '
        'Lbl20On_4
        '
        Me.Lbl20On_4.AutoSize = True
        Me.Lbl20On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl20On_4.Name = "Lbl20On_4"
        Me.Lbl20On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20On_4.TabIndex = 99
        Me.Lbl20On_4.Text = "B"
        '
        'Lbl20On_3
        '
        Me.Lbl20On_3.AutoSize = True
        Me.Lbl20On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl20On_3.Name = "Lbl20On_3"
        Me.Lbl20On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20On_3.TabIndex = 40
        Me.Lbl20On_3.Text = "B"
        '
        'Lbl20Sei_3
        '
        Me.Lbl20Sei_3.AutoSize = True
        Me.Lbl20Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl20Sei_3.Name = "Lbl20Sei_3"
        Me.Lbl20Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sei_3.TabIndex = 41
        Me.Lbl20Sei_3.Text = "B"
        '
        'Lbl20On_2
        '
        Me.Lbl20On_2.AutoSize = True
        Me.Lbl20On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl20On_2.Name = "Lbl20On_2"
        Me.Lbl20On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20On_2.TabIndex = 35
        Me.Lbl20On_2.Text = "B"
        '
        'Lbl20Rika_4
        '
        Me.Lbl20Rika_4.AutoSize = True
        Me.Lbl20Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl20Rika_4.Name = "Lbl20Rika_4"
        Me.Lbl20Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Rika_4.TabIndex = 29
        Me.Lbl20Rika_4.Text = "B"
        '
        'Lbl20On_1
        '
        Me.Lbl20On_1.AutoSize = True
        Me.Lbl20On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl20On_1.Name = "Lbl20On_1"
        Me.Lbl20On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20On_1.TabIndex = 30
        Me.Lbl20On_1.Text = "B"
        '
        'Lbl20Sei_2
        '
        Me.Lbl20Sei_2.AutoSize = True
        Me.Lbl20Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl20Sei_2.Name = "Lbl20Sei_2"
        Me.Lbl20Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sei_2.TabIndex = 37
        Me.Lbl20Sei_2.Text = "B"
        '
        'Lbl20Sei_1
        '
        Me.Lbl20Sei_1.AutoSize = True
        Me.Lbl20Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl20Sei_1.Name = "Lbl20Sei_1"
        Me.Lbl20Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sei_1.TabIndex = 32
        Me.Lbl20Sei_1.Text = "B"
        '
        'Lbl20Rika_3
        '
        Me.Lbl20Rika_3.AutoSize = True
        Me.Lbl20Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl20Rika_3.Name = "Lbl20Rika_3"
        Me.Lbl20Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Rika_3.TabIndex = 28
        Me.Lbl20Rika_3.Text = "B"
        '
        'Lbl20San_4
        '
        Me.Lbl20San_4.AutoSize = True
        Me.Lbl20San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl20San_4.Name = "Lbl20San_4"
        Me.Lbl20San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20San_4.TabIndex = 28
        Me.Lbl20San_4.Text = "B"
        '
        'Lbl20Rika_2
        '
        Me.Lbl20Rika_2.AutoSize = True
        Me.Lbl20Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl20Rika_2.Name = "Lbl20Rika_2"
        Me.Lbl20Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Rika_2.TabIndex = 27
        Me.Lbl20Rika_2.Text = "B"
        '
        'Lbl20San_1
        '
        Me.Lbl20San_1.AutoSize = True
        Me.Lbl20San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl20San_1.Name = "Lbl20San_1"
        Me.Lbl20San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20San_1.TabIndex = 28
        Me.Lbl20San_1.Text = "B"
        '
        'Lbl20Rika_1
        '
        Me.Lbl20Rika_1.AutoSize = True
        Me.Lbl20Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl20Rika_1.Name = "Lbl20Rika_1"
        Me.Lbl20Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Rika_1.TabIndex = 26
        Me.Lbl20Rika_1.Text = "B"
        '
        'Lbl20San_3
        '
        Me.Lbl20San_3.AutoSize = True
        Me.Lbl20San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl20San_3.Name = "Lbl20San_3"
        Me.Lbl20San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20San_3.TabIndex = 27
        Me.Lbl20San_3.Text = "B"
        '
        'Lbl20Sya_2
        '
        Me.Lbl20Sya_2.AutoSize = True
        Me.Lbl20Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl20Sya_2.Name = "Lbl20Sya_2"
        Me.Lbl20Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sya_2.TabIndex = 28
        Me.Lbl20Sya_2.Text = "B"
        '
        'Lbl20San_2
        '
        Me.Lbl20San_2.AutoSize = True
        Me.Lbl20San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl20San_2.Name = "Lbl20San_2"
        Me.Lbl20San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20San_2.TabIndex = 26
        Me.Lbl20San_2.Text = "B"
        '
        'Lbl20Sya_4
        '
        Me.Lbl20Sya_4.AutoSize = True
        Me.Lbl20Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl20Sya_4.Name = "Lbl20Sya_4"
        Me.Lbl20Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sya_4.TabIndex = 27
        Me.Lbl20Sya_4.Text = "B"
        '
        'Lbl20Koku_4
        '
        Me.Lbl20Koku_4.AutoSize = True
        Me.Lbl20Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl20Koku_4.Name = "Lbl20Koku_4"
        Me.Lbl20Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Koku_4.TabIndex = 25
        Me.Lbl20Koku_4.Text = "B"
        '
        'Lbl20Sya_3
        '
        Me.Lbl20Sya_3.AutoSize = True
        Me.Lbl20Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl20Sya_3.Name = "Lbl20Sya_3"
        Me.Lbl20Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sya_3.TabIndex = 26
        Me.Lbl20Sya_3.Text = "B"
        '
        'Lbl20Sya_1
        '
        Me.Lbl20Sya_1.AutoSize = True
        Me.Lbl20Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl20Sya_1.Name = "Lbl20Sya_1"
        Me.Lbl20Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Sya_1.TabIndex = 27
        Me.Lbl20Sya_1.Text = "B"
        '
        'Name20
        '
        Me.Name20.AutoSize = True
        Me.Name20.Location = New System.Drawing.Point(3, 6)
        Me.Name20.Name = "Name20"
        Me.Name20.Size = New System.Drawing.Size(46, 12)
        Me.Name20.TabIndex = 12
        Me.Name20.Text = "Name20"
        '
        'Lbl20Koku_5
        '
        Me.Lbl20Koku_5.AutoSize = True
        Me.Lbl20Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl20Koku_5.Name = "Lbl20Koku_5"
        Me.Lbl20Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Koku_5.TabIndex = 26
        Me.Lbl20Koku_5.Text = "B"
        '
        'Lbl20Koku_3
        '
        Me.Lbl20Koku_3.AutoSize = True
        Me.Lbl20Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl20Koku_3.Name = "Lbl20Koku_3"
        Me.Lbl20Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Koku_3.TabIndex = 24
        Me.Lbl20Koku_3.Text = "B"
        '
        'Lbl20Koku_2
        '
        Me.Lbl20Koku_2.AutoSize = True
        Me.Lbl20Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl20Koku_2.Name = "Lbl20Koku_2"
        Me.Lbl20Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Koku_2.TabIndex = 16
        Me.Lbl20Koku_2.Text = "B"
        '
        'Lbl20Koku_1
        '
        Me.Lbl20Koku_1.AutoSize = True
        Me.Lbl20Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl20Koku_1.Name = "Lbl20Koku_1"
        Me.Lbl20Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Koku_1.TabIndex = 14
        Me.Lbl20Koku_1.Text = "B"
        '
        'P_Name10
        '
        Me.P_Name10.Controls.Add(Me.Lbl10Tai_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Tai_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Kate_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Tai_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Tai_1)
        Me.P_Name10.Controls.Add(Me.Lbl10Zu_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Kate_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Kate_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Kate_1)
        Me.P_Name10.Controls.Add(Me.Lbl10Zu_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Zu_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Zu_1)
        Me.P_Name10.Controls.Add(Me.Lbl10On_4)
        Me.P_Name10.Controls.Add(Me.Lbl10On_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Sei_3)
        Me.P_Name10.Controls.Add(Me.Lbl10On_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Rika_4)
        Me.P_Name10.Controls.Add(Me.Lbl10On_1)
        Me.P_Name10.Controls.Add(Me.Lbl10Sei_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Sei_1)
        Me.P_Name10.Controls.Add(Me.Lbl10Rika_3)
        Me.P_Name10.Controls.Add(Me.Lbl10San_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Rika_2)
        Me.P_Name10.Controls.Add(Me.Lbl10San_1)
        Me.P_Name10.Controls.Add(Me.Lbl10Rika_1)
        Me.P_Name10.Controls.Add(Me.Lbl10San_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Sya_2)
        Me.P_Name10.Controls.Add(Me.Lbl10San_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Sya_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Koku_4)
        Me.P_Name10.Controls.Add(Me.Lbl10Sya_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Sya_1)
        Me.P_Name10.Controls.Add(Me.Name10)
        Me.P_Name10.Controls.Add(Me.Lbl10Koku_5)
        Me.P_Name10.Controls.Add(Me.Lbl10Koku_3)
        Me.P_Name10.Controls.Add(Me.Lbl10Koku_2)
        Me.P_Name10.Controls.Add(Me.Lbl10Koku_1)
        Me.P_Name10.Location = New System.Drawing.Point(2, 250)
        Me.P_Name10.Name = "P_Name10"
        Me.P_Name10.Size = New System.Drawing.Size(960, 21)
        Me.P_Name10.TabIndex = 64
        '
        'Lbl10Tai_2
        '
        Me.Lbl10Tai_2.AutoSize = True
        Me.Lbl10Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl10Tai_2.Name = "Lbl10Tai_2"
        Me.Lbl10Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Tai_2.TabIndex = 109
        Me.Lbl10Tai_2.Text = "B"
        '
        'Lbl10Tai_4
        '
        Me.Lbl10Tai_4.AutoSize = True
        Me.Lbl10Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl10Tai_4.Name = "Lbl10Tai_4"
        Me.Lbl10Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Tai_4.TabIndex = 106
        Me.Lbl10Tai_4.Text = "B"
        '
        'Lbl10Kate_3
        '
        Me.Lbl10Kate_3.AutoSize = True
        Me.Lbl10Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl10Kate_3.Name = "Lbl10Kate_3"
        Me.Lbl10Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kate_3.TabIndex = 110
        Me.Lbl10Kate_3.Text = "B"
        '
        'Lbl10Tai_3
        '
        Me.Lbl10Tai_3.AutoSize = True
        Me.Lbl10Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl10Tai_3.Name = "Lbl10Tai_3"
        Me.Lbl10Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Tai_3.TabIndex = 105
        Me.Lbl10Tai_3.Text = "B"
        '
        'Lbl10Tai_1
        '
        Me.Lbl10Tai_1.AutoSize = True
        Me.Lbl10Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl10Tai_1.Name = "Lbl10Tai_1"
        Me.Lbl10Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Tai_1.TabIndex = 107
        Me.Lbl10Tai_1.Text = "B"
        '
        'Lbl10Zu_4
        '
        Me.Lbl10Zu_4.AutoSize = True
        Me.Lbl10Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl10Zu_4.Name = "Lbl10Zu_4"
        Me.Lbl10Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Zu_4.TabIndex = 102
        Me.Lbl10Zu_4.Text = "B"
        '
        'Lbl10Kate_4
        '
        Me.Lbl10Kate_4.AutoSize = True
        Me.Lbl10Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl10Kate_4.Name = "Lbl10Kate_4"
        Me.Lbl10Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kate_4.TabIndex = 103
        Me.Lbl10Kate_4.Text = "B"
        '
        'Lbl10Kate_2
        '
        Me.Lbl10Kate_2.AutoSize = True
        Me.Lbl10Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl10Kate_2.Name = "Lbl10Kate_2"
        Me.Lbl10Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kate_2.TabIndex = 108
        Me.Lbl10Kate_2.Text = "B"
        '
        'Lbl10Kate_1
        '
        Me.Lbl10Kate_1.AutoSize = True
        Me.Lbl10Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl10Kate_1.Name = "Lbl10Kate_1"
        Me.Lbl10Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kate_1.TabIndex = 104
        Me.Lbl10Kate_1.Text = "B"
        '
        'Lbl10Zu_3
        '
        Me.Lbl10Zu_3.AutoSize = True
        Me.Lbl10Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl10Zu_3.Name = "Lbl10Zu_3"
        Me.Lbl10Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Zu_3.TabIndex = 101
        Me.Lbl10Zu_3.Text = "B"
        '
        'Lbl10Zu_2
        '
        Me.Lbl10Zu_2.AutoSize = True
        Me.Lbl10Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl10Zu_2.Name = "Lbl10Zu_2"
        Me.Lbl10Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Zu_2.TabIndex = 100
        Me.Lbl10Zu_2.Text = "B"
        '
        'Lbl10Zu_1
        '
        Me.Lbl10Zu_1.AutoSize = True
        Me.Lbl10Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl10Zu_1.Name = "Lbl10Zu_1"
        Me.Lbl10Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Zu_1.TabIndex = 99
        Me.Lbl10Zu_1.Text = "B"
        '
        'Lbl10On_4
        '
        Me.Lbl10On_4.AutoSize = True
        Me.Lbl10On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl10On_4.Name = "Lbl10On_4"
        Me.Lbl10On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10On_4.TabIndex = 98
        Me.Lbl10On_4.Text = "B"
        '
        'Lbl10On_3
        '
        Me.Lbl10On_3.AutoSize = True
        Me.Lbl10On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl10On_3.Name = "Lbl10On_3"
        Me.Lbl10On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10On_3.TabIndex = 40
        Me.Lbl10On_3.Text = "B"
        '
        'Lbl10Sei_3
        '
        Me.Lbl10Sei_3.AutoSize = True
        Me.Lbl10Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl10Sei_3.Name = "Lbl10Sei_3"
        Me.Lbl10Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sei_3.TabIndex = 41
        Me.Lbl10Sei_3.Text = "B"
        '
        'Lbl10On_2
        '
        Me.Lbl10On_2.AutoSize = True
        Me.Lbl10On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl10On_2.Name = "Lbl10On_2"
        Me.Lbl10On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10On_2.TabIndex = 35
        Me.Lbl10On_2.Text = "B"
        '
        'Lbl10Rika_4
        '
        Me.Lbl10Rika_4.AutoSize = True
        Me.Lbl10Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl10Rika_4.Name = "Lbl10Rika_4"
        Me.Lbl10Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Rika_4.TabIndex = 29
        Me.Lbl10Rika_4.Text = "B"
        '
        'Lbl10On_1
        '
        Me.Lbl10On_1.AutoSize = True
        Me.Lbl10On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl10On_1.Name = "Lbl10On_1"
        Me.Lbl10On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10On_1.TabIndex = 30
        Me.Lbl10On_1.Text = "B"
        '
        'Lbl10Sei_2
        '
        Me.Lbl10Sei_2.AutoSize = True
        Me.Lbl10Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl10Sei_2.Name = "Lbl10Sei_2"
        Me.Lbl10Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sei_2.TabIndex = 37
        Me.Lbl10Sei_2.Text = "B"
        '
        'Lbl10Sei_1
        '
        Me.Lbl10Sei_1.AutoSize = True
        Me.Lbl10Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl10Sei_1.Name = "Lbl10Sei_1"
        Me.Lbl10Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sei_1.TabIndex = 32
        Me.Lbl10Sei_1.Text = "B"
        '
        'Lbl10Rika_3
        '
        Me.Lbl10Rika_3.AutoSize = True
        Me.Lbl10Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl10Rika_3.Name = "Lbl10Rika_3"
        Me.Lbl10Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Rika_3.TabIndex = 28
        Me.Lbl10Rika_3.Text = "B"
        '
        'Lbl10San_4
        '
        Me.Lbl10San_4.AutoSize = True
        Me.Lbl10San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl10San_4.Name = "Lbl10San_4"
        Me.Lbl10San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10San_4.TabIndex = 28
        Me.Lbl10San_4.Text = "B"
        '
        'Lbl10Rika_2
        '
        Me.Lbl10Rika_2.AutoSize = True
        Me.Lbl10Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl10Rika_2.Name = "Lbl10Rika_2"
        Me.Lbl10Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Rika_2.TabIndex = 27
        Me.Lbl10Rika_2.Text = "B"
        '
        'Lbl10San_1
        '
        Me.Lbl10San_1.AutoSize = True
        Me.Lbl10San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl10San_1.Name = "Lbl10San_1"
        Me.Lbl10San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10San_1.TabIndex = 28
        Me.Lbl10San_1.Text = "B"
        '
        'Lbl10Rika_1
        '
        Me.Lbl10Rika_1.AutoSize = True
        Me.Lbl10Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl10Rika_1.Name = "Lbl10Rika_1"
        Me.Lbl10Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Rika_1.TabIndex = 26
        Me.Lbl10Rika_1.Text = "B"
        '
        'Lbl10San_3
        '
        Me.Lbl10San_3.AutoSize = True
        Me.Lbl10San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl10San_3.Name = "Lbl10San_3"
        Me.Lbl10San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10San_3.TabIndex = 27
        Me.Lbl10San_3.Text = "B"
        '
        'Lbl10Sya_2
        '
        Me.Lbl10Sya_2.AutoSize = True
        Me.Lbl10Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl10Sya_2.Name = "Lbl10Sya_2"
        Me.Lbl10Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sya_2.TabIndex = 28
        Me.Lbl10Sya_2.Text = "B"
        '
        'Lbl10San_2
        '
        Me.Lbl10San_2.AutoSize = True
        Me.Lbl10San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl10San_2.Name = "Lbl10San_2"
        Me.Lbl10San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10San_2.TabIndex = 26
        Me.Lbl10San_2.Text = "B"
        '
        'Lbl10Sya_4
        '
        Me.Lbl10Sya_4.AutoSize = True
        Me.Lbl10Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl10Sya_4.Name = "Lbl10Sya_4"
        Me.Lbl10Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sya_4.TabIndex = 27
        Me.Lbl10Sya_4.Text = "B"
        '
        'Lbl10Koku_4
        '
        Me.Lbl10Koku_4.AutoSize = True
        Me.Lbl10Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl10Koku_4.Name = "Lbl10Koku_4"
        Me.Lbl10Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Koku_4.TabIndex = 25
        Me.Lbl10Koku_4.Text = "B"
        '
        'Lbl10Sya_3
        '
        Me.Lbl10Sya_3.AutoSize = True
        Me.Lbl10Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl10Sya_3.Name = "Lbl10Sya_3"
        Me.Lbl10Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sya_3.TabIndex = 26
        Me.Lbl10Sya_3.Text = "B"
        '
        'Lbl10Sya_1
        '
        Me.Lbl10Sya_1.AutoSize = True
        Me.Lbl10Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl10Sya_1.Name = "Lbl10Sya_1"
        Me.Lbl10Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Sya_1.TabIndex = 27
        Me.Lbl10Sya_1.Text = "B"
        '
        'Name10
        '
        Me.Name10.AutoSize = True
        Me.Name10.Location = New System.Drawing.Point(3, 5)
        Me.Name10.Name = "Name10"
        Me.Name10.Size = New System.Drawing.Size(46, 12)
        Me.Name10.TabIndex = 12
        Me.Name10.Text = "Name10"
        '
        'Lbl10Koku_5
        '
        Me.Lbl10Koku_5.AutoSize = True
        Me.Lbl10Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl10Koku_5.Name = "Lbl10Koku_5"
        Me.Lbl10Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Koku_5.TabIndex = 26
        Me.Lbl10Koku_5.Text = "B"
        '
        'Lbl10Koku_3
        '
        Me.Lbl10Koku_3.AutoSize = True
        Me.Lbl10Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl10Koku_3.Name = "Lbl10Koku_3"
        Me.Lbl10Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Koku_3.TabIndex = 24
        Me.Lbl10Koku_3.Text = "B"
        '
        'Lbl10Koku_2
        '
        Me.Lbl10Koku_2.AutoSize = True
        Me.Lbl10Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl10Koku_2.Name = "Lbl10Koku_2"
        Me.Lbl10Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Koku_2.TabIndex = 16
        Me.Lbl10Koku_2.Text = "B"
        '
        'Lbl10Koku_1
        '
        Me.Lbl10Koku_1.AutoSize = True
        Me.Lbl10Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl10Koku_1.Name = "Lbl10Koku_1"
        Me.Lbl10Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Koku_1.TabIndex = 14
        Me.Lbl10Koku_1.Text = "B"
        '
        'P_Name11
        '
        Me.P_Name11.Controls.Add(Me.Lbl11Tai_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Tai_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Kate_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Tai_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Tai_1)
        Me.P_Name11.Controls.Add(Me.Lbl11Zu_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Kate_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Kate_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Kate_1)
        Me.P_Name11.Controls.Add(Me.Lbl11Zu_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Zu_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Zu_1)
        Me.P_Name11.Controls.Add(Me.Lbl11On_4)
        Me.P_Name11.Controls.Add(Me.Lbl11On_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Sei_3)
        Me.P_Name11.Controls.Add(Me.Lbl11On_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Rika_4)
        Me.P_Name11.Controls.Add(Me.Lbl11On_1)
        Me.P_Name11.Controls.Add(Me.Lbl11Sei_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Sei_1)
        Me.P_Name11.Controls.Add(Me.Lbl11Rika_3)
        Me.P_Name11.Controls.Add(Me.Lbl11San_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Rika_2)
        Me.P_Name11.Controls.Add(Me.Lbl11San_1)
        Me.P_Name11.Controls.Add(Me.Lbl11Rika_1)
        Me.P_Name11.Controls.Add(Me.Lbl11San_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Sya_2)
        Me.P_Name11.Controls.Add(Me.Lbl11San_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Sya_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Koku_4)
        Me.P_Name11.Controls.Add(Me.Lbl11Sya_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Sya_1)
        Me.P_Name11.Controls.Add(Me.Name11)
        Me.P_Name11.Controls.Add(Me.Lbl11Koku_5)
        Me.P_Name11.Controls.Add(Me.Lbl11Koku_3)
        Me.P_Name11.Controls.Add(Me.Lbl11Koku_2)
        Me.P_Name11.Controls.Add(Me.Lbl11Koku_1)
        Me.P_Name11.Location = New System.Drawing.Point(2, 277)
        Me.P_Name11.Name = "P_Name11"
        Me.P_Name11.Size = New System.Drawing.Size(960, 21)
        Me.P_Name11.TabIndex = 65
        '
        'Lbl11Tai_2
        '
        Me.Lbl11Tai_2.AutoSize = True
        Me.Lbl11Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl11Tai_2.Name = "Lbl11Tai_2"
        Me.Lbl11Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Tai_2.TabIndex = 109
        Me.Lbl11Tai_2.Text = "B"
        '
        'Lbl11Tai_4
        '
        Me.Lbl11Tai_4.AutoSize = True
        Me.Lbl11Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl11Tai_4.Name = "Lbl11Tai_4"
        Me.Lbl11Tai_4.Size = New System.Drawing.Size(17, 16)
    End Sub

End Class
