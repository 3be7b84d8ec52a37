Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'Lbl23San_2
        '
        Me.Lbl23San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23San_2.TabIndex = 26
        Me.Lbl23San_2.Text = "B"
        '
        'Lbl23Sya_4
        '
        Me.Lbl23Sya_4.AutoSize = True
        Me.Lbl23Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl23Sya_4.Name = "Lbl23Sya_4"
        Me.Lbl23Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sya_4.TabIndex = 27
        Me.Lbl23Sya_4.Text = "B"
        '
        'Lbl23Koku_4
        '
        Me.Lbl23Koku_4.AutoSize = True
        Me.Lbl23Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl23Koku_4.Name = "Lbl23Koku_4"
        Me.Lbl23Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Koku_4.TabIndex = 25
        Me.Lbl23Koku_4.Text = "B"
        '
        'Lbl23Sya_3
        '
        Me.Lbl23Sya_3.AutoSize = True
        Me.Lbl23Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl23Sya_3.Name = "Lbl23Sya_3"
        Me.Lbl23Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sya_3.TabIndex = 26
        Me.Lbl23Sya_3.Text = "B"
        '
        'Lbl23Sya_1
        '
        Me.Lbl23Sya_1.AutoSize = True
        Me.Lbl23Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl23Sya_1.Name = "Lbl23Sya_1"
        Me.Lbl23Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sya_1.TabIndex = 27
        Me.Lbl23Sya_1.Text = "B"
        '
        'Name23
        '
        Me.Name23.AutoSize = True
        Me.Name23.Location = New System.Drawing.Point(3, 6)
        Me.Name23.Name = "Name23"
        Me.Name23.Size = New System.Drawing.Size(46, 12)
        Me.Name23.TabIndex = 12
        Me.Name23.Text = "Name23"
        '
        'Lbl23Koku_5
        '
        Me.Lbl23Koku_5.AutoSize = True
        Me.Lbl23Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl23Koku_5.Name = "Lbl23Koku_5"
        Me.Lbl23Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Koku_5.TabIndex = 26
        Me.Lbl23Koku_5.Text = "B"
        '
        'Lbl23Koku_3
        '
        Me.Lbl23Koku_3.AutoSize = True
        Me.Lbl23Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl23Koku_3.Name = "Lbl23Koku_3"
        Me.Lbl23Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Koku_3.TabIndex = 24
        Me.Lbl23Koku_3.Text = "B"
        '
        'Lbl23Koku_2
        '
        Me.Lbl23Koku_2.AutoSize = True
        Me.Lbl23Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl23Koku_2.Name = "Lbl23Koku_2"
        Me.Lbl23Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Koku_2.TabIndex = 16
        Me.Lbl23Koku_2.Text = "B"
        '
        'Lbl23Koku_1
        '
        Me.Lbl23Koku_1.AutoSize = True
        Me.Lbl23Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl23Koku_1.Name = "Lbl23Koku_1"
        Me.Lbl23Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Koku_1.TabIndex = 14
        Me.Lbl23Koku_1.Text = "B"
        '
        'P_Name3
        '
        Me.P_Name3.Controls.Add(Me.Lbl3Tai_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Tai_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Kate_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Tai_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Tai_1)
        Me.P_Name3.Controls.Add(Me.Lbl3Zu_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Kate_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Kate_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Kate_1)
        Me.P_Name3.Controls.Add(Me.Lbl3Zu_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Zu_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Zu_1)
        Me.P_Name3.Controls.Add(Me.Lbl3On_4)
        Me.P_Name3.Controls.Add(Me.Lbl3On_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Sei_3)
        Me.P_Name3.Controls.Add(Me.Lbl3On_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Rika_4)
        Me.P_Name3.Controls.Add(Me.Lbl3On_1)
        Me.P_Name3.Controls.Add(Me.Lbl3Sei_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Sei_1)
        Me.P_Name3.Controls.Add(Me.Lbl3Rika_3)
        Me.P_Name3.Controls.Add(Me.Lbl3San_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Rika_2)
        Me.P_Name3.Controls.Add(Me.Lbl3San_1)
        Me.P_Name3.Controls.Add(Me.Lbl3Rika_1)
        Me.P_Name3.Controls.Add(Me.Lbl3San_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Sya_2)
        Me.P_Name3.Controls.Add(Me.Lbl3San_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Sya_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Koku_4)
        Me.P_Name3.Controls.Add(Me.Lbl3Sya_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Sya_1)
        Me.P_Name3.Controls.Add(Me.Name3)
        Me.P_Name3.Controls.Add(Me.Lbl3Koku_5)
        Me.P_Name3.Controls.Add(Me.Lbl3Koku_3)
        Me.P_Name3.Controls.Add(Me.Lbl3Koku_2)
        Me.P_Name3.Controls.Add(Me.Lbl3Koku_1)
        Me.P_Name3.Location = New System.Drawing.Point(2, 60)
        Me.P_Name3.Name = "P_Name3"
        Me.P_Name3.Size = New System.Drawing.Size(960, 21)
        Me.P_Name3.TabIndex = 56
        '
        'Lbl3Tai_2
        '
        Me.Lbl3Tai_2.AutoSize = True
        Me.Lbl3Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl3Tai_2.Name = "Lbl3Tai_2"
        Me.Lbl3Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Tai_2.TabIndex = 108
        Me.Lbl3Tai_2.Text = "B"
        '
        'Lbl3Tai_4
        '
        Me.Lbl3Tai_4.AutoSize = True
        Me.Lbl3Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl3Tai_4.Name = "Lbl3Tai_4"
        Me.Lbl3Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Tai_4.TabIndex = 105
        Me.Lbl3Tai_4.Text = "B"
        '
        'Lbl3Kate_3
        '
        Me.Lbl3Kate_3.AutoSize = True
        Me.Lbl3Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl3Kate_3.Name = "Lbl3Kate_3"
        Me.Lbl3Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kate_3.TabIndex = 109
        Me.Lbl3Kate_3.Text = "B"
        '
        'Lbl3Tai_3
        '
        Me.Lbl3Tai_3.AutoSize = True
        Me.Lbl3Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl3Tai_3.Name = "Lbl3Tai_3"
        Me.Lbl3Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Tai_3.TabIndex = 104
        Me.Lbl3Tai_3.Text = "B"
        '
        'Lbl3Tai_1
        '
        Me.Lbl3Tai_1.AutoSize = True
        Me.Lbl3Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl3Tai_1.Name = "Lbl3Tai_1"
        Me.Lbl3Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Tai_1.TabIndex = 106
        Me.Lbl3Tai_1.Text = "B"
        '
        'Lbl3Zu_4
        '
        Me.Lbl3Zu_4.AutoSize = True
        Me.Lbl3Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl3Zu_4.Name = "Lbl3Zu_4"
        Me.Lbl3Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Zu_4.TabIndex = 101
        Me.Lbl3Zu_4.Text = "B"
        '
        'Lbl3Kate_4
        '
        Me.Lbl3Kate_4.AutoSize = True
        Me.Lbl3Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl3Kate_4.Name = "Lbl3Kate_4"
        Me.Lbl3Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kate_4.TabIndex = 102
        Me.Lbl3Kate_4.Text = "B"
        '
        'Lbl3Kate_2
        '
        Me.Lbl3Kate_2.AutoSize = True
        Me.Lbl3Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl3Kate_2.Name = "Lbl3Kate_2"
        Me.Lbl3Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kate_2.TabIndex = 107
        Me.Lbl3Kate_2.Text = "B"
        '
        'Lbl3Kate_1
        '
        Me.Lbl3Kate_1.AutoSize = True
        Me.Lbl3Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl3Kate_1.Name = "Lbl3Kate_1"
        Me.Lbl3Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kate_1.TabIndex = 103
        Me.Lbl3Kate_1.Text = "B"
        '
        'Lbl3Zu_3
        '
        Me.Lbl3Zu_3.AutoSize = True
        Me.Lbl3Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl3Zu_3.Name = "Lbl3Zu_3"
        Me.Lbl3Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Zu_3.TabIndex = 100
        Me.Lbl3Zu_3.Text = "B"
        '
        'Lbl3Zu_2
        '
        Me.Lbl3Zu_2.AutoSize = True
        Me.Lbl3Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl3Zu_2.Name = "Lbl3Zu_2"
        Me.Lbl3Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Zu_2.TabIndex = 99
        Me.Lbl3Zu_2.Text = "B"
        '
        'Lbl3Zu_1
        '
        Me.Lbl3Zu_1.AutoSize = True
        Me.Lbl3Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl3Zu_1.Name = "Lbl3Zu_1"
        Me.Lbl3Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Zu_1.TabIndex = 98
        Me.Lbl3Zu_1.Text = "B"
        '
        'Lbl3On_4
        '
        Me.Lbl3On_4.AutoSize = True
        Me.Lbl3On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl3On_4.Name = "Lbl3On_4"
        Me.Lbl3On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3On_4.TabIndex = 97
        Me.Lbl3On_4.Text = "B"
        '
        'Lbl3On_3
        '
        Me.Lbl3On_3.AutoSize = True
        Me.Lbl3On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl3On_3.Name = "Lbl3On_3"
        Me.Lbl3On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3On_3.TabIndex = 40
        Me.Lbl3On_3.Text = "B"
        '
        'Lbl3Sei_3
        '
        Me.Lbl3Sei_3.AutoSize = True
        Me.Lbl3Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl3Sei_3.Name = "Lbl3Sei_3"
        Me.Lbl3Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sei_3.TabIndex = 41
        Me.Lbl3Sei_3.Text = "B"
        '
        'Lbl3On_2
        '
        Me.Lbl3On_2.AutoSize = True
        Me.Lbl3On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl3On_2.Name = "Lbl3On_2"
        Me.Lbl3On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3On_2.TabIndex = 35
        Me.Lbl3On_2.Text = "B"
        '
        'Lbl3Rika_4
        '
        Me.Lbl3Rika_4.AutoSize = True
        Me.Lbl3Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl3Rika_4.Name = "Lbl3Rika_4"
        Me.Lbl3Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Rika_4.TabIndex = 29
        Me.Lbl3Rika_4.Text = "B"
        '
        'Lbl3On_1
        '
        Me.Lbl3On_1.AutoSize = True
        Me.Lbl3On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl3On_1.Name = "Lbl3On_1"
        Me.Lbl3On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3On_1.TabIndex = 30
        Me.Lbl3On_1.Text = "B"
        '
        'Lbl3Sei_2
        '
        Me.Lbl3Sei_2.AutoSize = True
        Me.Lbl3Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl3Sei_2.Name = "Lbl3Sei_2"
        Me.Lbl3Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sei_2.TabIndex = 37
        Me.Lbl3Sei_2.Text = "B"
        '
        'Lbl3Sei_1
        '
        Me.Lbl3Sei_1.AutoSize = True
        Me.Lbl3Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl3Sei_1.Name = "Lbl3Sei_1"
        Me.Lbl3Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sei_1.TabIndex = 32
        Me.Lbl3Sei_1.Text = "B"
        '
        'Lbl3Rika_3
        '
        Me.Lbl3Rika_3.AutoSize = True
        Me.Lbl3Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl3Rika_3.Name = "Lbl3Rika_3"
        Me.Lbl3Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Rika_3.TabIndex = 28
        Me.Lbl3Rika_3.Text = "B"
        '
        'Lbl3San_4
        '
        Me.Lbl3San_4.AutoSize = True
        Me.Lbl3San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl3San_4.Name = "Lbl3San_4"
        Me.Lbl3San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3San_4.TabIndex = 28
        Me.Lbl3San_4.Text = "B"
        '
        'Lbl3Rika_2
        '
        Me.Lbl3Rika_2.AutoSize = True
        Me.Lbl3Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl3Rika_2.Name = "Lbl3Rika_2"
        Me.Lbl3Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Rika_2.TabIndex = 27
        Me.Lbl3Rika_2.Text = "B"
        '
        'Lbl3San_1
        '
        Me.Lbl3San_1.AutoSize = True
        Me.Lbl3San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl3San_1.Name = "Lbl3San_1"
        Me.Lbl3San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3San_1.TabIndex = 28
        Me.Lbl3San_1.Text = "B"
        '
        'Lbl3Rika_1
        '
        Me.Lbl3Rika_1.AutoSize = True
        Me.Lbl3Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl3Rika_1.Name = "Lbl3Rika_1"
        Me.Lbl3Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Rika_1.TabIndex = 26
        Me.Lbl3Rika_1.Text = "B"
        '
        'Lbl3San_3
        '
        Me.Lbl3San_3.AutoSize = True
        Me.Lbl3San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl3San_3.Name = "Lbl3San_3"
        Me.Lbl3San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3San_3.TabIndex = 27
        Me.Lbl3San_3.Text = "B"
        '
        'Lbl3Sya_2
        '
        Me.Lbl3Sya_2.AutoSize = True
        Me.Lbl3Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl3Sya_2.Name = "Lbl3Sya_2"
        Me.Lbl3Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sya_2.TabIndex = 28
        Me.Lbl3Sya_2.Text = "B"
        '
        'Lbl3San_2
        '
        Me.Lbl3San_2.AutoSize = True
        Me.Lbl3San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl3San_2.Name = "Lbl3San_2"
        Me.Lbl3San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3San_2.TabIndex = 26
        Me.Lbl3San_2.Text = "B"
        '
        'Lbl3Sya_4
        '
        Me.Lbl3Sya_4.AutoSize = True
        Me.Lbl3Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl3Sya_4.Name = "Lbl3Sya_4"
        Me.Lbl3Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sya_4.TabIndex = 27
        Me.Lbl3Sya_4.Text = "B"
        '
        'Lbl3Koku_4
        '
        Me.Lbl3Koku_4.AutoSize = True
        Me.Lbl3Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl3Koku_4.Name = "Lbl3Koku_4"
        Me.Lbl3Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Koku_4.TabIndex = 25
        Me.Lbl3Koku_4.Text = "B"
        '
        'Lbl3Sya_3
        '
        Me.Lbl3Sya_3.AutoSize = True
        Me.Lbl3Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl3Sya_3.Name = "Lbl3Sya_3"
        Me.Lbl3Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sya_3.TabIndex = 26
        Me.Lbl3Sya_3.Text = "B"
        '
        'Lbl3Sya_1
        '
        Me.Lbl3Sya_1.AutoSize = True
        Me.Lbl3Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl3Sya_1.Name = "Lbl3Sya_1"
        Me.Lbl3Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Sya_1.TabIndex = 27
        Me.Lbl3Sya_1.Text = "B"
        '
        'Name3
        '
        Me.Name3.AutoSize = True
        Me.Name3.Location = New System.Drawing.Point(3, 6)
        Me.Name3.Name = "Name3"
        Me.Name3.Size = New System.Drawing.Size(40, 12)
        Me.Name3.TabIndex = 12
        Me.Name3.Text = "Name3"
        '
        'Lbl3Koku_5
        '
        Me.Lbl3Koku_5.AutoSize = True
        Me.Lbl3Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl3Koku_5.Name = "Lbl3Koku_5"
        Me.Lbl3Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Koku_5.TabIndex = 26
        Me.Lbl3Koku_5.Text = "B"
        '
        'Lbl3Koku_3
        '
        Me.Lbl3Koku_3.AutoSize = True
        Me.Lbl3Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl3Koku_3.Name = "Lbl3Koku_3"
        Me.Lbl3Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Koku_3.TabIndex = 24
        Me.Lbl3Koku_3.Text = "B"
        '
        'Lbl3Koku_2
        '
        Me.Lbl3Koku_2.AutoSize = True
        Me.Lbl3Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl3Koku_2.Name = "Lbl3Koku_2"
        Me.Lbl3Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Koku_2.TabIndex = 16
        Me.Lbl3Koku_2.Text = "B"
        '
        'Lbl3Koku_1
        '
        Me.Lbl3Koku_1.AutoSize = True
        Me.Lbl3Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl3Koku_1.Name = "Lbl3Koku_1"
        Me.Lbl3Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Koku_1.TabIndex = 14
        Me.Lbl3Koku_1.Text = "B"
        '
        'P_Name22
        '
        Me.P_Name22.Controls.Add(Me.Lbl22Tai_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Tai_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Kate_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Tai_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Tai_1)
        Me.P_Name22.Controls.Add(Me.Lbl22Zu_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Kate_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Kate_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Kate_1)
        Me.P_Name22.Controls.Add(Me.Lbl22Zu_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Zu_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Zu_1)
        Me.P_Name22.Controls.Add(Me.Lbl22On_4)
        Me.P_Name22.Controls.Add(Me.Lbl22On_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Sei_3)
        Me.P_Name22.Controls.Add(Me.Lbl22On_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Rika_4)
        Me.P_Name22.Controls.Add(Me.Lbl22On_1)
        Me.P_Name22.Controls.Add(Me.Lbl22Sei_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Sei_1)
        Me.P_Name22.Controls.Add(Me.Lbl22Rika_3)
        Me.P_Name22.Controls.Add(Me.Lbl22San_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Rika_2)
        Me.P_Name22.Controls.Add(Me.Lbl22San_1)
        Me.P_Name22.Controls.Add(Me.Lbl22Rika_1)
        Me.P_Name22.Controls.Add(Me.Lbl22San_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Sya_2)
        Me.P_Name22.Controls.Add(Me.Lbl22San_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Sya_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Koku_4)
        Me.P_Name22.Controls.Add(Me.Lbl22Sya_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Sya_1)
        Me.P_Name22.Controls.Add(Me.Name22)
        Me.P_Name22.Controls.Add(Me.Lbl22Koku_5)
        Me.P_Name22.Controls.Add(Me.Lbl22Koku_3)
        Me.P_Name22.Controls.Add(Me.Lbl22Koku_2)
        Me.P_Name22.Controls.Add(Me.Lbl22Koku_1)
        Me.P_Name22.Location = New System.Drawing.Point(2, 575)
        Me.P_Name22.Name = "P_Name22"
        Me.P_Name22.Size = New System.Drawing.Size(960, 21)
        Me.P_Name22.TabIndex = 77
        '
        'Lbl22Tai_2
        '
        Me.Lbl22Tai_2.AutoSize = True
        Me.Lbl22Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl22Tai_2.Name = "Lbl22Tai_2"
        Me.Lbl22Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Tai_2.TabIndex = 111
        Me.Lbl22Tai_2.Text = "B"
        '
        'Lbl22Tai_4
        '
        Me.Lbl22Tai_4.AutoSize = True
        Me.Lbl22Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl22Tai_4.Name = "Lbl22Tai_4"
        Me.Lbl22Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Tai_4.TabIndex = 108
        Me.Lbl22Tai_4.Text = "B"
        '
        'Lbl22Kate_3
        '
        Me.Lbl22Kate_3.AutoSize = True
        Me.Lbl22Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl22Kate_3.Name = "Lbl22Kate_3"
        Me.Lbl22Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kate_3.TabIndex = 112
        Me.Lbl22Kate_3.Text = "B"
        '
        'Lbl22Tai_3
        '
        Me.Lbl22Tai_3.AutoSize = True
        Me.Lbl22Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl22Tai_3.Name = "Lbl22Tai_3"
        Me.Lbl22Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Tai_3.TabIndex = 107
        Me.Lbl22Tai_3.Text = "B"
        '
        'Lbl22Tai_1
        '
        Me.Lbl22Tai_1.AutoSize = True
        Me.Lbl22Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl22Tai_1.Name = "Lbl22Tai_1"
        Me.Lbl22Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Tai_1.TabIndex = 109
        Me.Lbl22Tai_1.Text = "B"
        '
        'Lbl22Zu_4
        '
        Me.Lbl22Zu_4.AutoSize = True
        Me.Lbl22Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl22Zu_4.Name = "Lbl22Zu_4"
        Me.Lbl22Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Zu_4.TabIndex = 104
        Me.Lbl22Zu_4.Text = "B"
        '
        'Lbl22Kate_4
        '
        Me.Lbl22Kate_4.AutoSize = True
        Me.Lbl22Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl22Kate_4.Name = "Lbl22Kate_4"
        Me.Lbl22Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kate_4.TabIndex = 105
        Me.Lbl22Kate_4.Text = "B"
        '
        'Lbl22Kate_2
        '
        Me.Lbl22Kate_2.AutoSize = True
        Me.Lbl22Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl22Kate_2.Name = "Lbl22Kate_2"
        Me.Lbl22Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kate_2.TabIndex = 110
        Me.Lbl22Kate_2.Text = "B"
        '
        'Lbl22Kate_1
        '
        Me.Lbl22Kate_1.AutoSize = True
        Me.Lbl22Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl22Kate_1.Name = "Lbl22Kate_1"
        Me.Lbl22Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kate_1.TabIndex = 106
        Me.Lbl22Kate_1.Text = "B"
        '
        'Lbl22Zu_3
        '
        Me.Lbl22Zu_3.AutoSize = True
        Me.Lbl22Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl22Zu_3.Name = "Lbl22Zu_3"
        Me.Lbl22Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Zu_3.TabIndex = 103
        Me.Lbl22Zu_3.Text = "B"
        '
        'Lbl22Zu_2
        '
        Me.Lbl22Zu_2.AutoSize = True
        Me.Lbl22Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl22Zu_2.Name = "Lbl22Zu_2"
        Me.Lbl22Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Zu_2.TabIndex = 102
        Me.Lbl22Zu_2.Text = "B"
        '
        'Lbl22Zu_1
        '
        Me.Lbl22Zu_1.AutoSize = True
        Me.Lbl22Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl22Zu_1.Name = "Lbl22Zu_1"
        Me.Lbl22Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Zu_1.TabIndex = 101
        Me.Lbl22Zu_1.Text = "B"
        '
        'Lbl22On_4
        '
        Me.Lbl22On_4.AutoSize = True
        Me.Lbl22On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl22On_4.Name = "Lbl22On_4"
        Me.Lbl22On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22On_4.TabIndex = 100
        Me.Lbl22On_4.Text = "B"
        '
        'Lbl22On_3
        '
        Me.Lbl22On_3.AutoSize = True
        Me.Lbl22On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl22On_3.Name = "Lbl22On_3"
        Me.Lbl22On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22On_3.TabIndex = 40
        Me.Lbl22On_3.Text = "B"
        '
        'Lbl22Sei_3
        '
        Me.Lbl22Sei_3.AutoSize = True
        Me.Lbl22Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl22Sei_3.Name = "Lbl22Sei_3"
        Me.Lbl22Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sei_3.TabIndex = 41
        Me.Lbl22Sei_3.Text = "B"
        '
        'Lbl22On_2
        '
        Me.Lbl22On_2.AutoSize = True
        Me.Lbl22On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl22On_2.Name = "Lbl22On_2"
        Me.Lbl22On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22On_2.TabIndex = 35
        Me.Lbl22On_2.Text = "B"
        '
        'Lbl22Rika_4
        '
        Me.Lbl22Rika_4.AutoSize = True
        Me.Lbl22Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl22Rika_4.Name = "Lbl22Rika_4"
        Me.Lbl22Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Rika_4.TabIndex = 29
        Me.Lbl22Rika_4.Text = "B"
        '
        'Lbl22On_1
        '
        Me.Lbl22On_1.AutoSize = True
        Me.Lbl22On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl22On_1.Name = "Lbl22On_1"
        Me.Lbl22On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22On_1.TabIndex = 30
        Me.Lbl22On_1.Text = "B"
        '
        'Lbl22Sei_2
        '
        Me.Lbl22Sei_2.AutoSize = True
        Me.Lbl22Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl22Sei_2.Name = "Lbl22Sei_2"
        Me.Lbl22Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sei_2.TabIndex = 37
        Me.Lbl22Sei_2.Text = "B"
        '
        'Lbl22Sei_1
        '
        Me.Lbl22Sei_1.AutoSize = True
        Me.Lbl22Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl22Sei_1.Name = "Lbl22Sei_1"
        Me.Lbl22Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sei_1.TabIndex = 32
        Me.Lbl22Sei_1.Text = "B"
        '
        'Lbl22Rika_3
        '
        Me.Lbl22Rika_3.AutoSize = True
        Me.Lbl22Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl22Rika_3.Name = "Lbl22Rika_3"
        Me.Lbl22Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Rika_3.TabIndex = 28
        Me.Lbl22Rika_3.Text = "B"
        '
        'Lbl22San_4
        '
        Me.Lbl22San_4.AutoSize = True
        Me.Lbl22San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl22San_4.Name = "Lbl22San_4"
        Me.Lbl22San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22San_4.TabIndex = 28
        Me.Lbl22San_4.Text = "B"
        '
        'Lbl22Rika_2
        '
        Me.Lbl22Rika_2.AutoSize = True
        Me.Lbl22Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl22Rika_2.Name = "Lbl22Rika_2"
        Me.Lbl22Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Rika_2.TabIndex = 27
        Me.Lbl22Rika_2.Text = "B"
        '
        'Lbl22San_1
        '
        Me.Lbl22San_1.AutoSize = True
        Me.Lbl22San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl22San_1.Name = "Lbl22San_1"
        Me.Lbl22San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22San_1.TabIndex = 28
        Me.Lbl22San_1.Text = "B"
        '
        'Lbl22Rika_1
        '
        Me.Lbl22Rika_1.AutoSize = True
        Me.Lbl22Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl22Rika_1.Name = "Lbl22Rika_1"
        Me.Lbl22Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Rika_1.TabIndex = 26
        Me.Lbl22Rika_1.Text = "B"
        '
        'Lbl22San_3
        '
        Me.Lbl22San_3.AutoSize = True
        Me.Lbl22San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl22San_3.Name = "Lbl22San_3"
        Me.Lbl22San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22San_3.TabIndex = 27
        Me.Lbl22San_3.Text = "B"
        '
        'Lbl22Sya_2
        '
        Me.Lbl22Sya_2.AutoSize = True
        Me.Lbl22Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl22Sya_2.Name = "Lbl22Sya_2"
        Me.Lbl22Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sya_2.TabIndex = 28
        Me.Lbl22Sya_2.Text = "B"
        '
        'Lbl22San_2
        '
        Me.Lbl22San_2.AutoSize = True
        Me.Lbl22San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl22San_2.Name = "Lbl22San_2"
        Me.Lbl22San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22San_2.TabIndex = 26
        Me.Lbl22San_2.Text = "B"
        '
        'Lbl22Sya_4
        '
        Me.Lbl22Sya_4.AutoSize = True
        Me.Lbl22Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl22Sya_4.Name = "Lbl22Sya_4"
        Me.Lbl22Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sya_4.TabIndex = 27
        Me.Lbl22Sya_4.Text = "B"
        '
        'Lbl22Koku_4
        '
        Me.Lbl22Koku_4.AutoSize = True
        Me.Lbl22Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl22Koku_4.Name = "Lbl22Koku_4"
        Me.Lbl22Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Koku_4.TabIndex = 25
        Me.Lbl22Koku_4.Text = "B"
        '
        'Lbl22Sya_3
        '
        Me.Lbl22Sya_3.AutoSize = True
        Me.Lbl22Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl22Sya_3.Name = "Lbl22Sya_3"
        Me.Lbl22Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sya_3.TabIndex = 26
        Me.Lbl22Sya_3.Text = "B"
        '
        'Lbl22Sya_1
        '
        Me.Lbl22Sya_1.AutoSize = True
        Me.Lbl22Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl22Sya_1.Name = "Lbl22Sya_1"
        Me.Lbl22Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Sya_1.TabIndex = 27
        Me.Lbl22Sya_1.Text = "B"
        '
        'Name22
        '
        Me.Name22.AutoSize = True
        Me.Name22.Location = New System.Drawing.Point(3, 6)
        Me.Name22.Name = "Name22"
        Me.Name22.Size = New System.Drawing.Size(46, 12)
        Me.Name22.TabIndex = 12
        Me.Name22.Text = "Name22"
        '
        'Lbl22Koku_5
        '
        Me.Lbl22Koku_5.AutoSize = True
        Me.Lbl22Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl22Koku_5.Name = "Lbl22Koku_5"
        Me.Lbl22Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Koku_5.TabIndex = 26
        Me.Lbl22Koku_5.Text = "B"
        '
        'Lbl22Koku_3
        '
        Me.Lbl22Koku_3.AutoSize = True
        Me.Lbl22Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl22Koku_3.Name = "Lbl22Koku_3"
        Me.Lbl22Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Koku_3.TabIndex = 24
        Me.Lbl22Koku_3.Text = "B"
        '
        'Lbl22Koku_2
        '
        Me.Lbl22Koku_2.AutoSize = True
        Me.Lbl22Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl22Koku_2.Name = "Lbl22Koku_2"
        Me.Lbl22Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Koku_2.TabIndex = 16
        Me.Lbl22Koku_2.Text = "B"
        '
        'Lbl22Koku_1
        '
        Me.Lbl22Koku_1.AutoSize = True
        Me.Lbl22Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl22Koku_1.Name = "Lbl22Koku_1"
        Me.Lbl22Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Koku_1.TabIndex = 14
        Me.Lbl22Koku_1.Text = "B"
        '
        'P_Name4
        '
        Me.P_Name4.Controls.Add(Me.Lbl4Tai_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Tai_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Kate_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Tai_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Tai_1)
        Me.P_Name4.Controls.Add(Me.Lbl4Zu_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Kate_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Kate_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Kate_1)
        Me.P_Name4.Controls.Add(Me.Lbl4Zu_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Zu_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Zu_1)
        Me.P_Name4.Controls.Add(Me.Lbl4On_4)
        Me.P_Name4.Controls.Add(Me.Lbl4On_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Sei_3)
        Me.P_Name4.Controls.Add(Me.Lbl4On_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Rika_4)
        Me.P_Name4.Controls.Add(Me.Lbl4On_1)
        Me.P_Name4.Controls.Add(Me.Lbl4Sei_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Sei_1)
        Me.P_Name4.Controls.Add(Me.Lbl4Rika_3)
        Me.P_Name4.Controls.Add(Me.Lbl4San_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Rika_2)
        Me.P_Name4.Controls.Add(Me.Lbl4San_1)
        Me.P_Name4.Controls.Add(Me.Lbl4Rika_1)
        Me.P_Name4.Controls.Add(Me.Lbl4San_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Sya_2)
        Me.P_Name4.Controls.Add(Me.Lbl4San_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Sya_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Koku_4)
        Me.P_Name4.Controls.Add(Me.Lbl4Sya_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Sya_1)
        Me.P_Name4.Controls.Add(Me.Name4)
        Me.P_Name4.Controls.Add(Me.Lbl4Koku_5)
        Me.P_Name4.Controls.Add(Me.Lbl4Koku_3)
        Me.P_Name4.Controls.Add(Me.Lbl4Koku_2)
        Me.P_Name4.Controls.Add(Me.Lbl4Koku_1)
        Me.P_Name4.Location = New System.Drawing.Point(2, 87)
        Me.P_Name4.Name = "P_Name4"
        Me.P_Name4.Size = New System.Drawing.Size(960, 21)
    End Sub

End Class
