Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        '
        'Lbl18Tai_4
        '
        Me.Lbl18Tai_4.Name = "Lbl18Tai_4"
        Me.Lbl18Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Tai_4.TabIndex = 107
        Me.Lbl18Tai_4.Text = "B"
        '
        'Lbl18Kate_3
        '
        Me.Lbl18Kate_3.AutoSize = True
        Me.Lbl18Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl18Kate_3.Name = "Lbl18Kate_3"
        Me.Lbl18Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kate_3.TabIndex = 111
        Me.Lbl18Kate_3.Text = "B"
        '
        'Lbl18Tai_3
        '
        Me.Lbl18Tai_3.AutoSize = True
        Me.Lbl18Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl18Tai_3.Name = "Lbl18Tai_3"
        Me.Lbl18Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Tai_3.TabIndex = 106
        Me.Lbl18Tai_3.Text = "B"
        '
        'Lbl18Tai_1
        '
        Me.Lbl18Tai_1.AutoSize = True
        Me.Lbl18Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl18Tai_1.Name = "Lbl18Tai_1"
        Me.Lbl18Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Tai_1.TabIndex = 108
        Me.Lbl18Tai_1.Text = "B"
        '
        'Lbl18Zu_4
        '
        Me.Lbl18Zu_4.AutoSize = True
        Me.Lbl18Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl18Zu_4.Name = "Lbl18Zu_4"
        Me.Lbl18Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Zu_4.TabIndex = 103
        Me.Lbl18Zu_4.Text = "B"
        '
        'Lbl18Kate_4
        '
        Me.Lbl18Kate_4.AutoSize = True
        Me.Lbl18Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl18Kate_4.Name = "Lbl18Kate_4"
        Me.Lbl18Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kate_4.TabIndex = 104
        Me.Lbl18Kate_4.Text = "B"
        '
        'Lbl18Kate_2
        '
        Me.Lbl18Kate_2.AutoSize = True
        Me.Lbl18Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl18Kate_2.Name = "Lbl18Kate_2"
        Me.Lbl18Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kate_2.TabIndex = 109
        Me.Lbl18Kate_2.Text = "B"
        '
        'Lbl18Kate_1
        '
        Me.Lbl18Kate_1.AutoSize = True
        Me.Lbl18Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl18Kate_1.Name = "Lbl18Kate_1"
        Me.Lbl18Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kate_1.TabIndex = 105
        Me.Lbl18Kate_1.Text = "B"
        '
        'Lbl18Zu_3
        '
        Me.Lbl18Zu_3.AutoSize = True
        Me.Lbl18Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl18Zu_3.Name = "Lbl18Zu_3"
        Me.Lbl18Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Zu_3.TabIndex = 102
        Me.Lbl18Zu_3.Text = "B"
        '
        'Lbl18Zu_2
        '
        Me.Lbl18Zu_2.AutoSize = True
        Me.Lbl18Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl18Zu_2.Name = "Lbl18Zu_2"
        Me.Lbl18Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Zu_2.TabIndex = 101
        Me.Lbl18Zu_2.Text = "B"
        '
        'Lbl18Zu_1
        '
        Me.Lbl18Zu_1.AutoSize = True
        Me.Lbl18Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl18Zu_1.Name = "Lbl18Zu_1"
        Me.Lbl18Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Zu_1.TabIndex = 100
        Me.Lbl18Zu_1.Text = "B"
        '
        'Lbl18On_4
        '
        Me.Lbl18On_4.AutoSize = True
        Me.Lbl18On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl18On_4.Name = "Lbl18On_4"
        Me.Lbl18On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18On_4.TabIndex = 99
        Me.Lbl18On_4.Text = "B"
        '
        'Lbl18On_3
        '
        Me.Lbl18On_3.AutoSize = True
        Me.Lbl18On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl18On_3.Name = "Lbl18On_3"
        Me.Lbl18On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18On_3.TabIndex = 40
        Me.Lbl18On_3.Text = "B"
        '
        'Lbl18Sei_3
        '
        Me.Lbl18Sei_3.AutoSize = True
        Me.Lbl18Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl18Sei_3.Name = "Lbl18Sei_3"
        Me.Lbl18Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sei_3.TabIndex = 41
        Me.Lbl18Sei_3.Text = "B"
        '
        'Lbl18On_2
        '
        Me.Lbl18On_2.AutoSize = True
        Me.Lbl18On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl18On_2.Name = "Lbl18On_2"
        Me.Lbl18On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18On_2.TabIndex = 35
        Me.Lbl18On_2.Text = "B"
        '
        'Lbl18Rika_4
        '
        Me.Lbl18Rika_4.AutoSize = True
        Me.Lbl18Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl18Rika_4.Name = "Lbl18Rika_4"
        Me.Lbl18Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Rika_4.TabIndex = 29
        Me.Lbl18Rika_4.Text = "B"
        '
        'Lbl18On_1
        '
        Me.Lbl18On_1.AutoSize = True
        Me.Lbl18On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl18On_1.Name = "Lbl18On_1"
        Me.Lbl18On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18On_1.TabIndex = 30
        Me.Lbl18On_1.Text = "B"
        '
        'Lbl18Sei_2
        '
        Me.Lbl18Sei_2.AutoSize = True
        Me.Lbl18Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl18Sei_2.Name = "Lbl18Sei_2"
        Me.Lbl18Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sei_2.TabIndex = 37
        Me.Lbl18Sei_2.Text = "B"
        '
        'Lbl18Sei_1
        '
        Me.Lbl18Sei_1.AutoSize = True
        Me.Lbl18Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl18Sei_1.Name = "Lbl18Sei_1"
        Me.Lbl18Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sei_1.TabIndex = 32
        Me.Lbl18Sei_1.Text = "B"
        '
        'Lbl18Rika_3
        '
        Me.Lbl18Rika_3.AutoSize = True
        Me.Lbl18Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl18Rika_3.Name = "Lbl18Rika_3"
        Me.Lbl18Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Rika_3.TabIndex = 28
        Me.Lbl18Rika_3.Text = "B"
        '
        'Lbl18San_4
        '
        Me.Lbl18San_4.AutoSize = True
        Me.Lbl18San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl18San_4.Name = "Lbl18San_4"
        Me.Lbl18San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18San_4.TabIndex = 28
        Me.Lbl18San_4.Text = "B"
        '
        'Lbl18Rika_2
        '
        Me.Lbl18Rika_2.AutoSize = True
        Me.Lbl18Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl18Rika_2.Name = "Lbl18Rika_2"
        Me.Lbl18Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Rika_2.TabIndex = 27
        Me.Lbl18Rika_2.Text = "B"
        '
        'Lbl18San_1
        '
        Me.Lbl18San_1.AutoSize = True
        Me.Lbl18San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl18San_1.Name = "Lbl18San_1"
        Me.Lbl18San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18San_1.TabIndex = 28
        Me.Lbl18San_1.Text = "B"
        '
        'Lbl18Rika_1
        '
        Me.Lbl18Rika_1.AutoSize = True
        Me.Lbl18Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl18Rika_1.Name = "Lbl18Rika_1"
        Me.Lbl18Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Rika_1.TabIndex = 26
        Me.Lbl18Rika_1.Text = "B"
        '
        'Lbl18San_3
        '
        Me.Lbl18San_3.AutoSize = True
        Me.Lbl18San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl18San_3.Name = "Lbl18San_3"
        Me.Lbl18San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18San_3.TabIndex = 27
        Me.Lbl18San_3.Text = "B"
        '
        'Lbl18Sya_2
        '
        Me.Lbl18Sya_2.AutoSize = True
        Me.Lbl18Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl18Sya_2.Name = "Lbl18Sya_2"
        Me.Lbl18Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sya_2.TabIndex = 28
        Me.Lbl18Sya_2.Text = "B"
        '
        'Lbl18San_2
        '
        Me.Lbl18San_2.AutoSize = True
        Me.Lbl18San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl18San_2.Name = "Lbl18San_2"
        Me.Lbl18San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18San_2.TabIndex = 26
        Me.Lbl18San_2.Text = "B"
        '
        'Lbl18Sya_4
        '
        Me.Lbl18Sya_4.AutoSize = True
        Me.Lbl18Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl18Sya_4.Name = "Lbl18Sya_4"
        Me.Lbl18Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sya_4.TabIndex = 27
        Me.Lbl18Sya_4.Text = "B"
        '
        'Lbl18Koku_4
        '
        Me.Lbl18Koku_4.AutoSize = True
        Me.Lbl18Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl18Koku_4.Name = "Lbl18Koku_4"
        Me.Lbl18Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Koku_4.TabIndex = 25
        Me.Lbl18Koku_4.Text = "B"
        '
        'Lbl18Sya_3
        '
        Me.Lbl18Sya_3.AutoSize = True
        Me.Lbl18Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl18Sya_3.Name = "Lbl18Sya_3"
        Me.Lbl18Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sya_3.TabIndex = 26
        Me.Lbl18Sya_3.Text = "B"
        '
        'Lbl18Sya_1
        '
        Me.Lbl18Sya_1.AutoSize = True
        Me.Lbl18Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl18Sya_1.Name = "Lbl18Sya_1"
        Me.Lbl18Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Sya_1.TabIndex = 27
        Me.Lbl18Sya_1.Text = "B"
        '
        'Name18
        '
        Me.Name18.AutoSize = True
        Me.Name18.Location = New System.Drawing.Point(3, 6)
        Me.Name18.Name = "Name18"
        Me.Name18.Size = New System.Drawing.Size(46, 12)
        Me.Name18.TabIndex = 12
        Me.Name18.Text = "Name18"
        '
        'Lbl18Koku_5
        '
        Me.Lbl18Koku_5.AutoSize = True
        Me.Lbl18Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl18Koku_5.Name = "Lbl18Koku_5"
        Me.Lbl18Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Koku_5.TabIndex = 26
        Me.Lbl18Koku_5.Text = "B"
        '
        'Lbl18Koku_3
        '
        Me.Lbl18Koku_3.AutoSize = True
        Me.Lbl18Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl18Koku_3.Name = "Lbl18Koku_3"
        Me.Lbl18Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Koku_3.TabIndex = 24
        Me.Lbl18Koku_3.Text = "B"
        '
        'Lbl18Koku_2
        '
        Me.Lbl18Koku_2.AutoSize = True
        Me.Lbl18Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl18Koku_2.Name = "Lbl18Koku_2"
        Me.Lbl18Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Koku_2.TabIndex = 16
        Me.Lbl18Koku_2.Text = "B"
        '
        'Lbl18Koku_1
        '
        Me.Lbl18Koku_1.AutoSize = True
        Me.Lbl18Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl18Koku_1.Name = "Lbl18Koku_1"
        Me.Lbl18Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Koku_1.TabIndex = 14
        Me.Lbl18Koku_1.Text = "B"
        '
        'P_Name8
        '
        Me.P_Name8.Controls.Add(Me.Lbl8Tai_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Tai_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Kate_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Tai_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Tai_1)
        Me.P_Name8.Controls.Add(Me.Lbl8Zu_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Kate_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Kate_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Kate_1)
        Me.P_Name8.Controls.Add(Me.Lbl8Zu_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Zu_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Zu_1)
        Me.P_Name8.Controls.Add(Me.Lbl8On_4)
        Me.P_Name8.Controls.Add(Me.Lbl8On_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Sei_3)
        Me.P_Name8.Controls.Add(Me.Lbl8On_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Rika_4)
        Me.P_Name8.Controls.Add(Me.Lbl8On_1)
        Me.P_Name8.Controls.Add(Me.Lbl8Sei_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Sei_1)
        Me.P_Name8.Controls.Add(Me.Lbl8Rika_3)
        Me.P_Name8.Controls.Add(Me.Lbl8San_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Rika_2)
        Me.P_Name8.Controls.Add(Me.Lbl8San_1)
        Me.P_Name8.Controls.Add(Me.Lbl8Rika_1)
        Me.P_Name8.Controls.Add(Me.Lbl8San_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Sya_2)
        Me.P_Name8.Controls.Add(Me.Lbl8San_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Sya_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Koku_4)
        Me.P_Name8.Controls.Add(Me.Lbl8Sya_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Sya_1)
        Me.P_Name8.Controls.Add(Me.Name8)
        Me.P_Name8.Controls.Add(Me.Lbl8Koku_5)
        Me.P_Name8.Controls.Add(Me.Lbl8Koku_3)
        Me.P_Name8.Controls.Add(Me.Lbl8Koku_2)
        Me.P_Name8.Controls.Add(Me.Lbl8Koku_1)
        Me.P_Name8.Location = New System.Drawing.Point(2, 195)
        Me.P_Name8.Name = "P_Name8"
        Me.P_Name8.Size = New System.Drawing.Size(960, 21)
        Me.P_Name8.TabIndex = 61
        '
        'Lbl8Tai_2
        '
        Me.Lbl8Tai_2.AutoSize = True
        Me.Lbl8Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl8Tai_2.Name = "Lbl8Tai_2"
        Me.Lbl8Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Tai_2.TabIndex = 109
        Me.Lbl8Tai_2.Text = "B"
        '
        'Lbl8Tai_4
        '
        Me.Lbl8Tai_4.AutoSize = True
        Me.Lbl8Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl8Tai_4.Name = "Lbl8Tai_4"
        Me.Lbl8Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Tai_4.TabIndex = 106
        Me.Lbl8Tai_4.Text = "B"
        '
        'Lbl8Kate_3
        '
        Me.Lbl8Kate_3.AutoSize = True
        Me.Lbl8Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl8Kate_3.Name = "Lbl8Kate_3"
        Me.Lbl8Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kate_3.TabIndex = 110
        Me.Lbl8Kate_3.Text = "B"
        '
        'Lbl8Tai_3
        '
        Me.Lbl8Tai_3.AutoSize = True
        Me.Lbl8Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl8Tai_3.Name = "Lbl8Tai_3"
        Me.Lbl8Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Tai_3.TabIndex = 105
        Me.Lbl8Tai_3.Text = "B"
        '
        'Lbl8Tai_1
        '
        Me.Lbl8Tai_1.AutoSize = True
        Me.Lbl8Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl8Tai_1.Name = "Lbl8Tai_1"
        Me.Lbl8Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Tai_1.TabIndex = 107
        Me.Lbl8Tai_1.Text = "B"
        '
        'Lbl8Zu_4
        '
        Me.Lbl8Zu_4.AutoSize = True
        Me.Lbl8Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl8Zu_4.Name = "Lbl8Zu_4"
        Me.Lbl8Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Zu_4.TabIndex = 102
        Me.Lbl8Zu_4.Text = "B"
        '
        'Lbl8Kate_4
        '
        Me.Lbl8Kate_4.AutoSize = True
        Me.Lbl8Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl8Kate_4.Name = "Lbl8Kate_4"
        Me.Lbl8Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kate_4.TabIndex = 103
        Me.Lbl8Kate_4.Text = "B"
        '
        'Lbl8Kate_2
        '
        Me.Lbl8Kate_2.AutoSize = True
        Me.Lbl8Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl8Kate_2.Name = "Lbl8Kate_2"
        Me.Lbl8Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kate_2.TabIndex = 108
        Me.Lbl8Kate_2.Text = "B"
        '
        'Lbl8Kate_1
        '
        Me.Lbl8Kate_1.AutoSize = True
        Me.Lbl8Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl8Kate_1.Name = "Lbl8Kate_1"
        Me.Lbl8Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kate_1.TabIndex = 104
        Me.Lbl8Kate_1.Text = "B"
        '
        'Lbl8Zu_3
        '
        Me.Lbl8Zu_3.AutoSize = True
        Me.Lbl8Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl8Zu_3.Name = "Lbl8Zu_3"
        Me.Lbl8Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Zu_3.TabIndex = 101
        Me.Lbl8Zu_3.Text = "B"
        '
        'Lbl8Zu_2
        '
        Me.Lbl8Zu_2.AutoSize = True
        Me.Lbl8Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl8Zu_2.Name = "Lbl8Zu_2"
        Me.Lbl8Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Zu_2.TabIndex = 100
        Me.Lbl8Zu_2.Text = "B"
        '
        'Lbl8Zu_1
        '
        Me.Lbl8Zu_1.AutoSize = True
        Me.Lbl8Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl8Zu_1.Name = "Lbl8Zu_1"
        Me.Lbl8Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Zu_1.TabIndex = 99
        Me.Lbl8Zu_1.Text = "B"
        '
        'Lbl8On_4
        '
        Me.Lbl8On_4.AutoSize = True
        Me.Lbl8On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl8On_4.Name = "Lbl8On_4"
        Me.Lbl8On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8On_4.TabIndex = 98
        Me.Lbl8On_4.Text = "B"
        '
        'Lbl8On_3
        '
        Me.Lbl8On_3.AutoSize = True
        Me.Lbl8On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl8On_3.Name = "Lbl8On_3"
        Me.Lbl8On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8On_3.TabIndex = 40
        Me.Lbl8On_3.Text = "B"
        '
        'Lbl8Sei_3
        '
        Me.Lbl8Sei_3.AutoSize = True
        Me.Lbl8Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl8Sei_3.Name = "Lbl8Sei_3"
        Me.Lbl8Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sei_3.TabIndex = 41
        Me.Lbl8Sei_3.Text = "B"
        '
        'Lbl8On_2
        '
        Me.Lbl8On_2.AutoSize = True
        Me.Lbl8On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl8On_2.Name = "Lbl8On_2"
        Me.Lbl8On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8On_2.TabIndex = 35
        Me.Lbl8On_2.Text = "B"
        '
        'Lbl8Rika_4
        '
        Me.Lbl8Rika_4.AutoSize = True
        Me.Lbl8Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl8Rika_4.Name = "Lbl8Rika_4"
        Me.Lbl8Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Rika_4.TabIndex = 29
        Me.Lbl8Rika_4.Text = "B"
        '
        'Lbl8On_1
        '
        Me.Lbl8On_1.AutoSize = True
        Me.Lbl8On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl8On_1.Name = "Lbl8On_1"
        Me.Lbl8On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8On_1.TabIndex = 30
        Me.Lbl8On_1.Text = "B"
        '
        'Lbl8Sei_2
        '
        Me.Lbl8Sei_2.AutoSize = True
        Me.Lbl8Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl8Sei_2.Name = "Lbl8Sei_2"
        Me.Lbl8Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sei_2.TabIndex = 37
        Me.Lbl8Sei_2.Text = "B"
        '
        'Lbl8Sei_1
        '
        Me.Lbl8Sei_1.AutoSize = True
        Me.Lbl8Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl8Sei_1.Name = "Lbl8Sei_1"
        Me.Lbl8Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sei_1.TabIndex = 32
        Me.Lbl8Sei_1.Text = "B"
        '
        'Lbl8Rika_3
        '
        Me.Lbl8Rika_3.AutoSize = True
        Me.Lbl8Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl8Rika_3.Name = "Lbl8Rika_3"
        Me.Lbl8Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Rika_3.TabIndex = 28
        Me.Lbl8Rika_3.Text = "B"
        '
        'Lbl8San_4
        '
        Me.Lbl8San_4.AutoSize = True
        Me.Lbl8San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl8San_4.Name = "Lbl8San_4"
        Me.Lbl8San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8San_4.TabIndex = 28
        Me.Lbl8San_4.Text = "B"
        '
        'Lbl8Rika_2
        '
        Me.Lbl8Rika_2.AutoSize = True
        Me.Lbl8Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl8Rika_2.Name = "Lbl8Rika_2"
        Me.Lbl8Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Rika_2.TabIndex = 27
        Me.Lbl8Rika_2.Text = "B"
        '
        'Lbl8San_1
        '
        Me.Lbl8San_1.AutoSize = True
        Me.Lbl8San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl8San_1.Name = "Lbl8San_1"
        Me.Lbl8San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8San_1.TabIndex = 28
        Me.Lbl8San_1.Text = "B"
        '
        'Lbl8Rika_1
        '
        Me.Lbl8Rika_1.AutoSize = True
        Me.Lbl8Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl8Rika_1.Name = "Lbl8Rika_1"
        Me.Lbl8Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Rika_1.TabIndex = 26
        Me.Lbl8Rika_1.Text = "B"
        '
        'Lbl8San_3
        '
        Me.Lbl8San_3.AutoSize = True
        Me.Lbl8San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl8San_3.Name = "Lbl8San_3"
        Me.Lbl8San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8San_3.TabIndex = 27
        Me.Lbl8San_3.Text = "B"
        '
        'Lbl8Sya_2
        '
        Me.Lbl8Sya_2.AutoSize = True
        Me.Lbl8Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl8Sya_2.Name = "Lbl8Sya_2"
        Me.Lbl8Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sya_2.TabIndex = 28
        Me.Lbl8Sya_2.Text = "B"
        '
        'Lbl8San_2
        '
        Me.Lbl8San_2.AutoSize = True
        Me.Lbl8San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl8San_2.Name = "Lbl8San_2"
        Me.Lbl8San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8San_2.TabIndex = 26
        Me.Lbl8San_2.Text = "B"
        '
        'Lbl8Sya_4
        '
        Me.Lbl8Sya_4.AutoSize = True
        Me.Lbl8Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl8Sya_4.Name = "Lbl8Sya_4"
        Me.Lbl8Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sya_4.TabIndex = 27
        Me.Lbl8Sya_4.Text = "B"
        '
        'Lbl8Koku_4
        '
        Me.Lbl8Koku_4.AutoSize = True
        Me.Lbl8Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl8Koku_4.Name = "Lbl8Koku_4"
        Me.Lbl8Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Koku_4.TabIndex = 25
        Me.Lbl8Koku_4.Text = "B"
        '
        'Lbl8Sya_3
        '
        Me.Lbl8Sya_3.AutoSize = True
        Me.Lbl8Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl8Sya_3.Name = "Lbl8Sya_3"
        Me.Lbl8Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sya_3.TabIndex = 26
        Me.Lbl8Sya_3.Text = "B"
        '
        'Lbl8Sya_1
        '
        Me.Lbl8Sya_1.AutoSize = True
        Me.Lbl8Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl8Sya_1.Name = "Lbl8Sya_1"
        Me.Lbl8Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Sya_1.TabIndex = 27
        Me.Lbl8Sya_1.Text = "B"
        '
        'Name8
        '
        Me.Name8.AutoSize = True
        Me.Name8.Location = New System.Drawing.Point(3, 6)
        Me.Name8.Name = "Name8"
        Me.Name8.Size = New System.Drawing.Size(40, 12)
        Me.Name8.TabIndex = 12
        Me.Name8.Text = "Name8"
        '
        'Lbl8Koku_5
        '
        Me.Lbl8Koku_5.AutoSize = True
        Me.Lbl8Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl8Koku_5.Name = "Lbl8Koku_5"
        Me.Lbl8Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Koku_5.TabIndex = 26
        Me.Lbl8Koku_5.Text = "B"
        '
        'Lbl8Koku_3
        '
        Me.Lbl8Koku_3.AutoSize = True
        Me.Lbl8Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl8Koku_3.Name = "Lbl8Koku_3"
        Me.Lbl8Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Koku_3.TabIndex = 24
        Me.Lbl8Koku_3.Text = "B"
        '
        'Lbl8Koku_2
        '
        Me.Lbl8Koku_2.AutoSize = True
        Me.Lbl8Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl8Koku_2.Name = "Lbl8Koku_2"
        Me.Lbl8Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Koku_2.TabIndex = 16
        Me.Lbl8Koku_2.Text = "B"
        '
        'Lbl8Koku_1
        '
        Me.Lbl8Koku_1.AutoSize = True
        Me.Lbl8Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl8Koku_1.Name = "Lbl8Koku_1"
        Me.Lbl8Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Koku_1.TabIndex = 14
        Me.Lbl8Koku_1.Text = "B"
        '
        'P_Name17
        '
        Me.P_Name17.Controls.Add(Me.Lbl17Tai_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Tai_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Kate_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Tai_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Tai_1)
        Me.P_Name17.Controls.Add(Me.Lbl17Zu_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Kate_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Kate_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Kate_1)
        Me.P_Name17.Controls.Add(Me.Lbl17Zu_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Zu_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Zu_1)
        Me.P_Name17.Controls.Add(Me.Lbl17On_4)
        Me.P_Name17.Controls.Add(Me.Lbl17On_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Sei_3)
        Me.P_Name17.Controls.Add(Me.Lbl17On_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Rika_4)
        Me.P_Name17.Controls.Add(Me.Lbl17On_1)
        Me.P_Name17.Controls.Add(Me.Lbl17Sei_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Sei_1)
        Me.P_Name17.Controls.Add(Me.Lbl17Rika_3)
        Me.P_Name17.Controls.Add(Me.Lbl17San_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Rika_2)
        Me.P_Name17.Controls.Add(Me.Lbl17San_1)
        Me.P_Name17.Controls.Add(Me.Lbl17Rika_1)
        Me.P_Name17.Controls.Add(Me.Lbl17San_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Sya_2)
        Me.P_Name17.Controls.Add(Me.Lbl17San_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Sya_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Koku_4)
        Me.P_Name17.Controls.Add(Me.Lbl17Sya_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Sya_1)
        Me.P_Name17.Controls.Add(Me.Name17)
        Me.P_Name17.Controls.Add(Me.Lbl17Koku_5)
        Me.P_Name17.Controls.Add(Me.Lbl17Koku_3)
        Me.P_Name17.Controls.Add(Me.Lbl17Koku_2)
        Me.P_Name17.Controls.Add(Me.Lbl17Koku_1)
        Me.P_Name17.Location = New System.Drawing.Point(2, 440)
        Me.P_Name17.Name = "P_Name17"
        Me.P_Name17.Size = New System.Drawing.Size(960, 21)
        Me.P_Name17.TabIndex = 71
        '
        'Lbl17Tai_2
        '
        Me.Lbl17Tai_2.AutoSize = True
        Me.Lbl17Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl17Tai_2.Name = "Lbl17Tai_2"
        Me.Lbl17Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Tai_2.TabIndex = 110
        Me.Lbl17Tai_2.Text = "B"
        '
        'Lbl17Tai_4
        '
        Me.Lbl17Tai_4.AutoSize = True
        Me.Lbl17Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl17Tai_4.Name = "Lbl17Tai_4"
        Me.Lbl17Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Tai_4.TabIndex = 107
        Me.Lbl17Tai_4.Text = "B"
        '
        'Lbl17Kate_3
        '
        Me.Lbl17Kate_3.AutoSize = True
        Me.Lbl17Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl17Kate_3.Name = "Lbl17Kate_3"
        Me.Lbl17Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kate_3.TabIndex = 111
        Me.Lbl17Kate_3.Text = "B"
        '
        'Lbl17Tai_3
        '
        Me.Lbl17Tai_3.AutoSize = True
        Me.Lbl17Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl17Tai_3.Name = "Lbl17Tai_3"
        Me.Lbl17Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Tai_3.TabIndex = 106
        Me.Lbl17Tai_3.Text = "B"
        '
        'Lbl17Tai_1
        '
        Me.Lbl17Tai_1.AutoSize = True
        Me.Lbl17Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl17Tai_1.Name = "Lbl17Tai_1"
        Me.Lbl17Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Tai_1.TabIndex = 108
        Me.Lbl17Tai_1.Text = "B"
        '
        'Lbl17Zu_4
        '
        Me.Lbl17Zu_4.AutoSize = True
        Me.Lbl17Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl17Zu_4.Name = "Lbl17Zu_4"
        Me.Lbl17Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Zu_4.TabIndex = 103
        Me.Lbl17Zu_4.Text = "B"
        '
        'Lbl17Kate_4
        '
        Me.Lbl17Kate_4.AutoSize = True
        Me.Lbl17Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl17Kate_4.Name = "Lbl17Kate_4"
        Me.Lbl17Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kate_4.TabIndex = 104
        Me.Lbl17Kate_4.Text = "B"
        '
        'Lbl17Kate_2
        '
        Me.Lbl17Kate_2.AutoSize = True
        Me.Lbl17Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl17Kate_2.Name = "Lbl17Kate_2"
        Me.Lbl17Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kate_2.TabIndex = 109
        Me.Lbl17Kate_2.Text = "B"
        '
        'Lbl17Kate_1
        '
        Me.Lbl17Kate_1.AutoSize = True
        Me.Lbl17Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl17Kate_1.Name = "Lbl17Kate_1"
        Me.Lbl17Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kate_1.TabIndex = 105
        Me.Lbl17Kate_1.Text = "B"
        '
        'Lbl17Zu_3
        '
        Me.Lbl17Zu_3.AutoSize = True
        Me.Lbl17Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl17Zu_3.Name = "Lbl17Zu_3"
        Me.Lbl17Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Zu_3.TabIndex = 102
        Me.Lbl17Zu_3.Text = "B"
        '
        'Lbl17Zu_2
        '
        Me.Lbl17Zu_2.AutoSize = True
        Me.Lbl17Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl17Zu_2.Name = "Lbl17Zu_2"
        Me.Lbl17Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Zu_2.TabIndex = 101
        Me.Lbl17Zu_2.Text = "B"
        '
        'Lbl17Zu_1
        '
        Me.Lbl17Zu_1.AutoSize = True
        Me.Lbl17Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl17Zu_1.Name = "Lbl17Zu_1"
        Me.Lbl17Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Zu_1.TabIndex = 100
        Me.Lbl17Zu_1.Text = "B"
        '
        'Lbl17On_4
        '
        Me.Lbl17On_4.AutoSize = True
        Me.Lbl17On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl17On_4.Name = "Lbl17On_4"
        Me.Lbl17On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17On_4.TabIndex = 99
        Me.Lbl17On_4.Text = "B"
        '
        'Lbl17On_3
        '
        Me.Lbl17On_3.AutoSize = True
        Me.Lbl17On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl17On_3.Name = "Lbl17On_3"
        Me.Lbl17On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17On_3.TabIndex = 40
        Me.Lbl17On_3.Text = "B"
        '
        'Lbl17Sei_3
        '
        Me.Lbl17Sei_3.AutoSize = True
        Me.Lbl17Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl17Sei_3.Name = "Lbl17Sei_3"
        Me.Lbl17Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Sei_3.TabIndex = 41
        Me.Lbl17Sei_3.Text = "B"
        '
        'Lbl17On_2
        '
        Me.Lbl17On_2.AutoSize = True
        Me.Lbl17On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl17On_2.Name = "Lbl17On_2"
        Me.Lbl17On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17On_2.TabIndex = 35
        Me.Lbl17On_2.Text = "B"
        '
        'Lbl17Rika_4
        '
        Me.Lbl17Rika_4.AutoSize = True
    End Sub

End Class
