Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart30()
        '
        'Lbl13Toku_1
        '
        Me.Lbl13Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl13Toku_1.Name = "Lbl13Toku_1"
        Me.Lbl13Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Toku_1.TabIndex = 28
        Me.Lbl13Toku_1.Text = "-"
        Me.Lbl13Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Toku_3
        '
        Me.Lbl13Toku_3.AutoSize = True
        Me.Lbl13Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl13Toku_3.Name = "Lbl13Toku_3"
        Me.Lbl13Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Toku_3.TabIndex = 27
        Me.Lbl13Toku_3.Text = "-"
        Me.Lbl13Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Toku_2
        '
        Me.Lbl13Toku_2.AutoSize = True
        Me.Lbl13Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl13Toku_2.Name = "Lbl13Toku_2"
        Me.Lbl13Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Toku_2.TabIndex = 26
        Me.Lbl13Toku_2.Text = "-"
        Me.Lbl13Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name13_2
        '
        Me.Name13_2.AutoSize = True
        Me.Name13_2.Location = New System.Drawing.Point(3, 6)
        Me.Name13_2.Name = "Name13_2"
        Me.Name13_2.Size = New System.Drawing.Size(46, 12)
        Me.Name13_2.TabIndex = 12
        Me.Name13_2.Text = "Name13"
        '
        'P_Name12_2
        '
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_9)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_7)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_4)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_6)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_10)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_1)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_8)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_5)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_3)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Kou_2)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Toku_4)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Toku_1)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Toku_3)
        Me.P_Name12_2.Controls.Add(Me.Lbl12Toku_2)
        Me.P_Name12_2.Controls.Add(Me.Name12_2)
        Me.P_Name12_2.Location = New System.Drawing.Point(2, 304)
        Me.P_Name12_2.Name = "P_Name12_2"
        Me.P_Name12_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name12_2.TabIndex = 108
        '
        'Lbl12Kou_9
        '
        Me.Lbl12Kou_9.AutoSize = True
        Me.Lbl12Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl12Kou_9.Name = "Lbl12Kou_9"
        Me.Lbl12Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_9.TabIndex = 97
        Me.Lbl12Kou_9.Text = "-"
        Me.Lbl12Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_7
        '
        Me.Lbl12Kou_7.AutoSize = True
        Me.Lbl12Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl12Kou_7.Name = "Lbl12Kou_7"
        Me.Lbl12Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_7.TabIndex = 40
        Me.Lbl12Kou_7.Text = "-"
        Me.Lbl12Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_4
        '
        Me.Lbl12Kou_4.AutoSize = True
        Me.Lbl12Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl12Kou_4.Name = "Lbl12Kou_4"
        Me.Lbl12Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_4.TabIndex = 41
        Me.Lbl12Kou_4.Text = "-"
        Me.Lbl12Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_6
        '
        Me.Lbl12Kou_6.AutoSize = True
        Me.Lbl12Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl12Kou_6.Name = "Lbl12Kou_6"
        Me.Lbl12Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_6.TabIndex = 35
        Me.Lbl12Kou_6.Text = "-"
        Me.Lbl12Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_10
        '
        Me.Lbl12Kou_10.AutoSize = True
        Me.Lbl12Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl12Kou_10.Name = "Lbl12Kou_10"
        Me.Lbl12Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_10.TabIndex = 94
        Me.Lbl12Kou_10.Text = "-"
        Me.Lbl12Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_1
        '
        Me.Lbl12Kou_1.AutoSize = True
        Me.Lbl12Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl12Kou_1.Name = "Lbl12Kou_1"
        Me.Lbl12Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_1.TabIndex = 29
        Me.Lbl12Kou_1.Text = "-"
        Me.Lbl12Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_8
        '
        Me.Lbl12Kou_8.AutoSize = True
        Me.Lbl12Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl12Kou_8.Name = "Lbl12Kou_8"
        Me.Lbl12Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_8.TabIndex = 96
        Me.Lbl12Kou_8.Text = "-"
        Me.Lbl12Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_5
        '
        Me.Lbl12Kou_5.AutoSize = True
        Me.Lbl12Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl12Kou_5.Name = "Lbl12Kou_5"
        Me.Lbl12Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_5.TabIndex = 30
        Me.Lbl12Kou_5.Text = "-"
        Me.Lbl12Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_3
        '
        Me.Lbl12Kou_3.AutoSize = True
        Me.Lbl12Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl12Kou_3.Name = "Lbl12Kou_3"
        Me.Lbl12Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_3.TabIndex = 37
        Me.Lbl12Kou_3.Text = "-"
        Me.Lbl12Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Kou_2
        '
        Me.Lbl12Kou_2.AutoSize = True
        Me.Lbl12Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl12Kou_2.Name = "Lbl12Kou_2"
        Me.Lbl12Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Kou_2.TabIndex = 32
        Me.Lbl12Kou_2.Text = "-"
        Me.Lbl12Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Toku_4
        '
        Me.Lbl12Toku_4.AutoSize = True
        Me.Lbl12Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl12Toku_4.Name = "Lbl12Toku_4"
        Me.Lbl12Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Toku_4.TabIndex = 28
        Me.Lbl12Toku_4.Text = "-"
        Me.Lbl12Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Toku_1
        '
        Me.Lbl12Toku_1.AutoSize = True
        Me.Lbl12Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl12Toku_1.Name = "Lbl12Toku_1"
        Me.Lbl12Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Toku_1.TabIndex = 28
        Me.Lbl12Toku_1.Text = "-"
        Me.Lbl12Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Toku_3
        '
        Me.Lbl12Toku_3.AutoSize = True
        Me.Lbl12Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl12Toku_3.Name = "Lbl12Toku_3"
        Me.Lbl12Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Toku_3.TabIndex = 27
        Me.Lbl12Toku_3.Text = "-"
        Me.Lbl12Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Toku_2
        '
        Me.Lbl12Toku_2.AutoSize = True
        Me.Lbl12Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl12Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl12Toku_2.Name = "Lbl12Toku_2"
        Me.Lbl12Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl12Toku_2.TabIndex = 26
        Me.Lbl12Toku_2.Text = "-"
        Me.Lbl12Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name12_2
        '
        Me.Name12_2.AutoSize = True
        Me.Name12_2.Location = New System.Drawing.Point(3, 6)
        Me.Name12_2.Name = "Name12_2"
        Me.Name12_2.Size = New System.Drawing.Size(46, 12)
        Me.Name12_2.TabIndex = 12
        Me.Name12_2.Text = "Name12"
        '
        'P_Name11_2
        '
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_9)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_7)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_4)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_6)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_10)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_1)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_8)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_5)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_3)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Kou_2)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Toku_4)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Toku_1)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Toku_3)
        Me.P_Name11_2.Controls.Add(Me.Lbl11Toku_2)
        Me.P_Name11_2.Controls.Add(Me.Name11_2)
        Me.P_Name11_2.Location = New System.Drawing.Point(2, 277)
        Me.P_Name11_2.Name = "P_Name11_2"
        Me.P_Name11_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name11_2.TabIndex = 107
        '
        'Lbl11Kou_9
        '
        Me.Lbl11Kou_9.AutoSize = True
        Me.Lbl11Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl11Kou_9.Name = "Lbl11Kou_9"
        Me.Lbl11Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_9.TabIndex = 97
        Me.Lbl11Kou_9.Text = "-"
        Me.Lbl11Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_7
        '
        Me.Lbl11Kou_7.AutoSize = True
        Me.Lbl11Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl11Kou_7.Name = "Lbl11Kou_7"
        Me.Lbl11Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_7.TabIndex = 40
        Me.Lbl11Kou_7.Text = "-"
        Me.Lbl11Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_4
        '
        Me.Lbl11Kou_4.AutoSize = True
        Me.Lbl11Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl11Kou_4.Name = "Lbl11Kou_4"
        Me.Lbl11Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_4.TabIndex = 41
        Me.Lbl11Kou_4.Text = "-"
        Me.Lbl11Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_6
        '
        Me.Lbl11Kou_6.AutoSize = True
        Me.Lbl11Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl11Kou_6.Name = "Lbl11Kou_6"
        Me.Lbl11Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_6.TabIndex = 35
        Me.Lbl11Kou_6.Text = "-"
        Me.Lbl11Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_10
        '
        Me.Lbl11Kou_10.AutoSize = True
        Me.Lbl11Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl11Kou_10.Name = "Lbl11Kou_10"
        Me.Lbl11Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_10.TabIndex = 94
        Me.Lbl11Kou_10.Text = "-"
        Me.Lbl11Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_1
        '
        Me.Lbl11Kou_1.AutoSize = True
        Me.Lbl11Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl11Kou_1.Name = "Lbl11Kou_1"
        Me.Lbl11Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_1.TabIndex = 29
        Me.Lbl11Kou_1.Text = "-"
        Me.Lbl11Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_8
        '
        Me.Lbl11Kou_8.AutoSize = True
        Me.Lbl11Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl11Kou_8.Name = "Lbl11Kou_8"
        Me.Lbl11Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_8.TabIndex = 96
        Me.Lbl11Kou_8.Text = "-"
        Me.Lbl11Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_5
        '
        Me.Lbl11Kou_5.AutoSize = True
        Me.Lbl11Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl11Kou_5.Name = "Lbl11Kou_5"
        Me.Lbl11Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_5.TabIndex = 30
        Me.Lbl11Kou_5.Text = "-"
        Me.Lbl11Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_3
        '
        Me.Lbl11Kou_3.AutoSize = True
        Me.Lbl11Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl11Kou_3.Name = "Lbl11Kou_3"
        Me.Lbl11Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_3.TabIndex = 37
        Me.Lbl11Kou_3.Text = "-"
        Me.Lbl11Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Kou_2
        '
        Me.Lbl11Kou_2.AutoSize = True
        Me.Lbl11Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl11Kou_2.Name = "Lbl11Kou_2"
        Me.Lbl11Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Kou_2.TabIndex = 32
        Me.Lbl11Kou_2.Text = "-"
        Me.Lbl11Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Toku_4
        '
        Me.Lbl11Toku_4.AutoSize = True
        Me.Lbl11Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl11Toku_4.Name = "Lbl11Toku_4"
        Me.Lbl11Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Toku_4.TabIndex = 28
        Me.Lbl11Toku_4.Text = "-"
        Me.Lbl11Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Toku_1
        '
        Me.Lbl11Toku_1.AutoSize = True
        Me.Lbl11Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl11Toku_1.Name = "Lbl11Toku_1"
        Me.Lbl11Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Toku_1.TabIndex = 28
        Me.Lbl11Toku_1.Text = "-"
        Me.Lbl11Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Toku_3
        '
        Me.Lbl11Toku_3.AutoSize = True
        Me.Lbl11Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl11Toku_3.Name = "Lbl11Toku_3"
        Me.Lbl11Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Toku_3.TabIndex = 27
        Me.Lbl11Toku_3.Text = "-"
        Me.Lbl11Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl11Toku_2
        '
        Me.Lbl11Toku_2.AutoSize = True
        Me.Lbl11Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl11Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl11Toku_2.Name = "Lbl11Toku_2"
        Me.Lbl11Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl11Toku_2.TabIndex = 26
        Me.Lbl11Toku_2.Text = "-"
        Me.Lbl11Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name11_2
        '
        Me.Name11_2.AutoSize = True
        Me.Name11_2.Location = New System.Drawing.Point(3, 6)
        Me.Name11_2.Name = "Name11_2"
        Me.Name11_2.Size = New System.Drawing.Size(46, 12)
        Me.Name11_2.TabIndex = 12
        Me.Name11_2.Text = "Name11"
        '
        'P_Name10_2
        '
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_9)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_7)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_4)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_6)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_10)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_1)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_8)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_5)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_3)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Kou_2)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Toku_4)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Toku_1)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Toku_3)
        Me.P_Name10_2.Controls.Add(Me.Lbl10Toku_2)
        Me.P_Name10_2.Controls.Add(Me.Name10_2)
        Me.P_Name10_2.Location = New System.Drawing.Point(2, 250)
        Me.P_Name10_2.Name = "P_Name10_2"
        Me.P_Name10_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name10_2.TabIndex = 106
        '
        'Lbl10Kou_9
        '
        Me.Lbl10Kou_9.AutoSize = True
        Me.Lbl10Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl10Kou_9.Name = "Lbl10Kou_9"
        Me.Lbl10Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_9.TabIndex = 97
        Me.Lbl10Kou_9.Text = "-"
        Me.Lbl10Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_7
        '
        Me.Lbl10Kou_7.AutoSize = True
        Me.Lbl10Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl10Kou_7.Name = "Lbl10Kou_7"
        Me.Lbl10Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_7.TabIndex = 40
        Me.Lbl10Kou_7.Text = "-"
        Me.Lbl10Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_4
        '
        Me.Lbl10Kou_4.AutoSize = True
        Me.Lbl10Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl10Kou_4.Name = "Lbl10Kou_4"
        Me.Lbl10Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_4.TabIndex = 41
        Me.Lbl10Kou_4.Text = "-"
        Me.Lbl10Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_6
        '
        Me.Lbl10Kou_6.AutoSize = True
        Me.Lbl10Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl10Kou_6.Name = "Lbl10Kou_6"
        Me.Lbl10Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_6.TabIndex = 35
        Me.Lbl10Kou_6.Text = "-"
        Me.Lbl10Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_10
        '
        Me.Lbl10Kou_10.AutoSize = True
        Me.Lbl10Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl10Kou_10.Name = "Lbl10Kou_10"
        Me.Lbl10Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_10.TabIndex = 94
        Me.Lbl10Kou_10.Text = "-"
        Me.Lbl10Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_1
        '
        Me.Lbl10Kou_1.AutoSize = True
        Me.Lbl10Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl10Kou_1.Name = "Lbl10Kou_1"
        Me.Lbl10Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_1.TabIndex = 29
        Me.Lbl10Kou_1.Text = "-"
        Me.Lbl10Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_8
        '
        Me.Lbl10Kou_8.AutoSize = True
        Me.Lbl10Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl10Kou_8.Name = "Lbl10Kou_8"
        Me.Lbl10Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_8.TabIndex = 96
        Me.Lbl10Kou_8.Text = "-"
        Me.Lbl10Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_5
        '
        Me.Lbl10Kou_5.AutoSize = True
        Me.Lbl10Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl10Kou_5.Name = "Lbl10Kou_5"
        Me.Lbl10Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_5.TabIndex = 30
        Me.Lbl10Kou_5.Text = "-"
        Me.Lbl10Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_3
        '
        Me.Lbl10Kou_3.AutoSize = True
        Me.Lbl10Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl10Kou_3.Name = "Lbl10Kou_3"
        Me.Lbl10Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_3.TabIndex = 37
        Me.Lbl10Kou_3.Text = "-"
        Me.Lbl10Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Kou_2
        '
        Me.Lbl10Kou_2.AutoSize = True
        Me.Lbl10Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl10Kou_2.Name = "Lbl10Kou_2"
        Me.Lbl10Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Kou_2.TabIndex = 32
        Me.Lbl10Kou_2.Text = "-"
        Me.Lbl10Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Toku_4
        '
        Me.Lbl10Toku_4.AutoSize = True
        Me.Lbl10Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl10Toku_4.Name = "Lbl10Toku_4"
        Me.Lbl10Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Toku_4.TabIndex = 28
        Me.Lbl10Toku_4.Text = "-"
        Me.Lbl10Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Toku_1
        '
        Me.Lbl10Toku_1.AutoSize = True
        Me.Lbl10Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl10Toku_1.Name = "Lbl10Toku_1"
        Me.Lbl10Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Toku_1.TabIndex = 28
        Me.Lbl10Toku_1.Text = "-"
        Me.Lbl10Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Toku_3
        '
        Me.Lbl10Toku_3.AutoSize = True
        Me.Lbl10Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl10Toku_3.Name = "Lbl10Toku_3"
        Me.Lbl10Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Toku_3.TabIndex = 27
        Me.Lbl10Toku_3.Text = "-"
        Me.Lbl10Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl10Toku_2
        '
        Me.Lbl10Toku_2.AutoSize = True
        Me.Lbl10Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl10Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl10Toku_2.Name = "Lbl10Toku_2"
        Me.Lbl10Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl10Toku_2.TabIndex = 26
        Me.Lbl10Toku_2.Text = "-"
        Me.Lbl10Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name10_2
        '
        Me.Name10_2.AutoSize = True
        Me.Name10_2.Location = New System.Drawing.Point(3, 6)
        Me.Name10_2.Name = "Name10_2"
        Me.Name10_2.Size = New System.Drawing.Size(46, 12)
        Me.Name10_2.TabIndex = 12
        Me.Name10_2.Text = "Name10"
        '
        'P_Name9_2
        '
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_9)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_7)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_4)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_6)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_10)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_1)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_8)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_5)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_3)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Kou_2)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Toku_4)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Toku_1)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Toku_3)
        Me.P_Name9_2.Controls.Add(Me.Lbl9Toku_2)
        Me.P_Name9_2.Controls.Add(Me.Name9_2)
        Me.P_Name9_2.Location = New System.Drawing.Point(2, 223)
        Me.P_Name9_2.Name = "P_Name9_2"
        Me.P_Name9_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name9_2.TabIndex = 105
        '
        'Lbl9Kou_9
        '
        Me.Lbl9Kou_9.AutoSize = True
        Me.Lbl9Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl9Kou_9.Name = "Lbl9Kou_9"
        Me.Lbl9Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_9.TabIndex = 97
        Me.Lbl9Kou_9.Text = "-"
        Me.Lbl9Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_7
        '
        Me.Lbl9Kou_7.AutoSize = True
        Me.Lbl9Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl9Kou_7.Name = "Lbl9Kou_7"
        Me.Lbl9Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_7.TabIndex = 40
        Me.Lbl9Kou_7.Text = "-"
        Me.Lbl9Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_4
        '
        Me.Lbl9Kou_4.AutoSize = True
        Me.Lbl9Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl9Kou_4.Name = "Lbl9Kou_4"
        Me.Lbl9Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_4.TabIndex = 41
        Me.Lbl9Kou_4.Text = "-"
        Me.Lbl9Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_6
        '
        Me.Lbl9Kou_6.AutoSize = True
        Me.Lbl9Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl9Kou_6.Name = "Lbl9Kou_6"
        Me.Lbl9Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_6.TabIndex = 35
        Me.Lbl9Kou_6.Text = "-"
        Me.Lbl9Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_10
        '
        Me.Lbl9Kou_10.AutoSize = True
        Me.Lbl9Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl9Kou_10.Name = "Lbl9Kou_10"
        Me.Lbl9Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_10.TabIndex = 94
        Me.Lbl9Kou_10.Text = "-"
        Me.Lbl9Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_1
        '
        Me.Lbl9Kou_1.AutoSize = True
        Me.Lbl9Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl9Kou_1.Name = "Lbl9Kou_1"
        Me.Lbl9Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_1.TabIndex = 29
        Me.Lbl9Kou_1.Text = "-"
        Me.Lbl9Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_8
        '
        Me.Lbl9Kou_8.AutoSize = True
        Me.Lbl9Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl9Kou_8.Name = "Lbl9Kou_8"
        Me.Lbl9Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_8.TabIndex = 96
        Me.Lbl9Kou_8.Text = "-"
        Me.Lbl9Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_5
        '
        Me.Lbl9Kou_5.AutoSize = True
        Me.Lbl9Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl9Kou_5.Name = "Lbl9Kou_5"
        Me.Lbl9Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_5.TabIndex = 30
        Me.Lbl9Kou_5.Text = "-"
        Me.Lbl9Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_3
        '
        Me.Lbl9Kou_3.AutoSize = True
        Me.Lbl9Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl9Kou_3.Name = "Lbl9Kou_3"
        Me.Lbl9Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_3.TabIndex = 37
        Me.Lbl9Kou_3.Text = "-"
        Me.Lbl9Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Kou_2
        '
        Me.Lbl9Kou_2.AutoSize = True
        Me.Lbl9Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl9Kou_2.Name = "Lbl9Kou_2"
        Me.Lbl9Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Kou_2.TabIndex = 32
        Me.Lbl9Kou_2.Text = "-"
        Me.Lbl9Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Toku_4
        '
        Me.Lbl9Toku_4.AutoSize = True
        Me.Lbl9Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl9Toku_4.Name = "Lbl9Toku_4"
        Me.Lbl9Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Toku_4.TabIndex = 28
        Me.Lbl9Toku_4.Text = "-"
        Me.Lbl9Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Toku_1
        '
        Me.Lbl9Toku_1.AutoSize = True
        Me.Lbl9Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl9Toku_1.Name = "Lbl9Toku_1"
        Me.Lbl9Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Toku_1.TabIndex = 28
        Me.Lbl9Toku_1.Text = "-"
        Me.Lbl9Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Toku_3
        '
        Me.Lbl9Toku_3.AutoSize = True
        Me.Lbl9Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl9Toku_3.Name = "Lbl9Toku_3"
        Me.Lbl9Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Toku_3.TabIndex = 27
        Me.Lbl9Toku_3.Text = "-"
        Me.Lbl9Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl9Toku_2
        '
        Me.Lbl9Toku_2.AutoSize = True
        Me.Lbl9Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl9Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl9Toku_2.Name = "Lbl9Toku_2"
        Me.Lbl9Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl9Toku_2.TabIndex = 26
        Me.Lbl9Toku_2.Text = "-"
        Me.Lbl9Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name9_2
        '
        Me.Name9_2.AutoSize = True
        Me.Name9_2.Location = New System.Drawing.Point(3, 6)
        Me.Name9_2.Name = "Name9_2"
        Me.Name9_2.Size = New System.Drawing.Size(40, 12)
        Me.Name9_2.TabIndex = 12
        Me.Name9_2.Text = "Name9"
        '
        'P_Name8_2
        '
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_9)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_7)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_4)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_6)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_10)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_1)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_8)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_5)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_3)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Kou_2)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Toku_4)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Toku_1)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Toku_3)
        Me.P_Name8_2.Controls.Add(Me.Lbl8Toku_2)
        Me.P_Name8_2.Controls.Add(Me.Name8_2)
        Me.P_Name8_2.Location = New System.Drawing.Point(2, 196)
        Me.P_Name8_2.Name = "P_Name8_2"
        Me.P_Name8_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name8_2.TabIndex = 104
        '
        'Lbl8Kou_9
        '
        Me.Lbl8Kou_9.AutoSize = True
        Me.Lbl8Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl8Kou_9.Name = "Lbl8Kou_9"
        Me.Lbl8Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_9.TabIndex = 97
        Me.Lbl8Kou_9.Text = "-"
        Me.Lbl8Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_7
        '
        Me.Lbl8Kou_7.AutoSize = True
        Me.Lbl8Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl8Kou_7.Name = "Lbl8Kou_7"
        Me.Lbl8Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_7.TabIndex = 40
        Me.Lbl8Kou_7.Text = "-"
        Me.Lbl8Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_4
        '
        Me.Lbl8Kou_4.AutoSize = True
        Me.Lbl8Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl8Kou_4.Name = "Lbl8Kou_4"
        Me.Lbl8Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_4.TabIndex = 41
        Me.Lbl8Kou_4.Text = "-"
        Me.Lbl8Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_6
        '
        Me.Lbl8Kou_6.AutoSize = True
        Me.Lbl8Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl8Kou_6.Name = "Lbl8Kou_6"
        Me.Lbl8Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_6.TabIndex = 35
        Me.Lbl8Kou_6.Text = "-"
        Me.Lbl8Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_10
        '
        Me.Lbl8Kou_10.AutoSize = True
        Me.Lbl8Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl8Kou_10.Name = "Lbl8Kou_10"
        Me.Lbl8Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_10.TabIndex = 94
        Me.Lbl8Kou_10.Text = "-"
        Me.Lbl8Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_1
        '
        Me.Lbl8Kou_1.AutoSize = True
        Me.Lbl8Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl8Kou_1.Name = "Lbl8Kou_1"
        Me.Lbl8Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_1.TabIndex = 29
        Me.Lbl8Kou_1.Text = "-"
        Me.Lbl8Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_8
        '
        Me.Lbl8Kou_8.AutoSize = True
        Me.Lbl8Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl8Kou_8.Name = "Lbl8Kou_8"
        Me.Lbl8Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_8.TabIndex = 96
        Me.Lbl8Kou_8.Text = "-"
        Me.Lbl8Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_5
        '
        Me.Lbl8Kou_5.AutoSize = True
        Me.Lbl8Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl8Kou_5.Name = "Lbl8Kou_5"
        Me.Lbl8Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_5.TabIndex = 30
        Me.Lbl8Kou_5.Text = "-"
        Me.Lbl8Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_3
        '
        Me.Lbl8Kou_3.AutoSize = True
        Me.Lbl8Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl8Kou_3.Name = "Lbl8Kou_3"
        Me.Lbl8Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_3.TabIndex = 37
        Me.Lbl8Kou_3.Text = "-"
        Me.Lbl8Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Kou_2
        '
        Me.Lbl8Kou_2.AutoSize = True
        Me.Lbl8Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl8Kou_2.Name = "Lbl8Kou_2"
        Me.Lbl8Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Kou_2.TabIndex = 32
        Me.Lbl8Kou_2.Text = "-"
        Me.Lbl8Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Toku_4
        '
        Me.Lbl8Toku_4.AutoSize = True
        Me.Lbl8Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl8Toku_4.Name = "Lbl8Toku_4"
        Me.Lbl8Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Toku_4.TabIndex = 28
        Me.Lbl8Toku_4.Text = "-"
        Me.Lbl8Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Toku_1
        '
        Me.Lbl8Toku_1.AutoSize = True
        Me.Lbl8Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl8Toku_1.Name = "Lbl8Toku_1"
        Me.Lbl8Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Toku_1.TabIndex = 28
        Me.Lbl8Toku_1.Text = "-"
        Me.Lbl8Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl8Toku_3
        '
        Me.Lbl8Toku_3.AutoSize = True
        Me.Lbl8Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl8Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl8Toku_3.Name = "Lbl8Toku_3"
        Me.Lbl8Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl8Toku_3.TabIndex = 27
    End Sub

End Class
