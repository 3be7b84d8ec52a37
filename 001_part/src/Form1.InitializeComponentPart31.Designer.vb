Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        '
        'Lbl8Toku_3
        '
        Me.Lbl8Toku_3.Text = "-"
        Me.Lbl8Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Toku_2
        '
        Me.Lbl8Toku_2.AutoSize = True
        Me.Lbl8Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl8Toku_2.Name = "Lbl8Toku_2"
        Me.Lbl8Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Toku_2.TabIndex = 26
        Me.Lbl8Toku_2.Text = "-"
        Me.Lbl8Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name8_2
        '
        Me.Name8_2.AutoSize = True
        Me.Name8_2.Location = New System.Drawing.Point(3, 6)
        Me.Name8_2.Name = "Name8_2"
        Me.Name8_2.Size = New System.Drawing.Size(40, 12)
        Me.Name8_2.TabIndex = 12
        Me.Name8_2.Text = "Name8"
        '
        'P_Name7_2
        '
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_9)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_7)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_4)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_6)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_10)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_1)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_8)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_5)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_3)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Kou_2)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Toku_4)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Toku_1)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Toku_3)
        Me.P_Name7_2.Controls.Add(Me.Lbl7Toku_2)
        Me.P_Name7_2.Controls.Add(Me.Name7_2)
        Me.P_Name7_2.Location = New System.Drawing.Point(2, 169)
        Me.P_Name7_2.Name = "P_Name7_2"
        Me.P_Name7_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name7_2.TabIndex = 103
        '
        'Lbl7Kou_9
        '
        Me.Lbl7Kou_9.AutoSize = True
        Me.Lbl7Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl7Kou_9.Name = "Lbl7Kou_9"
        Me.Lbl7Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_9.TabIndex = 97
        Me.Lbl7Kou_9.Text = "-"
        Me.Lbl7Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_7
        '
        Me.Lbl7Kou_7.AutoSize = True
        Me.Lbl7Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl7Kou_7.Name = "Lbl7Kou_7"
        Me.Lbl7Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_7.TabIndex = 40
        Me.Lbl7Kou_7.Text = "-"
        Me.Lbl7Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_4
        '
        Me.Lbl7Kou_4.AutoSize = True
        Me.Lbl7Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl7Kou_4.Name = "Lbl7Kou_4"
        Me.Lbl7Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_4.TabIndex = 41
        Me.Lbl7Kou_4.Text = "-"
        Me.Lbl7Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_6
        '
        Me.Lbl7Kou_6.AutoSize = True
        Me.Lbl7Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl7Kou_6.Name = "Lbl7Kou_6"
        Me.Lbl7Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_6.TabIndex = 35
        Me.Lbl7Kou_6.Text = "-"
        Me.Lbl7Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_10
        '
        Me.Lbl7Kou_10.AutoSize = True
        Me.Lbl7Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl7Kou_10.Name = "Lbl7Kou_10"
        Me.Lbl7Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_10.TabIndex = 94
        Me.Lbl7Kou_10.Text = "-"
        Me.Lbl7Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_1
        '
        Me.Lbl7Kou_1.AutoSize = True
        Me.Lbl7Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl7Kou_1.Name = "Lbl7Kou_1"
        Me.Lbl7Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_1.TabIndex = 29
        Me.Lbl7Kou_1.Text = "-"
        Me.Lbl7Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_8
        '
        Me.Lbl7Kou_8.AutoSize = True
        Me.Lbl7Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl7Kou_8.Name = "Lbl7Kou_8"
        Me.Lbl7Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_8.TabIndex = 96
        Me.Lbl7Kou_8.Text = "-"
        Me.Lbl7Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_5
        '
        Me.Lbl7Kou_5.AutoSize = True
        Me.Lbl7Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl7Kou_5.Name = "Lbl7Kou_5"
        Me.Lbl7Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_5.TabIndex = 30
        Me.Lbl7Kou_5.Text = "-"
        Me.Lbl7Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_3
        '
        Me.Lbl7Kou_3.AutoSize = True
        Me.Lbl7Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl7Kou_3.Name = "Lbl7Kou_3"
        Me.Lbl7Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_3.TabIndex = 37
        Me.Lbl7Kou_3.Text = "-"
        Me.Lbl7Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Kou_2
        '
        Me.Lbl7Kou_2.AutoSize = True
        Me.Lbl7Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl7Kou_2.Name = "Lbl7Kou_2"
        Me.Lbl7Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Kou_2.TabIndex = 32
        Me.Lbl7Kou_2.Text = "-"
        Me.Lbl7Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Toku_4
        '
        Me.Lbl7Toku_4.AutoSize = True
        Me.Lbl7Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl7Toku_4.Name = "Lbl7Toku_4"
        Me.Lbl7Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Toku_4.TabIndex = 28
        Me.Lbl7Toku_4.Text = "-"
        Me.Lbl7Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Toku_1
        '
        Me.Lbl7Toku_1.AutoSize = True
        Me.Lbl7Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl7Toku_1.Name = "Lbl7Toku_1"
        Me.Lbl7Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Toku_1.TabIndex = 28
        Me.Lbl7Toku_1.Text = "-"
        Me.Lbl7Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Toku_3
        '
        Me.Lbl7Toku_3.AutoSize = True
        Me.Lbl7Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl7Toku_3.Name = "Lbl7Toku_3"
        Me.Lbl7Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Toku_3.TabIndex = 27
        Me.Lbl7Toku_3.Text = "-"
        Me.Lbl7Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl7Toku_2
        '
        Me.Lbl7Toku_2.AutoSize = True
        Me.Lbl7Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl7Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl7Toku_2.Name = "Lbl7Toku_2"
        Me.Lbl7Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl7Toku_2.TabIndex = 26
        Me.Lbl7Toku_2.Text = "-"
        Me.Lbl7Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name7_2
        '
        Me.Name7_2.AutoSize = True
        Me.Name7_2.Location = New System.Drawing.Point(3, 6)
        Me.Name7_2.Name = "Name7_2"
        Me.Name7_2.Size = New System.Drawing.Size(40, 12)
        Me.Name7_2.TabIndex = 12
        Me.Name7_2.Text = "Name7"
        '
        'P_Name6_2
        '
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_9)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_7)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_4)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_6)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_10)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_1)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_8)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_5)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_3)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Kou_2)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Toku_4)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Toku_1)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Toku_3)
        Me.P_Name6_2.Controls.Add(Me.Lbl6Toku_2)
        Me.P_Name6_2.Controls.Add(Me.Name6_2)
        Me.P_Name6_2.Location = New System.Drawing.Point(2, 142)
        Me.P_Name6_2.Name = "P_Name6_2"
        Me.P_Name6_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name6_2.TabIndex = 102
        '
        'Lbl6Kou_9
        '
        Me.Lbl6Kou_9.AutoSize = True
        Me.Lbl6Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl6Kou_9.Name = "Lbl6Kou_9"
        Me.Lbl6Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_9.TabIndex = 97
        Me.Lbl6Kou_9.Text = "-"
        Me.Lbl6Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_7
        '
        Me.Lbl6Kou_7.AutoSize = True
        Me.Lbl6Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl6Kou_7.Name = "Lbl6Kou_7"
        Me.Lbl6Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_7.TabIndex = 40
        Me.Lbl6Kou_7.Text = "-"
        Me.Lbl6Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_4
        '
        Me.Lbl6Kou_4.AutoSize = True
        Me.Lbl6Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl6Kou_4.Name = "Lbl6Kou_4"
        Me.Lbl6Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_4.TabIndex = 41
        Me.Lbl6Kou_4.Text = "-"
        Me.Lbl6Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_6
        '
        Me.Lbl6Kou_6.AutoSize = True
        Me.Lbl6Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl6Kou_6.Name = "Lbl6Kou_6"
        Me.Lbl6Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_6.TabIndex = 35
        Me.Lbl6Kou_6.Text = "-"
        Me.Lbl6Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_10
        '
        Me.Lbl6Kou_10.AutoSize = True
        Me.Lbl6Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl6Kou_10.Name = "Lbl6Kou_10"
        Me.Lbl6Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_10.TabIndex = 94
        Me.Lbl6Kou_10.Text = "-"
        Me.Lbl6Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_1
        '
        Me.Lbl6Kou_1.AutoSize = True
        Me.Lbl6Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl6Kou_1.Name = "Lbl6Kou_1"
        Me.Lbl6Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_1.TabIndex = 29
        Me.Lbl6Kou_1.Text = "-"
        Me.Lbl6Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_8
        '
        Me.Lbl6Kou_8.AutoSize = True
        Me.Lbl6Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl6Kou_8.Name = "Lbl6Kou_8"
        Me.Lbl6Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_8.TabIndex = 96
        Me.Lbl6Kou_8.Text = "-"
        Me.Lbl6Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_5
        '
        Me.Lbl6Kou_5.AutoSize = True
        Me.Lbl6Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl6Kou_5.Name = "Lbl6Kou_5"
        Me.Lbl6Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_5.TabIndex = 30
        Me.Lbl6Kou_5.Text = "-"
        Me.Lbl6Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_3
        '
        Me.Lbl6Kou_3.AutoSize = True
        Me.Lbl6Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl6Kou_3.Name = "Lbl6Kou_3"
        Me.Lbl6Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_3.TabIndex = 37
        Me.Lbl6Kou_3.Text = "-"
        Me.Lbl6Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Kou_2
        '
        Me.Lbl6Kou_2.AutoSize = True
        Me.Lbl6Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl6Kou_2.Name = "Lbl6Kou_2"
        Me.Lbl6Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Kou_2.TabIndex = 32
        Me.Lbl6Kou_2.Text = "-"
        Me.Lbl6Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Toku_4
        '
        Me.Lbl6Toku_4.AutoSize = True
        Me.Lbl6Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl6Toku_4.Name = "Lbl6Toku_4"
        Me.Lbl6Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Toku_4.TabIndex = 28
        Me.Lbl6Toku_4.Text = "-"
        Me.Lbl6Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Toku_1
        '
        Me.Lbl6Toku_1.AutoSize = True
        Me.Lbl6Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl6Toku_1.Name = "Lbl6Toku_1"
        Me.Lbl6Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Toku_1.TabIndex = 28
        Me.Lbl6Toku_1.Text = "-"
        Me.Lbl6Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Toku_3
        '
        Me.Lbl6Toku_3.AutoSize = True
        Me.Lbl6Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl6Toku_3.Name = "Lbl6Toku_3"
        Me.Lbl6Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Toku_3.TabIndex = 27
        Me.Lbl6Toku_3.Text = "-"
        Me.Lbl6Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl6Toku_2
        '
        Me.Lbl6Toku_2.AutoSize = True
        Me.Lbl6Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl6Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl6Toku_2.Name = "Lbl6Toku_2"
        Me.Lbl6Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl6Toku_2.TabIndex = 26
        Me.Lbl6Toku_2.Text = "-"
        Me.Lbl6Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name6_2
        '
        Me.Name6_2.AutoSize = True
        Me.Name6_2.Location = New System.Drawing.Point(3, 6)
        Me.Name6_2.Name = "Name6_2"
        Me.Name6_2.Size = New System.Drawing.Size(40, 12)
        Me.Name6_2.TabIndex = 12
        Me.Name6_2.Text = "Name6"
        '
        'P_Name5_2
        '
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_9)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_7)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_4)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_6)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_10)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_1)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_8)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_5)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_3)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Kou_2)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Toku_4)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Toku_1)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Toku_3)
        Me.P_Name5_2.Controls.Add(Me.Lbl5Toku_2)
        Me.P_Name5_2.Controls.Add(Me.Name5_2)
        Me.P_Name5_2.Location = New System.Drawing.Point(2, 115)
        Me.P_Name5_2.Name = "P_Name5_2"
        Me.P_Name5_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name5_2.TabIndex = 101
        '
        'Lbl5Kou_9
        '
        Me.Lbl5Kou_9.AutoSize = True
        Me.Lbl5Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl5Kou_9.Name = "Lbl5Kou_9"
        Me.Lbl5Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_9.TabIndex = 97
        Me.Lbl5Kou_9.Text = "-"
        Me.Lbl5Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_7
        '
        Me.Lbl5Kou_7.AutoSize = True
        Me.Lbl5Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl5Kou_7.Name = "Lbl5Kou_7"
        Me.Lbl5Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_7.TabIndex = 40
        Me.Lbl5Kou_7.Text = "-"
        Me.Lbl5Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_4
        '
        Me.Lbl5Kou_4.AutoSize = True
        Me.Lbl5Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl5Kou_4.Name = "Lbl5Kou_4"
        Me.Lbl5Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_4.TabIndex = 41
        Me.Lbl5Kou_4.Text = "-"
        Me.Lbl5Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_6
        '
        Me.Lbl5Kou_6.AutoSize = True
        Me.Lbl5Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl5Kou_6.Name = "Lbl5Kou_6"
        Me.Lbl5Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_6.TabIndex = 35
        Me.Lbl5Kou_6.Text = "-"
        Me.Lbl5Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_10
        '
        Me.Lbl5Kou_10.AutoSize = True
        Me.Lbl5Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl5Kou_10.Name = "Lbl5Kou_10"
        Me.Lbl5Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_10.TabIndex = 94
        Me.Lbl5Kou_10.Text = "-"
        Me.Lbl5Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_1
        '
        Me.Lbl5Kou_1.AutoSize = True
        Me.Lbl5Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl5Kou_1.Name = "Lbl5Kou_1"
        Me.Lbl5Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_1.TabIndex = 29
        Me.Lbl5Kou_1.Text = "-"
        Me.Lbl5Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_8
        '
        Me.Lbl5Kou_8.AutoSize = True
        Me.Lbl5Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl5Kou_8.Name = "Lbl5Kou_8"
        Me.Lbl5Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_8.TabIndex = 96
        Me.Lbl5Kou_8.Text = "-"
        Me.Lbl5Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_5
        '
        Me.Lbl5Kou_5.AutoSize = True
        Me.Lbl5Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl5Kou_5.Name = "Lbl5Kou_5"
        Me.Lbl5Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_5.TabIndex = 30
        Me.Lbl5Kou_5.Text = "-"
        Me.Lbl5Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_3
        '
        Me.Lbl5Kou_3.AutoSize = True
        Me.Lbl5Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl5Kou_3.Name = "Lbl5Kou_3"
        Me.Lbl5Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_3.TabIndex = 37
        Me.Lbl5Kou_3.Text = "-"
        Me.Lbl5Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Kou_2
        '
        Me.Lbl5Kou_2.AutoSize = True
        Me.Lbl5Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl5Kou_2.Name = "Lbl5Kou_2"
        Me.Lbl5Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Kou_2.TabIndex = 32
        Me.Lbl5Kou_2.Text = "-"
        Me.Lbl5Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Toku_4
        '
        Me.Lbl5Toku_4.AutoSize = True
        Me.Lbl5Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl5Toku_4.Name = "Lbl5Toku_4"
        Me.Lbl5Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Toku_4.TabIndex = 28
        Me.Lbl5Toku_4.Text = "-"
        Me.Lbl5Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Toku_1
        '
        Me.Lbl5Toku_1.AutoSize = True
        Me.Lbl5Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl5Toku_1.Name = "Lbl5Toku_1"
        Me.Lbl5Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Toku_1.TabIndex = 28
        Me.Lbl5Toku_1.Text = "-"
        Me.Lbl5Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Toku_3
        '
        Me.Lbl5Toku_3.AutoSize = True
        Me.Lbl5Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl5Toku_3.Name = "Lbl5Toku_3"
        Me.Lbl5Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Toku_3.TabIndex = 27
        Me.Lbl5Toku_3.Text = "-"
        Me.Lbl5Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl5Toku_2
        '
        Me.Lbl5Toku_2.AutoSize = True
        Me.Lbl5Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl5Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl5Toku_2.Name = "Lbl5Toku_2"
        Me.Lbl5Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl5Toku_2.TabIndex = 26
        Me.Lbl5Toku_2.Text = "-"
        Me.Lbl5Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name5_2
        '
        Me.Name5_2.AutoSize = True
        Me.Name5_2.Location = New System.Drawing.Point(3, 6)
        Me.Name5_2.Name = "Name5_2"
        Me.Name5_2.Size = New System.Drawing.Size(40, 12)
        Me.Name5_2.TabIndex = 12
        Me.Name5_2.Text = "Name5"
        '
        'P_Name4_2
        '
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_9)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_7)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_4)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_6)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_10)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_1)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_8)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_5)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_3)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Kou_2)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Toku_4)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Toku_1)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Toku_3)
        Me.P_Name4_2.Controls.Add(Me.Lbl4Toku_2)
        Me.P_Name4_2.Controls.Add(Me.Name4_2)
        Me.P_Name4_2.Location = New System.Drawing.Point(2, 88)
        Me.P_Name4_2.Name = "P_Name4_2"
        Me.P_Name4_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name4_2.TabIndex = 100
        '
        'Lbl4Kou_9
        '
        Me.Lbl4Kou_9.AutoSize = True
        Me.Lbl4Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl4Kou_9.Name = "Lbl4Kou_9"
        Me.Lbl4Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_9.TabIndex = 97
        Me.Lbl4Kou_9.Text = "-"
        Me.Lbl4Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_7
        '
        Me.Lbl4Kou_7.AutoSize = True
        Me.Lbl4Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl4Kou_7.Name = "Lbl4Kou_7"
        Me.Lbl4Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_7.TabIndex = 40
        Me.Lbl4Kou_7.Text = "-"
        Me.Lbl4Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_4
        '
        Me.Lbl4Kou_4.AutoSize = True
        Me.Lbl4Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl4Kou_4.Name = "Lbl4Kou_4"
        Me.Lbl4Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_4.TabIndex = 41
        Me.Lbl4Kou_4.Text = "-"
        Me.Lbl4Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_6
        '
        Me.Lbl4Kou_6.AutoSize = True
        Me.Lbl4Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl4Kou_6.Name = "Lbl4Kou_6"
        Me.Lbl4Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_6.TabIndex = 35
        Me.Lbl4Kou_6.Text = "-"
        Me.Lbl4Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_10
        '
        Me.Lbl4Kou_10.AutoSize = True
        Me.Lbl4Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl4Kou_10.Name = "Lbl4Kou_10"
        Me.Lbl4Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_10.TabIndex = 94
        Me.Lbl4Kou_10.Text = "-"
        Me.Lbl4Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_1
        '
        Me.Lbl4Kou_1.AutoSize = True
        Me.Lbl4Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl4Kou_1.Name = "Lbl4Kou_1"
        Me.Lbl4Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_1.TabIndex = 29
        Me.Lbl4Kou_1.Text = "-"
        Me.Lbl4Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_8
        '
        Me.Lbl4Kou_8.AutoSize = True
        Me.Lbl4Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl4Kou_8.Name = "Lbl4Kou_8"
        Me.Lbl4Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_8.TabIndex = 96
        Me.Lbl4Kou_8.Text = "-"
        Me.Lbl4Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_5
        '
        Me.Lbl4Kou_5.AutoSize = True
        Me.Lbl4Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl4Kou_5.Name = "Lbl4Kou_5"
        Me.Lbl4Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_5.TabIndex = 30
        Me.Lbl4Kou_5.Text = "-"
        Me.Lbl4Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_3
        '
        Me.Lbl4Kou_3.AutoSize = True
        Me.Lbl4Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl4Kou_3.Name = "Lbl4Kou_3"
        Me.Lbl4Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_3.TabIndex = 37
        Me.Lbl4Kou_3.Text = "-"
        Me.Lbl4Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Kou_2
        '
        Me.Lbl4Kou_2.AutoSize = True
        Me.Lbl4Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl4Kou_2.Name = "Lbl4Kou_2"
        Me.Lbl4Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Kou_2.TabIndex = 32
        Me.Lbl4Kou_2.Text = "-"
        Me.Lbl4Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Toku_4
        '
        Me.Lbl4Toku_4.AutoSize = True
        Me.Lbl4Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl4Toku_4.Name = "Lbl4Toku_4"
        Me.Lbl4Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Toku_4.TabIndex = 28
        Me.Lbl4Toku_4.Text = "-"
        Me.Lbl4Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Toku_1
        '
        Me.Lbl4Toku_1.AutoSize = True
        Me.Lbl4Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl4Toku_1.Name = "Lbl4Toku_1"
        Me.Lbl4Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Toku_1.TabIndex = 28
        Me.Lbl4Toku_1.Text = "-"
        Me.Lbl4Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Toku_3
        '
        Me.Lbl4Toku_3.AutoSize = True
        Me.Lbl4Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl4Toku_3.Name = "Lbl4Toku_3"
        Me.Lbl4Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Toku_3.TabIndex = 27
        Me.Lbl4Toku_3.Text = "-"
        Me.Lbl4Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl4Toku_2
        '
        Me.Lbl4Toku_2.AutoSize = True
        Me.Lbl4Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl4Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl4Toku_2.Name = "Lbl4Toku_2"
        Me.Lbl4Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl4Toku_2.TabIndex = 26
        Me.Lbl4Toku_2.Text = "-"
        Me.Lbl4Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name4_2
        '
        Me.Name4_2.AutoSize = True
        Me.Name4_2.Location = New System.Drawing.Point(3, 6)
        Me.Name4_2.Name = "Name4_2"
        Me.Name4_2.Size = New System.Drawing.Size(40, 12)
        Me.Name4_2.TabIndex = 12
        Me.Name4_2.Text = "Name4"
        '
        'P_Name3_2
        '
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_9)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_7)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_4)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_6)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_10)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_1)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_8)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_5)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_3)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Kou_2)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Toku_4)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Toku_1)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Toku_3)
        Me.P_Name3_2.Controls.Add(Me.Lbl3Toku_2)
        Me.P_Name3_2.Controls.Add(Me.Name3_2)
        Me.P_Name3_2.Location = New System.Drawing.Point(2, 61)
        Me.P_Name3_2.Name = "P_Name3_2"
        Me.P_Name3_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name3_2.TabIndex = 99
        '
        'Lbl3Kou_9
        '
        Me.Lbl3Kou_9.AutoSize = True
        Me.Lbl3Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl3Kou_9.Name = "Lbl3Kou_9"
        Me.Lbl3Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_9.TabIndex = 97
        Me.Lbl3Kou_9.Text = "-"
        Me.Lbl3Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_7
        '
        Me.Lbl3Kou_7.AutoSize = True
        Me.Lbl3Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl3Kou_7.Name = "Lbl3Kou_7"
        Me.Lbl3Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_7.TabIndex = 40
        Me.Lbl3Kou_7.Text = "-"
        Me.Lbl3Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_4
        '
        Me.Lbl3Kou_4.AutoSize = True
        Me.Lbl3Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl3Kou_4.Name = "Lbl3Kou_4"
        Me.Lbl3Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_4.TabIndex = 41
        Me.Lbl3Kou_4.Text = "-"
        Me.Lbl3Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_6
        '
        Me.Lbl3Kou_6.AutoSize = True
        Me.Lbl3Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl3Kou_6.Name = "Lbl3Kou_6"
        Me.Lbl3Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_6.TabIndex = 35
        Me.Lbl3Kou_6.Text = "-"
        Me.Lbl3Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_10
        '
        Me.Lbl3Kou_10.AutoSize = True
        Me.Lbl3Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl3Kou_10.Name = "Lbl3Kou_10"
        Me.Lbl3Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_10.TabIndex = 94
        Me.Lbl3Kou_10.Text = "-"
        Me.Lbl3Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_1
        '
        Me.Lbl3Kou_1.AutoSize = True
        Me.Lbl3Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl3Kou_1.Name = "Lbl3Kou_1"
        Me.Lbl3Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_1.TabIndex = 29
        Me.Lbl3Kou_1.Text = "-"
        Me.Lbl3Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_8
        '
        Me.Lbl3Kou_8.AutoSize = True
        Me.Lbl3Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl3Kou_8.Name = "Lbl3Kou_8"
        Me.Lbl3Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_8.TabIndex = 96
        Me.Lbl3Kou_8.Text = "-"
        Me.Lbl3Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_5
        '
        Me.Lbl3Kou_5.AutoSize = True
        Me.Lbl3Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl3Kou_5.Name = "Lbl3Kou_5"
        Me.Lbl3Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_5.TabIndex = 30
        Me.Lbl3Kou_5.Text = "-"
        Me.Lbl3Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_3
        '
        Me.Lbl3Kou_3.AutoSize = True
        Me.Lbl3Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl3Kou_3.Name = "Lbl3Kou_3"
        Me.Lbl3Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_3.TabIndex = 37
        Me.Lbl3Kou_3.Text = "-"
        Me.Lbl3Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Kou_2
        '
        Me.Lbl3Kou_2.AutoSize = True
        Me.Lbl3Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl3Kou_2.Name = "Lbl3Kou_2"
        Me.Lbl3Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Kou_2.TabIndex = 32
        Me.Lbl3Kou_2.Text = "-"
        Me.Lbl3Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Toku_4
        '
        Me.Lbl3Toku_4.AutoSize = True
        Me.Lbl3Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl3Toku_4.Name = "Lbl3Toku_4"
        Me.Lbl3Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Toku_4.TabIndex = 28
        Me.Lbl3Toku_4.Text = "-"
        Me.Lbl3Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Toku_1
        '
        Me.Lbl3Toku_1.AutoSize = True
        Me.Lbl3Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl3Toku_1.Name = "Lbl3Toku_1"
        Me.Lbl3Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Toku_1.TabIndex = 28
        Me.Lbl3Toku_1.Text = "-"
        Me.Lbl3Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Toku_3
        '
        Me.Lbl3Toku_3.AutoSize = True
        Me.Lbl3Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl3Toku_3.Name = "Lbl3Toku_3"
        Me.Lbl3Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Toku_3.TabIndex = 27
        Me.Lbl3Toku_3.Text = "-"
        Me.Lbl3Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl3Toku_2
        '
        Me.Lbl3Toku_2.AutoSize = True
        Me.Lbl3Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl3Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl3Toku_2.Name = "Lbl3Toku_2"
        Me.Lbl3Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl3Toku_2.TabIndex = 26
        Me.Lbl3Toku_2.Text = "-"
        Me.Lbl3Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name3_2
        '
        Me.Name3_2.AutoSize = True
        Me.Name3_2.Location = New System.Drawing.Point(3, 6)
        Me.Name3_2.Name = "Name3_2"
        Me.Name3_2.Size = New System.Drawing.Size(40, 12)
        Me.Name3_2.TabIndex = 12
        Me.Name3_2.Text = "Name3"
        '
        'P_Name2_2
        '
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_9)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_7)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_4)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_6)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_10)
    End Sub

End Class
