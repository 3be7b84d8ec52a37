Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Lbl2On_3
        '
        Me.Lbl2On_3.Name = "Lbl2On_3"
        Me.Lbl2On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2On_3.TabIndex = 40
        Me.Lbl2On_3.Text = "B"
        '
        'Lbl2Sei_3
        '
        Me.Lbl2Sei_3.AutoSize = True
        Me.Lbl2Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl2Sei_3.Name = "Lbl2Sei_3"
        Me.Lbl2Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sei_3.TabIndex = 41
        Me.Lbl2Sei_3.Text = "B"
        '
        'Lbl2On_2
        '
        Me.Lbl2On_2.AutoSize = True
        Me.Lbl2On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl2On_2.Name = "Lbl2On_2"
        Me.Lbl2On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2On_2.TabIndex = 35
        Me.Lbl2On_2.Text = "B"
        '
        'Lbl2Rika_4
        '
        Me.Lbl2Rika_4.AutoSize = True
        Me.Lbl2Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl2Rika_4.Name = "Lbl2Rika_4"
        Me.Lbl2Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Rika_4.TabIndex = 29
        Me.Lbl2Rika_4.Text = "B"
        '
        'Lbl2On_1
        '
        Me.Lbl2On_1.AutoSize = True
        Me.Lbl2On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl2On_1.Name = "Lbl2On_1"
        Me.Lbl2On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2On_1.TabIndex = 30
        Me.Lbl2On_1.Text = "B"
        '
        'Lbl2Sei_2
        '
        Me.Lbl2Sei_2.AutoSize = True
        Me.Lbl2Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl2Sei_2.Name = "Lbl2Sei_2"
        Me.Lbl2Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sei_2.TabIndex = 37
        Me.Lbl2Sei_2.Text = "B"
        '
        'Lbl2Sei_1
        '
        Me.Lbl2Sei_1.AutoSize = True
        Me.Lbl2Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl2Sei_1.Name = "Lbl2Sei_1"
        Me.Lbl2Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sei_1.TabIndex = 32
        Me.Lbl2Sei_1.Text = "B"
        '
        'Lbl2Rika_3
        '
        Me.Lbl2Rika_3.AutoSize = True
        Me.Lbl2Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl2Rika_3.Name = "Lbl2Rika_3"
        Me.Lbl2Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Rika_3.TabIndex = 28
        Me.Lbl2Rika_3.Text = "B"
        '
        'Lbl2San_4
        '
        Me.Lbl2San_4.AutoSize = True
        Me.Lbl2San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl2San_4.Name = "Lbl2San_4"
        Me.Lbl2San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2San_4.TabIndex = 28
        Me.Lbl2San_4.Text = "B"
        '
        'Lbl2Rika_2
        '
        Me.Lbl2Rika_2.AutoSize = True
        Me.Lbl2Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl2Rika_2.Name = "Lbl2Rika_2"
        Me.Lbl2Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Rika_2.TabIndex = 27
        Me.Lbl2Rika_2.Text = "B"
        '
        'Lbl2San_1
        '
        Me.Lbl2San_1.AutoSize = True
        Me.Lbl2San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl2San_1.Name = "Lbl2San_1"
        Me.Lbl2San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2San_1.TabIndex = 28
        Me.Lbl2San_1.Text = "B"
        '
        'Lbl2Rika_1
        '
        Me.Lbl2Rika_1.AutoSize = True
        Me.Lbl2Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl2Rika_1.Name = "Lbl2Rika_1"
        Me.Lbl2Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Rika_1.TabIndex = 26
        Me.Lbl2Rika_1.Text = "B"
        '
        'Lbl2San_3
        '
        Me.Lbl2San_3.AutoSize = True
        Me.Lbl2San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl2San_3.Name = "Lbl2San_3"
        Me.Lbl2San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2San_3.TabIndex = 27
        Me.Lbl2San_3.Text = "B"
        '
        'Lbl2Sya_2
        '
        Me.Lbl2Sya_2.AutoSize = True
        Me.Lbl2Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl2Sya_2.Name = "Lbl2Sya_2"
        Me.Lbl2Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sya_2.TabIndex = 28
        Me.Lbl2Sya_2.Text = "B"
        '
        'Lbl2San_2
        '
        Me.Lbl2San_2.AutoSize = True
        Me.Lbl2San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl2San_2.Name = "Lbl2San_2"
        Me.Lbl2San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2San_2.TabIndex = 26
        Me.Lbl2San_2.Text = "B"
        '
        'Lbl2Sya_4
        '
        Me.Lbl2Sya_4.AutoSize = True
        Me.Lbl2Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl2Sya_4.Name = "Lbl2Sya_4"
        Me.Lbl2Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sya_4.TabIndex = 27
        Me.Lbl2Sya_4.Text = "B"
        '
        'Lbl2Koku_4
        '
        Me.Lbl2Koku_4.AutoSize = True
        Me.Lbl2Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl2Koku_4.Name = "Lbl2Koku_4"
        Me.Lbl2Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Koku_4.TabIndex = 25
        Me.Lbl2Koku_4.Text = "B"
        '
        'Lbl2Sya_3
        '
        Me.Lbl2Sya_3.AutoSize = True
        Me.Lbl2Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl2Sya_3.Name = "Lbl2Sya_3"
        Me.Lbl2Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sya_3.TabIndex = 26
        Me.Lbl2Sya_3.Text = "B"
        '
        'Lbl2Sya_1
        '
        Me.Lbl2Sya_1.AutoSize = True
        Me.Lbl2Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl2Sya_1.Name = "Lbl2Sya_1"
        Me.Lbl2Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Sya_1.TabIndex = 27
        Me.Lbl2Sya_1.Text = "B"
        '
        'Name2
        '
        Me.Name2.AutoSize = True
        Me.Name2.Location = New System.Drawing.Point(3, 6)
        Me.Name2.Name = "Name2"
        Me.Name2.Size = New System.Drawing.Size(40, 12)
        Me.Name2.TabIndex = 12
        Me.Name2.Text = "Name2"
        '
        'Lbl2Koku_5
        '
        Me.Lbl2Koku_5.AutoSize = True
        Me.Lbl2Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl2Koku_5.Name = "Lbl2Koku_5"
        Me.Lbl2Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Koku_5.TabIndex = 26
        Me.Lbl2Koku_5.Text = "B"
        '
        'Lbl2Koku_3
        '
        Me.Lbl2Koku_3.AutoSize = True
        Me.Lbl2Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl2Koku_3.Name = "Lbl2Koku_3"
        Me.Lbl2Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Koku_3.TabIndex = 24
        Me.Lbl2Koku_3.Text = "B"
        '
        'Lbl2Koku_2
        '
        Me.Lbl2Koku_2.AutoSize = True
        Me.Lbl2Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl2Koku_2.Name = "Lbl2Koku_2"
        Me.Lbl2Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Koku_2.TabIndex = 16
        Me.Lbl2Koku_2.Text = "B"
        '
        'Lbl2Koku_1
        '
        Me.Lbl2Koku_1.AutoSize = True
        Me.Lbl2Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl2Koku_1.Name = "Lbl2Koku_1"
        Me.Lbl2Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Koku_1.TabIndex = 14
        Me.Lbl2Koku_1.Text = "B"
        '
        'P_Name26
        '
        Me.P_Name26.Controls.Add(Me.Lbl26Tai_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Tai_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Kate_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Tai_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Tai_1)
        Me.P_Name26.Controls.Add(Me.Lbl26Zu_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Kate_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Kate_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Kate_1)
        Me.P_Name26.Controls.Add(Me.Lbl26Zu_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Zu_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Zu_1)
        Me.P_Name26.Controls.Add(Me.Lbl26On_4)
        Me.P_Name26.Controls.Add(Me.Lbl26On_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Sei_3)
        Me.P_Name26.Controls.Add(Me.Lbl26On_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Rika_4)
        Me.P_Name26.Controls.Add(Me.Lbl26On_1)
        Me.P_Name26.Controls.Add(Me.Lbl26Sei_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Sei_1)
        Me.P_Name26.Controls.Add(Me.Lbl26Rika_3)
        Me.P_Name26.Controls.Add(Me.Lbl26San_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Rika_2)
        Me.P_Name26.Controls.Add(Me.Lbl26San_1)
        Me.P_Name26.Controls.Add(Me.Lbl26Rika_1)
        Me.P_Name26.Controls.Add(Me.Lbl26San_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Sya_2)
        Me.P_Name26.Controls.Add(Me.Lbl26San_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Sya_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Koku_4)
        Me.P_Name26.Controls.Add(Me.Lbl26Sya_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Sya_1)
        Me.P_Name26.Controls.Add(Me.Name26)
        Me.P_Name26.Controls.Add(Me.Lbl26Koku_5)
        Me.P_Name26.Controls.Add(Me.Lbl26Koku_3)
        Me.P_Name26.Controls.Add(Me.Lbl26Koku_2)
        Me.P_Name26.Controls.Add(Me.Lbl26Koku_1)
        Me.P_Name26.Location = New System.Drawing.Point(2, 684)
        Me.P_Name26.Name = "P_Name26"
        Me.P_Name26.Size = New System.Drawing.Size(960, 21)
        Me.P_Name26.TabIndex = 76
        '
        'Lbl26Tai_2
        '
        Me.Lbl26Tai_2.AutoSize = True
        Me.Lbl26Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl26Tai_2.Name = "Lbl26Tai_2"
        Me.Lbl26Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Tai_2.TabIndex = 112
        Me.Lbl26Tai_2.Text = "B"
        '
        'Lbl26Tai_4
        '
        Me.Lbl26Tai_4.AutoSize = True
        Me.Lbl26Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl26Tai_4.Name = "Lbl26Tai_4"
        Me.Lbl26Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Tai_4.TabIndex = 109
        Me.Lbl26Tai_4.Text = "B"
        '
        'Lbl26Kate_3
        '
        Me.Lbl26Kate_3.AutoSize = True
        Me.Lbl26Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl26Kate_3.Name = "Lbl26Kate_3"
        Me.Lbl26Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kate_3.TabIndex = 113
        Me.Lbl26Kate_3.Text = "B"
        '
        'Lbl26Tai_3
        '
        Me.Lbl26Tai_3.AutoSize = True
        Me.Lbl26Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl26Tai_3.Name = "Lbl26Tai_3"
        Me.Lbl26Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Tai_3.TabIndex = 108
        Me.Lbl26Tai_3.Text = "B"
        '
        'Lbl26Tai_1
        '
        Me.Lbl26Tai_1.AutoSize = True
        Me.Lbl26Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl26Tai_1.Name = "Lbl26Tai_1"
        Me.Lbl26Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Tai_1.TabIndex = 110
        Me.Lbl26Tai_1.Text = "B"
        '
        'Lbl26Zu_4
        '
        Me.Lbl26Zu_4.AutoSize = True
        Me.Lbl26Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl26Zu_4.Name = "Lbl26Zu_4"
        Me.Lbl26Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Zu_4.TabIndex = 105
        Me.Lbl26Zu_4.Text = "B"
        '
        'Lbl26Kate_4
        '
        Me.Lbl26Kate_4.AutoSize = True
        Me.Lbl26Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl26Kate_4.Name = "Lbl26Kate_4"
        Me.Lbl26Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kate_4.TabIndex = 106
        Me.Lbl26Kate_4.Text = "B"
        '
        'Lbl26Kate_2
        '
        Me.Lbl26Kate_2.AutoSize = True
        Me.Lbl26Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl26Kate_2.Name = "Lbl26Kate_2"
        Me.Lbl26Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kate_2.TabIndex = 111
        Me.Lbl26Kate_2.Text = "B"
        '
        'Lbl26Kate_1
        '
        Me.Lbl26Kate_1.AutoSize = True
        Me.Lbl26Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl26Kate_1.Name = "Lbl26Kate_1"
        Me.Lbl26Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kate_1.TabIndex = 107
        Me.Lbl26Kate_1.Text = "B"
        '
        'Lbl26Zu_3
        '
        Me.Lbl26Zu_3.AutoSize = True
        Me.Lbl26Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl26Zu_3.Name = "Lbl26Zu_3"
        Me.Lbl26Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Zu_3.TabIndex = 104
        Me.Lbl26Zu_3.Text = "B"
        '
        'Lbl26Zu_2
        '
        Me.Lbl26Zu_2.AutoSize = True
        Me.Lbl26Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl26Zu_2.Name = "Lbl26Zu_2"
        Me.Lbl26Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Zu_2.TabIndex = 103
        Me.Lbl26Zu_2.Text = "B"
        '
        'Lbl26Zu_1
        '
        Me.Lbl26Zu_1.AutoSize = True
        Me.Lbl26Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl26Zu_1.Name = "Lbl26Zu_1"
        Me.Lbl26Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Zu_1.TabIndex = 102
        Me.Lbl26Zu_1.Text = "B"
        '
        'Lbl26On_4
        '
        Me.Lbl26On_4.AutoSize = True
        Me.Lbl26On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl26On_4.Name = "Lbl26On_4"
        Me.Lbl26On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26On_4.TabIndex = 101
        Me.Lbl26On_4.Text = "B"
        '
        'Lbl26On_3
        '
        Me.Lbl26On_3.AutoSize = True
        Me.Lbl26On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl26On_3.Name = "Lbl26On_3"
        Me.Lbl26On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26On_3.TabIndex = 40
        Me.Lbl26On_3.Text = "B"
        '
        'Lbl26Sei_3
        '
        Me.Lbl26Sei_3.AutoSize = True
        Me.Lbl26Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl26Sei_3.Name = "Lbl26Sei_3"
        Me.Lbl26Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sei_3.TabIndex = 41
        Me.Lbl26Sei_3.Text = "B"
        '
        'Lbl26On_2
        '
        Me.Lbl26On_2.AutoSize = True
        Me.Lbl26On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl26On_2.Name = "Lbl26On_2"
        Me.Lbl26On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26On_2.TabIndex = 35
        Me.Lbl26On_2.Text = "B"
        '
        'Lbl26Rika_4
        '
        Me.Lbl26Rika_4.AutoSize = True
        Me.Lbl26Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl26Rika_4.Name = "Lbl26Rika_4"
        Me.Lbl26Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Rika_4.TabIndex = 29
        Me.Lbl26Rika_4.Text = "B"
        '
        'Lbl26On_1
        '
        Me.Lbl26On_1.AutoSize = True
        Me.Lbl26On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl26On_1.Name = "Lbl26On_1"
        Me.Lbl26On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26On_1.TabIndex = 30
        Me.Lbl26On_1.Text = "B"
        '
        'Lbl26Sei_2
        '
        Me.Lbl26Sei_2.AutoSize = True
        Me.Lbl26Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl26Sei_2.Name = "Lbl26Sei_2"
        Me.Lbl26Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sei_2.TabIndex = 37
        Me.Lbl26Sei_2.Text = "B"
        '
        'Lbl26Sei_1
        '
        Me.Lbl26Sei_1.AutoSize = True
        Me.Lbl26Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl26Sei_1.Name = "Lbl26Sei_1"
        Me.Lbl26Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sei_1.TabIndex = 32
        Me.Lbl26Sei_1.Text = "B"
        '
        'Lbl26Rika_3
        '
        Me.Lbl26Rika_3.AutoSize = True
        Me.Lbl26Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl26Rika_3.Name = "Lbl26Rika_3"
        Me.Lbl26Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Rika_3.TabIndex = 28
        Me.Lbl26Rika_3.Text = "B"
        '
        'Lbl26San_4
        '
        Me.Lbl26San_4.AutoSize = True
        Me.Lbl26San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl26San_4.Name = "Lbl26San_4"
        Me.Lbl26San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26San_4.TabIndex = 28
        Me.Lbl26San_4.Text = "B"
        '
        'Lbl26Rika_2
        '
        Me.Lbl26Rika_2.AutoSize = True
        Me.Lbl26Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl26Rika_2.Name = "Lbl26Rika_2"
        Me.Lbl26Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Rika_2.TabIndex = 27
        Me.Lbl26Rika_2.Text = "B"
        '
        'Lbl26San_1
        '
        Me.Lbl26San_1.AutoSize = True
        Me.Lbl26San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl26San_1.Name = "Lbl26San_1"
        Me.Lbl26San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26San_1.TabIndex = 28
        Me.Lbl26San_1.Text = "B"
        '
        'Lbl26Rika_1
        '
        Me.Lbl26Rika_1.AutoSize = True
        Me.Lbl26Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl26Rika_1.Name = "Lbl26Rika_1"
        Me.Lbl26Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Rika_1.TabIndex = 26
        Me.Lbl26Rika_1.Text = "B"
        '
        'Lbl26San_3
        '
        Me.Lbl26San_3.AutoSize = True
        Me.Lbl26San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl26San_3.Name = "Lbl26San_3"
        Me.Lbl26San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26San_3.TabIndex = 27
        Me.Lbl26San_3.Text = "B"
        '
        'Lbl26Sya_2
        '
        Me.Lbl26Sya_2.AutoSize = True
        Me.Lbl26Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl26Sya_2.Name = "Lbl26Sya_2"
        Me.Lbl26Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sya_2.TabIndex = 28
        Me.Lbl26Sya_2.Text = "B"
        '
        'Lbl26San_2
        '
        Me.Lbl26San_2.AutoSize = True
        Me.Lbl26San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl26San_2.Name = "Lbl26San_2"
        Me.Lbl26San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26San_2.TabIndex = 26
        Me.Lbl26San_2.Text = "B"
        '
        'Lbl26Sya_4
        '
        Me.Lbl26Sya_4.AutoSize = True
        Me.Lbl26Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl26Sya_4.Name = "Lbl26Sya_4"
        Me.Lbl26Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sya_4.TabIndex = 27
        Me.Lbl26Sya_4.Text = "B"
        '
        'Lbl26Koku_4
        '
        Me.Lbl26Koku_4.AutoSize = True
        Me.Lbl26Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl26Koku_4.Name = "Lbl26Koku_4"
        Me.Lbl26Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Koku_4.TabIndex = 25
        Me.Lbl26Koku_4.Text = "B"
        '
        'Lbl26Sya_3
        '
        Me.Lbl26Sya_3.AutoSize = True
        Me.Lbl26Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl26Sya_3.Name = "Lbl26Sya_3"
        Me.Lbl26Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sya_3.TabIndex = 26
        Me.Lbl26Sya_3.Text = "B"
        '
        'Lbl26Sya_1
        '
        Me.Lbl26Sya_1.AutoSize = True
        Me.Lbl26Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl26Sya_1.Name = "Lbl26Sya_1"
        Me.Lbl26Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Sya_1.TabIndex = 27
        Me.Lbl26Sya_1.Text = "B"
        '
        'Name26
        '
        Me.Name26.AutoSize = True
        Me.Name26.Location = New System.Drawing.Point(3, 6)
        Me.Name26.Name = "Name26"
        Me.Name26.Size = New System.Drawing.Size(46, 12)
        Me.Name26.TabIndex = 12
        Me.Name26.Text = "Name26"
        '
        'Lbl26Koku_5
        '
        Me.Lbl26Koku_5.AutoSize = True
        Me.Lbl26Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl26Koku_5.Name = "Lbl26Koku_5"
        Me.Lbl26Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Koku_5.TabIndex = 26
        Me.Lbl26Koku_5.Text = "B"
        '
        'Lbl26Koku_3
        '
        Me.Lbl26Koku_3.AutoSize = True
        Me.Lbl26Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl26Koku_3.Name = "Lbl26Koku_3"
        Me.Lbl26Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Koku_3.TabIndex = 24
        Me.Lbl26Koku_3.Text = "B"
        '
        'Lbl26Koku_2
        '
        Me.Lbl26Koku_2.AutoSize = True
        Me.Lbl26Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl26Koku_2.Name = "Lbl26Koku_2"
        Me.Lbl26Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Koku_2.TabIndex = 16
        Me.Lbl26Koku_2.Text = "B"
        '
        'Lbl26Koku_1
        '
        Me.Lbl26Koku_1.AutoSize = True
        Me.Lbl26Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl26Koku_1.Name = "Lbl26Koku_1"
        Me.Lbl26Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Koku_1.TabIndex = 14
        Me.Lbl26Koku_1.Text = "B"
        '
        'P_Name23
        '
        Me.P_Name23.Controls.Add(Me.Lbl23Tai_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Tai_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Kate_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Tai_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Tai_1)
        Me.P_Name23.Controls.Add(Me.Lbl23Zu_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Kate_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Kate_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Kate_1)
        Me.P_Name23.Controls.Add(Me.Lbl23Zu_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Zu_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Zu_1)
        Me.P_Name23.Controls.Add(Me.Lbl23On_4)
        Me.P_Name23.Controls.Add(Me.Lbl23On_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Sei_3)
        Me.P_Name23.Controls.Add(Me.Lbl23On_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Rika_4)
        Me.P_Name23.Controls.Add(Me.Lbl23On_1)
        Me.P_Name23.Controls.Add(Me.Lbl23Sei_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Sei_1)
        Me.P_Name23.Controls.Add(Me.Lbl23Rika_3)
        Me.P_Name23.Controls.Add(Me.Lbl23San_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Rika_2)
        Me.P_Name23.Controls.Add(Me.Lbl23San_1)
        Me.P_Name23.Controls.Add(Me.Lbl23Rika_1)
        Me.P_Name23.Controls.Add(Me.Lbl23San_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Sya_2)
        Me.P_Name23.Controls.Add(Me.Lbl23San_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Sya_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Koku_4)
        Me.P_Name23.Controls.Add(Me.Lbl23Sya_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Sya_1)
        Me.P_Name23.Controls.Add(Me.Name23)
        Me.P_Name23.Controls.Add(Me.Lbl23Koku_5)
        Me.P_Name23.Controls.Add(Me.Lbl23Koku_3)
        Me.P_Name23.Controls.Add(Me.Lbl23Koku_2)
        Me.P_Name23.Controls.Add(Me.Lbl23Koku_1)
        Me.P_Name23.Location = New System.Drawing.Point(2, 603)
        Me.P_Name23.Name = "P_Name23"
        Me.P_Name23.Size = New System.Drawing.Size(960, 21)
        Me.P_Name23.TabIndex = 78
        '
        'Lbl23Tai_2
        '
        Me.Lbl23Tai_2.AutoSize = True
        Me.Lbl23Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl23Tai_2.Name = "Lbl23Tai_2"
        Me.Lbl23Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Tai_2.TabIndex = 111
        Me.Lbl23Tai_2.Text = "B"
        '
        'Lbl23Tai_4
        '
        Me.Lbl23Tai_4.AutoSize = True
        Me.Lbl23Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl23Tai_4.Name = "Lbl23Tai_4"
        Me.Lbl23Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Tai_4.TabIndex = 108
        Me.Lbl23Tai_4.Text = "B"
        '
        'Lbl23Kate_3
        '
        Me.Lbl23Kate_3.AutoSize = True
        Me.Lbl23Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl23Kate_3.Name = "Lbl23Kate_3"
        Me.Lbl23Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kate_3.TabIndex = 112
        Me.Lbl23Kate_3.Text = "B"
        '
        'Lbl23Tai_3
        '
        Me.Lbl23Tai_3.AutoSize = True
        Me.Lbl23Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl23Tai_3.Name = "Lbl23Tai_3"
        Me.Lbl23Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Tai_3.TabIndex = 107
        Me.Lbl23Tai_3.Text = "B"
        '
        'Lbl23Tai_1
        '
        Me.Lbl23Tai_1.AutoSize = True
        Me.Lbl23Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl23Tai_1.Name = "Lbl23Tai_1"
        Me.Lbl23Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Tai_1.TabIndex = 109
        Me.Lbl23Tai_1.Text = "B"
        '
        'Lbl23Zu_4
        '
        Me.Lbl23Zu_4.AutoSize = True
        Me.Lbl23Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl23Zu_4.Name = "Lbl23Zu_4"
        Me.Lbl23Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Zu_4.TabIndex = 104
        Me.Lbl23Zu_4.Text = "B"
        '
        'Lbl23Kate_4
        '
        Me.Lbl23Kate_4.AutoSize = True
        Me.Lbl23Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl23Kate_4.Name = "Lbl23Kate_4"
        Me.Lbl23Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kate_4.TabIndex = 105
        Me.Lbl23Kate_4.Text = "B"
        '
        'Lbl23Kate_2
        '
        Me.Lbl23Kate_2.AutoSize = True
        Me.Lbl23Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl23Kate_2.Name = "Lbl23Kate_2"
        Me.Lbl23Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kate_2.TabIndex = 110
        Me.Lbl23Kate_2.Text = "B"
        '
        'Lbl23Kate_1
        '
        Me.Lbl23Kate_1.AutoSize = True
        Me.Lbl23Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl23Kate_1.Name = "Lbl23Kate_1"
        Me.Lbl23Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kate_1.TabIndex = 106
        Me.Lbl23Kate_1.Text = "B"
        '
        'Lbl23Zu_3
        '
        Me.Lbl23Zu_3.AutoSize = True
        Me.Lbl23Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl23Zu_3.Name = "Lbl23Zu_3"
        Me.Lbl23Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Zu_3.TabIndex = 103
        Me.Lbl23Zu_3.Text = "B"
        '
        'Lbl23Zu_2
        '
        Me.Lbl23Zu_2.AutoSize = True
        Me.Lbl23Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl23Zu_2.Name = "Lbl23Zu_2"
        Me.Lbl23Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Zu_2.TabIndex = 102
        Me.Lbl23Zu_2.Text = "B"
        '
        'Lbl23Zu_1
        '
        Me.Lbl23Zu_1.AutoSize = True
        Me.Lbl23Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl23Zu_1.Name = "Lbl23Zu_1"
        Me.Lbl23Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Zu_1.TabIndex = 101
        Me.Lbl23Zu_1.Text = "B"
        '
        'Lbl23On_4
        '
        Me.Lbl23On_4.AutoSize = True
        Me.Lbl23On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl23On_4.Name = "Lbl23On_4"
        Me.Lbl23On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23On_4.TabIndex = 100
        Me.Lbl23On_4.Text = "B"
        '
        'Lbl23On_3
        '
        Me.Lbl23On_3.AutoSize = True
        Me.Lbl23On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl23On_3.Name = "Lbl23On_3"
        Me.Lbl23On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23On_3.TabIndex = 40
        Me.Lbl23On_3.Text = "B"
        '
        'Lbl23Sei_3
        '
        Me.Lbl23Sei_3.AutoSize = True
        Me.Lbl23Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl23Sei_3.Name = "Lbl23Sei_3"
        Me.Lbl23Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sei_3.TabIndex = 41
        Me.Lbl23Sei_3.Text = "B"
        '
        'Lbl23On_2
        '
        Me.Lbl23On_2.AutoSize = True
        Me.Lbl23On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl23On_2.Name = "Lbl23On_2"
        Me.Lbl23On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23On_2.TabIndex = 35
        Me.Lbl23On_2.Text = "B"
        '
        'Lbl23Rika_4
        '
        Me.Lbl23Rika_4.AutoSize = True
        Me.Lbl23Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl23Rika_4.Name = "Lbl23Rika_4"
        Me.Lbl23Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Rika_4.TabIndex = 29
        Me.Lbl23Rika_4.Text = "B"
        '
        'Lbl23On_1
        '
        Me.Lbl23On_1.AutoSize = True
        Me.Lbl23On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl23On_1.Name = "Lbl23On_1"
        Me.Lbl23On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23On_1.TabIndex = 30
        Me.Lbl23On_1.Text = "B"
        '
        'Lbl23Sei_2
        '
        Me.Lbl23Sei_2.AutoSize = True
        Me.Lbl23Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl23Sei_2.Name = "Lbl23Sei_2"
        Me.Lbl23Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sei_2.TabIndex = 37
        Me.Lbl23Sei_2.Text = "B"
        '
        'Lbl23Sei_1
        '
        Me.Lbl23Sei_1.AutoSize = True
        Me.Lbl23Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl23Sei_1.Name = "Lbl23Sei_1"
        Me.Lbl23Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sei_1.TabIndex = 32
        Me.Lbl23Sei_1.Text = "B"
        '
        'Lbl23Rika_3
        '
        Me.Lbl23Rika_3.AutoSize = True
        Me.Lbl23Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl23Rika_3.Name = "Lbl23Rika_3"
        Me.Lbl23Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Rika_3.TabIndex = 28
        Me.Lbl23Rika_3.Text = "B"
        '
        'Lbl23San_4
        '
        Me.Lbl23San_4.AutoSize = True
        Me.Lbl23San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl23San_4.Name = "Lbl23San_4"
        Me.Lbl23San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23San_4.TabIndex = 28
        Me.Lbl23San_4.Text = "B"
        '
        'Lbl23Rika_2
        '
        Me.Lbl23Rika_2.AutoSize = True
        Me.Lbl23Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl23Rika_2.Name = "Lbl23Rika_2"
        Me.Lbl23Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Rika_2.TabIndex = 27
        Me.Lbl23Rika_2.Text = "B"
        '
        'Lbl23San_1
        '
        Me.Lbl23San_1.AutoSize = True
        Me.Lbl23San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl23San_1.Name = "Lbl23San_1"
        Me.Lbl23San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23San_1.TabIndex = 28
        Me.Lbl23San_1.Text = "B"
        '
        'Lbl23Rika_1
        '
        Me.Lbl23Rika_1.AutoSize = True
        Me.Lbl23Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl23Rika_1.Name = "Lbl23Rika_1"
        Me.Lbl23Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Rika_1.TabIndex = 26
        Me.Lbl23Rika_1.Text = "B"
        '
        'Lbl23San_3
        '
        Me.Lbl23San_3.AutoSize = True
        Me.Lbl23San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl23San_3.Name = "Lbl23San_3"
        Me.Lbl23San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23San_3.TabIndex = 27
        Me.Lbl23San_3.Text = "B"
        '
        'Lbl23Sya_2
        '
        Me.Lbl23Sya_2.AutoSize = True
        Me.Lbl23Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl23Sya_2.Name = "Lbl23Sya_2"
        Me.Lbl23Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Sya_2.TabIndex = 28
        Me.Lbl23Sya_2.Text = "B"
        '
        'Lbl23San_2
        '
        Me.Lbl23San_2.AutoSize = True
        Me.Lbl23San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl23San_2.Name = "Lbl23San_2"
    End Sub

End Class
