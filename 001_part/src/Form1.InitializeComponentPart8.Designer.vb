Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Lbl39Sei_3
        '
        Me.Lbl39Sei_3.TabIndex = 41
        Me.Lbl39Sei_3.Text = "B"
        '
        'Lbl39On_2
        '
        Me.Lbl39On_2.AutoSize = True
        Me.Lbl39On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl39On_2.Name = "Lbl39On_2"
        Me.Lbl39On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39On_2.TabIndex = 35
        Me.Lbl39On_2.Text = "B"
        '
        'Lbl39Rika_4
        '
        Me.Lbl39Rika_4.AutoSize = True
        Me.Lbl39Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl39Rika_4.Name = "Lbl39Rika_4"
        Me.Lbl39Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Rika_4.TabIndex = 29
        Me.Lbl39Rika_4.Text = "B"
        '
        'Lbl39On_1
        '
        Me.Lbl39On_1.AutoSize = True
        Me.Lbl39On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl39On_1.Name = "Lbl39On_1"
        Me.Lbl39On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39On_1.TabIndex = 30
        Me.Lbl39On_1.Text = "B"
        '
        'Lbl39Sei_2
        '
        Me.Lbl39Sei_2.AutoSize = True
        Me.Lbl39Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl39Sei_2.Name = "Lbl39Sei_2"
        Me.Lbl39Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sei_2.TabIndex = 37
        Me.Lbl39Sei_2.Text = "B"
        '
        'Lbl39Sei_1
        '
        Me.Lbl39Sei_1.AutoSize = True
        Me.Lbl39Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl39Sei_1.Name = "Lbl39Sei_1"
        Me.Lbl39Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sei_1.TabIndex = 32
        Me.Lbl39Sei_1.Text = "B"
        '
        'Lbl39Rika_3
        '
        Me.Lbl39Rika_3.AutoSize = True
        Me.Lbl39Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl39Rika_3.Name = "Lbl39Rika_3"
        Me.Lbl39Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Rika_3.TabIndex = 28
        Me.Lbl39Rika_3.Text = "B"
        '
        'Lbl39San_4
        '
        Me.Lbl39San_4.AutoSize = True
        Me.Lbl39San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl39San_4.Name = "Lbl39San_4"
        Me.Lbl39San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39San_4.TabIndex = 28
        Me.Lbl39San_4.Text = "B"
        '
        'Lbl39Rika_2
        '
        Me.Lbl39Rika_2.AutoSize = True
        Me.Lbl39Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl39Rika_2.Name = "Lbl39Rika_2"
        Me.Lbl39Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Rika_2.TabIndex = 27
        Me.Lbl39Rika_2.Text = "B"
        '
        'Lbl39San_1
        '
        Me.Lbl39San_1.AutoSize = True
        Me.Lbl39San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl39San_1.Name = "Lbl39San_1"
        Me.Lbl39San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39San_1.TabIndex = 28
        Me.Lbl39San_1.Text = "B"
        '
        'Lbl39Rika_1
        '
        Me.Lbl39Rika_1.AutoSize = True
        Me.Lbl39Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl39Rika_1.Name = "Lbl39Rika_1"
        Me.Lbl39Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Rika_1.TabIndex = 26
        Me.Lbl39Rika_1.Text = "B"
        '
        'Lbl39San_3
        '
        Me.Lbl39San_3.AutoSize = True
        Me.Lbl39San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl39San_3.Name = "Lbl39San_3"
        Me.Lbl39San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39San_3.TabIndex = 27
        Me.Lbl39San_3.Text = "B"
        '
        'Lbl39Sya_2
        '
        Me.Lbl39Sya_2.AutoSize = True
        Me.Lbl39Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl39Sya_2.Name = "Lbl39Sya_2"
        Me.Lbl39Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sya_2.TabIndex = 28
        Me.Lbl39Sya_2.Text = "B"
        '
        'Lbl39San_2
        '
        Me.Lbl39San_2.AutoSize = True
        Me.Lbl39San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl39San_2.Name = "Lbl39San_2"
        Me.Lbl39San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39San_2.TabIndex = 26
        Me.Lbl39San_2.Text = "B"
        '
        'Lbl39Sya_4
        '
        Me.Lbl39Sya_4.AutoSize = True
        Me.Lbl39Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl39Sya_4.Name = "Lbl39Sya_4"
        Me.Lbl39Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sya_4.TabIndex = 27
        Me.Lbl39Sya_4.Text = "B"
        '
        'Lbl39Koku_4
        '
        Me.Lbl39Koku_4.AutoSize = True
        Me.Lbl39Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl39Koku_4.Name = "Lbl39Koku_4"
        Me.Lbl39Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Koku_4.TabIndex = 25
        Me.Lbl39Koku_4.Text = "B"
        '
        'Lbl39Sya_3
        '
        Me.Lbl39Sya_3.AutoSize = True
        Me.Lbl39Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl39Sya_3.Name = "Lbl39Sya_3"
        Me.Lbl39Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sya_3.TabIndex = 26
        Me.Lbl39Sya_3.Text = "B"
        '
        'Lbl39Sya_1
        '
        Me.Lbl39Sya_1.AutoSize = True
        Me.Lbl39Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl39Sya_1.Name = "Lbl39Sya_1"
        Me.Lbl39Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Sya_1.TabIndex = 27
        Me.Lbl39Sya_1.Text = "B"
        '
        'Name39
        '
        Me.Name39.AutoSize = True
        Me.Name39.Location = New System.Drawing.Point(3, 6)
        Me.Name39.Name = "Name39"
        Me.Name39.Size = New System.Drawing.Size(46, 12)
        Me.Name39.TabIndex = 12
        Me.Name39.Text = "Name39"
        '
        'Lbl39Koku_5
        '
        Me.Lbl39Koku_5.AutoSize = True
        Me.Lbl39Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl39Koku_5.Name = "Lbl39Koku_5"
        Me.Lbl39Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Koku_5.TabIndex = 26
        Me.Lbl39Koku_5.Text = "B"
        '
        'Lbl39Koku_3
        '
        Me.Lbl39Koku_3.AutoSize = True
        Me.Lbl39Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl39Koku_3.Name = "Lbl39Koku_3"
        Me.Lbl39Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Koku_3.TabIndex = 24
        Me.Lbl39Koku_3.Text = "B"
        '
        'Lbl39Koku_2
        '
        Me.Lbl39Koku_2.AutoSize = True
        Me.Lbl39Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl39Koku_2.Name = "Lbl39Koku_2"
        Me.Lbl39Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Koku_2.TabIndex = 16
        Me.Lbl39Koku_2.Text = "B"
        '
        'Lbl39Koku_1
        '
        Me.Lbl39Koku_1.AutoSize = True
        Me.Lbl39Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl39Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl39Koku_1.Name = "Lbl39Koku_1"
        Me.Lbl39Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl39Koku_1.TabIndex = 14
        Me.Lbl39Koku_1.Text = "B"
        '
        'P_Name1
        '
        Me.P_Name1.Controls.Add(Me.Lbl1Tai_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Tai_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Kate_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Tai_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Tai_1)
        Me.P_Name1.Controls.Add(Me.Lbl1Zu_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Kate_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Kate_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Kate_1)
        Me.P_Name1.Controls.Add(Me.Lbl1Zu_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Zu_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Zu_1)
        Me.P_Name1.Controls.Add(Me.Lbl1On_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Sei_3)
        Me.P_Name1.Controls.Add(Me.Lbl1On_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Rika_4)
        Me.P_Name1.Controls.Add(Me.Lbl1On_4)
        Me.P_Name1.Controls.Add(Me.Lbl1On_1)
        Me.P_Name1.Controls.Add(Me.Lbl1Sei_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Sei_1)
        Me.P_Name1.Controls.Add(Me.Lbl1Rika_3)
        Me.P_Name1.Controls.Add(Me.Lbl1San_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Rika_2)
        Me.P_Name1.Controls.Add(Me.Lbl1San_1)
        Me.P_Name1.Controls.Add(Me.Lbl1Rika_1)
        Me.P_Name1.Controls.Add(Me.Lbl1San_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Sya_2)
        Me.P_Name1.Controls.Add(Me.Lbl1San_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Sya_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Koku_4)
        Me.P_Name1.Controls.Add(Me.Lbl1Sya_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Sya_1)
        Me.P_Name1.Controls.Add(Me.Name1)
        Me.P_Name1.Controls.Add(Me.Lbl1Koku_5)
        Me.P_Name1.Controls.Add(Me.Lbl1Koku_3)
        Me.P_Name1.Controls.Add(Me.Lbl1Koku_2)
        Me.P_Name1.Controls.Add(Me.Lbl1Koku_1)
        Me.P_Name1.Location = New System.Drawing.Point(2, 6)
        Me.P_Name1.Name = "P_Name1"
        Me.P_Name1.Size = New System.Drawing.Size(960, 21)
        Me.P_Name1.TabIndex = 20
        '
        'Lbl1Tai_2
        '
        Me.Lbl1Tai_2.AutoSize = True
        Me.Lbl1Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl1Tai_2.Name = "Lbl1Tai_2"
        Me.Lbl1Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Tai_2.TabIndex = 107
        Me.Lbl1Tai_2.Text = "B"
        '
        'Lbl1Tai_4
        '
        Me.Lbl1Tai_4.AutoSize = True
        Me.Lbl1Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl1Tai_4.Name = "Lbl1Tai_4"
        Me.Lbl1Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Tai_4.TabIndex = 104
        Me.Lbl1Tai_4.Text = "B"
        '
        'Lbl1Kate_3
        '
        Me.Lbl1Kate_3.AutoSize = True
        Me.Lbl1Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl1Kate_3.Name = "Lbl1Kate_3"
        Me.Lbl1Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kate_3.TabIndex = 108
        Me.Lbl1Kate_3.Text = "B"
        '
        'Lbl1Tai_3
        '
        Me.Lbl1Tai_3.AutoSize = True
        Me.Lbl1Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl1Tai_3.Name = "Lbl1Tai_3"
        Me.Lbl1Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Tai_3.TabIndex = 103
        Me.Lbl1Tai_3.Text = "B"
        '
        'Lbl1Tai_1
        '
        Me.Lbl1Tai_1.AutoSize = True
        Me.Lbl1Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl1Tai_1.Name = "Lbl1Tai_1"
        Me.Lbl1Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Tai_1.TabIndex = 105
        Me.Lbl1Tai_1.Text = "B"
        '
        'Lbl1Zu_4
        '
        Me.Lbl1Zu_4.AutoSize = True
        Me.Lbl1Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl1Zu_4.Name = "Lbl1Zu_4"
        Me.Lbl1Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Zu_4.TabIndex = 100
        Me.Lbl1Zu_4.Text = "B"
        '
        'Lbl1Kate_4
        '
        Me.Lbl1Kate_4.AutoSize = True
        Me.Lbl1Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl1Kate_4.Name = "Lbl1Kate_4"
        Me.Lbl1Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kate_4.TabIndex = 101
        Me.Lbl1Kate_4.Text = "B"
        '
        'Lbl1Kate_2
        '
        Me.Lbl1Kate_2.AutoSize = True
        Me.Lbl1Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl1Kate_2.Name = "Lbl1Kate_2"
        Me.Lbl1Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kate_2.TabIndex = 106
        Me.Lbl1Kate_2.Text = "B"
        '
        'Lbl1Kate_1
        '
        Me.Lbl1Kate_1.AutoSize = True
        Me.Lbl1Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl1Kate_1.Name = "Lbl1Kate_1"
        Me.Lbl1Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kate_1.TabIndex = 102
        Me.Lbl1Kate_1.Text = "B"
        '
        'Lbl1Zu_3
        '
        Me.Lbl1Zu_3.AutoSize = True
        Me.Lbl1Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl1Zu_3.Name = "Lbl1Zu_3"
        Me.Lbl1Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Zu_3.TabIndex = 99
        Me.Lbl1Zu_3.Text = "B"
        '
        'Lbl1Zu_2
        '
        Me.Lbl1Zu_2.AutoSize = True
        Me.Lbl1Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl1Zu_2.Name = "Lbl1Zu_2"
        Me.Lbl1Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Zu_2.TabIndex = 98
        Me.Lbl1Zu_2.Text = "B"
        '
        'Lbl1Zu_1
        '
        Me.Lbl1Zu_1.AutoSize = True
        Me.Lbl1Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl1Zu_1.Name = "Lbl1Zu_1"
        Me.Lbl1Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Zu_1.TabIndex = 97
        Me.Lbl1Zu_1.Text = "B"
        '
        'Lbl1On_3
        '
        Me.Lbl1On_3.AutoSize = True
        Me.Lbl1On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl1On_3.Name = "Lbl1On_3"
        Me.Lbl1On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1On_3.TabIndex = 40
        Me.Lbl1On_3.Text = "B"
        '
        'Lbl1Sei_3
        '
        Me.Lbl1Sei_3.AutoSize = True
        Me.Lbl1Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl1Sei_3.Name = "Lbl1Sei_3"
        Me.Lbl1Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sei_3.TabIndex = 41
        Me.Lbl1Sei_3.Text = "B"
        '
        'Lbl1On_2
        '
        Me.Lbl1On_2.AutoSize = True
        Me.Lbl1On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl1On_2.Name = "Lbl1On_2"
        Me.Lbl1On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1On_2.TabIndex = 35
        Me.Lbl1On_2.Text = "B"
        '
        'Lbl1Rika_4
        '
        Me.Lbl1Rika_4.AutoSize = True
        Me.Lbl1Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl1Rika_4.Name = "Lbl1Rika_4"
        Me.Lbl1Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Rika_4.TabIndex = 29
        Me.Lbl1Rika_4.Text = "B"
        '
        'Lbl1On_4
        '
        Me.Lbl1On_4.AutoSize = True
        Me.Lbl1On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl1On_4.Name = "Lbl1On_4"
        Me.Lbl1On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1On_4.TabIndex = 96
        Me.Lbl1On_4.Text = "B"
        '
        'Lbl1On_1
        '
        Me.Lbl1On_1.AutoSize = True
        Me.Lbl1On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl1On_1.Name = "Lbl1On_1"
        Me.Lbl1On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1On_1.TabIndex = 30
        Me.Lbl1On_1.Text = "B"
        '
        'Lbl1Sei_2
        '
        Me.Lbl1Sei_2.AutoSize = True
        Me.Lbl1Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl1Sei_2.Name = "Lbl1Sei_2"
        Me.Lbl1Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sei_2.TabIndex = 37
        Me.Lbl1Sei_2.Text = "B"
        '
        'Lbl1Sei_1
        '
        Me.Lbl1Sei_1.AutoSize = True
        Me.Lbl1Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl1Sei_1.Name = "Lbl1Sei_1"
        Me.Lbl1Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sei_1.TabIndex = 32
        Me.Lbl1Sei_1.Text = "B"
        '
        'Lbl1Rika_3
        '
        Me.Lbl1Rika_3.AutoSize = True
        Me.Lbl1Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl1Rika_3.Name = "Lbl1Rika_3"
        Me.Lbl1Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Rika_3.TabIndex = 28
        Me.Lbl1Rika_3.Text = "B"
        '
        'Lbl1San_4
        '
        Me.Lbl1San_4.AutoSize = True
        Me.Lbl1San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl1San_4.Name = "Lbl1San_4"
        Me.Lbl1San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1San_4.TabIndex = 28
        Me.Lbl1San_4.Text = "B"
        '
        'Lbl1Rika_2
        '
        Me.Lbl1Rika_2.AutoSize = True
        Me.Lbl1Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl1Rika_2.Name = "Lbl1Rika_2"
        Me.Lbl1Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Rika_2.TabIndex = 27
        Me.Lbl1Rika_2.Text = "B"
        '
        'Lbl1San_1
        '
        Me.Lbl1San_1.AutoSize = True
        Me.Lbl1San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl1San_1.Name = "Lbl1San_1"
        Me.Lbl1San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1San_1.TabIndex = 28
        Me.Lbl1San_1.Text = "B"
        '
        'Lbl1Rika_1
        '
        Me.Lbl1Rika_1.AutoSize = True
        Me.Lbl1Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl1Rika_1.Name = "Lbl1Rika_1"
        Me.Lbl1Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Rika_1.TabIndex = 26
        Me.Lbl1Rika_1.Text = "B"
        '
        'Lbl1San_3
        '
        Me.Lbl1San_3.AutoSize = True
        Me.Lbl1San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl1San_3.Name = "Lbl1San_3"
        Me.Lbl1San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1San_3.TabIndex = 27
        Me.Lbl1San_3.Text = "B"
        '
        'Lbl1Sya_2
        '
        Me.Lbl1Sya_2.AutoSize = True
        Me.Lbl1Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl1Sya_2.Name = "Lbl1Sya_2"
        Me.Lbl1Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sya_2.TabIndex = 28
        Me.Lbl1Sya_2.Text = "B"
        '
        'Lbl1San_2
        '
        Me.Lbl1San_2.AutoSize = True
        Me.Lbl1San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl1San_2.Name = "Lbl1San_2"
        Me.Lbl1San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1San_2.TabIndex = 26
        Me.Lbl1San_2.Text = "B"
        '
        'Lbl1Sya_4
        '
        Me.Lbl1Sya_4.AutoSize = True
        Me.Lbl1Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl1Sya_4.Name = "Lbl1Sya_4"
        Me.Lbl1Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sya_4.TabIndex = 27
        Me.Lbl1Sya_4.Text = "B"
        '
        'Lbl1Koku_4
        '
        Me.Lbl1Koku_4.AutoSize = True
        Me.Lbl1Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Koku_4.Location = New System.Drawing.Point(193, 3)
        Me.Lbl1Koku_4.Name = "Lbl1Koku_4"
        Me.Lbl1Koku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Koku_4.TabIndex = 25
        Me.Lbl1Koku_4.Text = "B"
        '
        'Lbl1Sya_3
        '
        Me.Lbl1Sya_3.AutoSize = True
        Me.Lbl1Sya_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sya_3.Location = New System.Drawing.Point(285, 3)
        Me.Lbl1Sya_3.Name = "Lbl1Sya_3"
        Me.Lbl1Sya_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sya_3.TabIndex = 26
        Me.Lbl1Sya_3.Text = "B"
        '
        'Lbl1Sya_1
        '
        Me.Lbl1Sya_1.AutoSize = True
        Me.Lbl1Sya_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Sya_1.Location = New System.Drawing.Point(239, 3)
        Me.Lbl1Sya_1.Name = "Lbl1Sya_1"
        Me.Lbl1Sya_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Sya_1.TabIndex = 27
        Me.Lbl1Sya_1.Text = "B"
        '
        'Name1
        '
        Me.Name1.AutoSize = True
        Me.Name1.Location = New System.Drawing.Point(3, 6)
        Me.Name1.Name = "Name1"
        Me.Name1.Size = New System.Drawing.Size(40, 12)
        Me.Name1.TabIndex = 12
        Me.Name1.Text = "Name1"
        '
        'Lbl1Koku_5
        '
        Me.Lbl1Koku_5.AutoSize = True
        Me.Lbl1Koku_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Koku_5.Location = New System.Drawing.Point(216, 3)
        Me.Lbl1Koku_5.Name = "Lbl1Koku_5"
        Me.Lbl1Koku_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Koku_5.TabIndex = 26
        Me.Lbl1Koku_5.Text = "B"
        '
        'Lbl1Koku_3
        '
        Me.Lbl1Koku_3.AutoSize = True
        Me.Lbl1Koku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Koku_3.Location = New System.Drawing.Point(170, 3)
        Me.Lbl1Koku_3.Name = "Lbl1Koku_3"
        Me.Lbl1Koku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Koku_3.TabIndex = 24
        Me.Lbl1Koku_3.Text = "B"
        '
        'Lbl1Koku_2
        '
        Me.Lbl1Koku_2.AutoSize = True
        Me.Lbl1Koku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Koku_2.Location = New System.Drawing.Point(147, 3)
        Me.Lbl1Koku_2.Name = "Lbl1Koku_2"
        Me.Lbl1Koku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Koku_2.TabIndex = 16
        Me.Lbl1Koku_2.Text = "B"
        '
        'Lbl1Koku_1
        '
        Me.Lbl1Koku_1.AutoSize = True
        Me.Lbl1Koku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Koku_1.Location = New System.Drawing.Point(124, 3)
        Me.Lbl1Koku_1.Name = "Lbl1Koku_1"
        Me.Lbl1Koku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Koku_1.TabIndex = 14
        Me.Lbl1Koku_1.Text = "B"
        '
        'P_Name38
        '
        Me.P_Name38.Controls.Add(Me.Lbl38Tai_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Tai_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Kate_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Tai_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Tai_1)
        Me.P_Name38.Controls.Add(Me.Lbl38Zu_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Kate_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Kate_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Kate_1)
        Me.P_Name38.Controls.Add(Me.Lbl38Zu_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Zu_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Zu_1)
        Me.P_Name38.Controls.Add(Me.Lbl38On_4)
        Me.P_Name38.Controls.Add(Me.Lbl38On_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Sei_3)
        Me.P_Name38.Controls.Add(Me.Lbl38On_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Rika_4)
        Me.P_Name38.Controls.Add(Me.Lbl38On_1)
        Me.P_Name38.Controls.Add(Me.Lbl38Sei_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Sei_1)
        Me.P_Name38.Controls.Add(Me.Lbl38Rika_3)
        Me.P_Name38.Controls.Add(Me.Lbl38San_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Rika_2)
        Me.P_Name38.Controls.Add(Me.Lbl38San_1)
        Me.P_Name38.Controls.Add(Me.Lbl38Rika_1)
        Me.P_Name38.Controls.Add(Me.Lbl38San_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Sya_2)
        Me.P_Name38.Controls.Add(Me.Lbl38San_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Sya_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Koku_4)
        Me.P_Name38.Controls.Add(Me.Lbl38Sya_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Sya_1)
        Me.P_Name38.Controls.Add(Me.Name38)
        Me.P_Name38.Controls.Add(Me.Lbl38Koku_5)
        Me.P_Name38.Controls.Add(Me.Lbl38Koku_3)
        Me.P_Name38.Controls.Add(Me.Lbl38Koku_2)
        Me.P_Name38.Controls.Add(Me.Lbl38Koku_1)
        Me.P_Name38.Location = New System.Drawing.Point(2, 1008)
        Me.P_Name38.Name = "P_Name38"
        Me.P_Name38.Size = New System.Drawing.Size(960, 21)
        Me.P_Name38.TabIndex = 88
        '
        'Lbl38Tai_2
        '
        Me.Lbl38Tai_2.AutoSize = True
        Me.Lbl38Tai_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Tai_2.Location = New System.Drawing.Point(880, 3)
        Me.Lbl38Tai_2.Name = "Lbl38Tai_2"
        Me.Lbl38Tai_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Tai_2.TabIndex = 114
        Me.Lbl38Tai_2.Text = "B"
        '
        'Lbl38Tai_4
        '
        Me.Lbl38Tai_4.AutoSize = True
        Me.Lbl38Tai_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Tai_4.Location = New System.Drawing.Point(926, 3)
        Me.Lbl38Tai_4.Name = "Lbl38Tai_4"
        Me.Lbl38Tai_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Tai_4.TabIndex = 111
        Me.Lbl38Tai_4.Text = "B"
        '
        'Lbl38Kate_3
        '
        Me.Lbl38Kate_3.AutoSize = True
        Me.Lbl38Kate_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kate_3.Location = New System.Drawing.Point(811, 3)
        Me.Lbl38Kate_3.Name = "Lbl38Kate_3"
        Me.Lbl38Kate_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kate_3.TabIndex = 115
        Me.Lbl38Kate_3.Text = "B"
        '
        'Lbl38Tai_3
        '
        Me.Lbl38Tai_3.AutoSize = True
        Me.Lbl38Tai_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Tai_3.Location = New System.Drawing.Point(903, 3)
        Me.Lbl38Tai_3.Name = "Lbl38Tai_3"
        Me.Lbl38Tai_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Tai_3.TabIndex = 110
        Me.Lbl38Tai_3.Text = "B"
        '
        'Lbl38Tai_1
        '
        Me.Lbl38Tai_1.AutoSize = True
        Me.Lbl38Tai_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Tai_1.Location = New System.Drawing.Point(857, 3)
        Me.Lbl38Tai_1.Name = "Lbl38Tai_1"
        Me.Lbl38Tai_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Tai_1.TabIndex = 112
        Me.Lbl38Tai_1.Text = "B"
        '
        'Lbl38Zu_4
        '
        Me.Lbl38Zu_4.AutoSize = True
        Me.Lbl38Zu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Zu_4.Location = New System.Drawing.Point(742, 3)
        Me.Lbl38Zu_4.Name = "Lbl38Zu_4"
        Me.Lbl38Zu_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Zu_4.TabIndex = 107
        Me.Lbl38Zu_4.Text = "B"
        '
        'Lbl38Kate_4
        '
        Me.Lbl38Kate_4.AutoSize = True
        Me.Lbl38Kate_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kate_4.Location = New System.Drawing.Point(834, 3)
        Me.Lbl38Kate_4.Name = "Lbl38Kate_4"
        Me.Lbl38Kate_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kate_4.TabIndex = 108
        Me.Lbl38Kate_4.Text = "B"
        '
        'Lbl38Kate_2
        '
        Me.Lbl38Kate_2.AutoSize = True
        Me.Lbl38Kate_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kate_2.Location = New System.Drawing.Point(788, 3)
        Me.Lbl38Kate_2.Name = "Lbl38Kate_2"
        Me.Lbl38Kate_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kate_2.TabIndex = 113
        Me.Lbl38Kate_2.Text = "B"
        '
        'Lbl38Kate_1
        '
        Me.Lbl38Kate_1.AutoSize = True
        Me.Lbl38Kate_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kate_1.Location = New System.Drawing.Point(765, 3)
        Me.Lbl38Kate_1.Name = "Lbl38Kate_1"
        Me.Lbl38Kate_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kate_1.TabIndex = 109
        Me.Lbl38Kate_1.Text = "B"
        '
        'Lbl38Zu_3
        '
        Me.Lbl38Zu_3.AutoSize = True
        Me.Lbl38Zu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Zu_3.Location = New System.Drawing.Point(719, 3)
        Me.Lbl38Zu_3.Name = "Lbl38Zu_3"
        Me.Lbl38Zu_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Zu_3.TabIndex = 106
        Me.Lbl38Zu_3.Text = "B"
        '
        'Lbl38Zu_2
        '
        Me.Lbl38Zu_2.AutoSize = True
        Me.Lbl38Zu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Zu_2.Location = New System.Drawing.Point(696, 3)
        Me.Lbl38Zu_2.Name = "Lbl38Zu_2"
        Me.Lbl38Zu_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Zu_2.TabIndex = 105
        Me.Lbl38Zu_2.Text = "B"
        '
        'Lbl38Zu_1
        '
        Me.Lbl38Zu_1.AutoSize = True
        Me.Lbl38Zu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Zu_1.Location = New System.Drawing.Point(673, 3)
        Me.Lbl38Zu_1.Name = "Lbl38Zu_1"
        Me.Lbl38Zu_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Zu_1.TabIndex = 104
        Me.Lbl38Zu_1.Text = "B"
        '
        'Lbl38On_4
        '
        Me.Lbl38On_4.AutoSize = True
        Me.Lbl38On_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38On_4.Location = New System.Drawing.Point(650, 3)
        Me.Lbl38On_4.Name = "Lbl38On_4"
        Me.Lbl38On_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38On_4.TabIndex = 103
        Me.Lbl38On_4.Text = "B"
        '
        'Lbl38On_3
        '
        Me.Lbl38On_3.AutoSize = True
        Me.Lbl38On_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38On_3.Location = New System.Drawing.Point(630, 3)
        Me.Lbl38On_3.Name = "Lbl38On_3"
        Me.Lbl38On_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38On_3.TabIndex = 40
        Me.Lbl38On_3.Text = "B"
        '
        'Lbl38Sei_3
        '
        Me.Lbl38Sei_3.AutoSize = True
        Me.Lbl38Sei_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sei_3.Location = New System.Drawing.Point(561, 3)
        Me.Lbl38Sei_3.Name = "Lbl38Sei_3"
        Me.Lbl38Sei_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sei_3.TabIndex = 41
        Me.Lbl38Sei_3.Text = "B"
        '
        'Lbl38On_2
        '
        Me.Lbl38On_2.AutoSize = True
        Me.Lbl38On_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38On_2.Location = New System.Drawing.Point(607, 3)
        Me.Lbl38On_2.Name = "Lbl38On_2"
        Me.Lbl38On_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38On_2.TabIndex = 35
        Me.Lbl38On_2.Text = "B"
        '
        'Lbl38Rika_4
        '
        Me.Lbl38Rika_4.AutoSize = True
        Me.Lbl38Rika_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Rika_4.Location = New System.Drawing.Point(492, 3)
        Me.Lbl38Rika_4.Name = "Lbl38Rika_4"
        Me.Lbl38Rika_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Rika_4.TabIndex = 29
        Me.Lbl38Rika_4.Text = "B"
        '
        'Lbl38On_1
        '
        Me.Lbl38On_1.AutoSize = True
        Me.Lbl38On_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38On_1.Location = New System.Drawing.Point(584, 3)
        Me.Lbl38On_1.Name = "Lbl38On_1"
        Me.Lbl38On_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38On_1.TabIndex = 30
        Me.Lbl38On_1.Text = "B"
        '
        'Lbl38Sei_2
        '
        Me.Lbl38Sei_2.AutoSize = True
        Me.Lbl38Sei_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sei_2.Location = New System.Drawing.Point(538, 3)
        Me.Lbl38Sei_2.Name = "Lbl38Sei_2"
        Me.Lbl38Sei_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sei_2.TabIndex = 37
        Me.Lbl38Sei_2.Text = "B"
        '
        'Lbl38Sei_1
        '
        Me.Lbl38Sei_1.AutoSize = True
        Me.Lbl38Sei_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sei_1.Location = New System.Drawing.Point(515, 3)
        Me.Lbl38Sei_1.Name = "Lbl38Sei_1"
        Me.Lbl38Sei_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sei_1.TabIndex = 32
        Me.Lbl38Sei_1.Text = "B"
        '
        'Lbl38Rika_3
        '
        Me.Lbl38Rika_3.AutoSize = True
        Me.Lbl38Rika_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Rika_3.Location = New System.Drawing.Point(469, 3)
        Me.Lbl38Rika_3.Name = "Lbl38Rika_3"
        Me.Lbl38Rika_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Rika_3.TabIndex = 28
        Me.Lbl38Rika_3.Text = "B"
        '
        'Lbl38San_4
        '
        Me.Lbl38San_4.AutoSize = True
        Me.Lbl38San_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38San_4.Location = New System.Drawing.Point(400, 3)
        Me.Lbl38San_4.Name = "Lbl38San_4"
        Me.Lbl38San_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38San_4.TabIndex = 28
        Me.Lbl38San_4.Text = "B"
        '
        'Lbl38Rika_2
        '
        Me.Lbl38Rika_2.AutoSize = True
        Me.Lbl38Rika_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Rika_2.Location = New System.Drawing.Point(446, 3)
        Me.Lbl38Rika_2.Name = "Lbl38Rika_2"
        Me.Lbl38Rika_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Rika_2.TabIndex = 27
        Me.Lbl38Rika_2.Text = "B"
        '
        'Lbl38San_1
        '
        Me.Lbl38San_1.AutoSize = True
        Me.Lbl38San_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38San_1.Location = New System.Drawing.Point(331, 3)
        Me.Lbl38San_1.Name = "Lbl38San_1"
        Me.Lbl38San_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38San_1.TabIndex = 28
        Me.Lbl38San_1.Text = "B"
        '
        'Lbl38Rika_1
        '
        Me.Lbl38Rika_1.AutoSize = True
        Me.Lbl38Rika_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Rika_1.Location = New System.Drawing.Point(423, 3)
        Me.Lbl38Rika_1.Name = "Lbl38Rika_1"
        Me.Lbl38Rika_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Rika_1.TabIndex = 26
        Me.Lbl38Rika_1.Text = "B"
        '
        'Lbl38San_3
        '
        Me.Lbl38San_3.AutoSize = True
        Me.Lbl38San_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38San_3.Location = New System.Drawing.Point(377, 3)
        Me.Lbl38San_3.Name = "Lbl38San_3"
        Me.Lbl38San_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38San_3.TabIndex = 27
        Me.Lbl38San_3.Text = "B"
        '
        'Lbl38Sya_2
        '
        Me.Lbl38Sya_2.AutoSize = True
        Me.Lbl38Sya_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sya_2.Location = New System.Drawing.Point(262, 3)
        Me.Lbl38Sya_2.Name = "Lbl38Sya_2"
        Me.Lbl38Sya_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sya_2.TabIndex = 28
        Me.Lbl38Sya_2.Text = "B"
        '
        'Lbl38San_2
        '
        Me.Lbl38San_2.AutoSize = True
        Me.Lbl38San_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38San_2.Location = New System.Drawing.Point(354, 3)
        Me.Lbl38San_2.Name = "Lbl38San_2"
        Me.Lbl38San_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38San_2.TabIndex = 26
        Me.Lbl38San_2.Text = "B"
        '
        'Lbl38Sya_4
        '
        Me.Lbl38Sya_4.AutoSize = True
        Me.Lbl38Sya_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Sya_4.Location = New System.Drawing.Point(308, 3)
        Me.Lbl38Sya_4.Name = "Lbl38Sya_4"
        Me.Lbl38Sya_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Sya_4.TabIndex = 27
        Me.Lbl38Sya_4.Text = "B"
        '
        'Lbl38Koku_4
        '
        Me.Lbl38Koku_4.AutoSize = True
        Me.Lbl38Koku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
