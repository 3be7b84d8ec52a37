Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
		'
		'Lbl33Kou_5
		'
		Me.Lbl33Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl33Kou_5.Name = "Lbl33Kou_5"
		Me.Lbl33Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Kou_5.TabIndex = 30
		Me.Lbl33Kou_5.Text = "-"
		Me.Lbl33Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Kou_3
		'
		Me.Lbl33Kou_3.AutoSize = True
		Me.Lbl33Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Kou_3.Location = New System.Drawing.Point(261, 2)
		Me.Lbl33Kou_3.Name = "Lbl33Kou_3"
		Me.Lbl33Kou_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Kou_3.TabIndex = 37
		Me.Lbl33Kou_3.Text = "-"
		Me.Lbl33Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Kou_2
		'
		Me.Lbl33Kou_2.AutoSize = True
		Me.Lbl33Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Kou_2.Location = New System.Drawing.Point(238, 2)
		Me.Lbl33Kou_2.Name = "Lbl33Kou_2"
		Me.Lbl33Kou_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Kou_2.TabIndex = 32
		Me.Lbl33Kou_2.Text = "-"
		Me.Lbl33Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Toku_4
		'
		Me.Lbl33Toku_4.AutoSize = True
		Me.Lbl33Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Toku_4.Location = New System.Drawing.Point(192, 2)
		Me.Lbl33Toku_4.Name = "Lbl33Toku_4"
		Me.Lbl33Toku_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Toku_4.TabIndex = 28
		Me.Lbl33Toku_4.Text = "-"
		Me.Lbl33Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Toku_1
		'
		Me.Lbl33Toku_1.AutoSize = True
		Me.Lbl33Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Toku_1.Location = New System.Drawing.Point(123, 2)
		Me.Lbl33Toku_1.Name = "Lbl33Toku_1"
		Me.Lbl33Toku_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Toku_1.TabIndex = 28
		Me.Lbl33Toku_1.Text = "-"
		Me.Lbl33Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Toku_3
		'
		Me.Lbl33Toku_3.AutoSize = True
		Me.Lbl33Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Toku_3.Location = New System.Drawing.Point(169, 2)
		Me.Lbl33Toku_3.Name = "Lbl33Toku_3"
		Me.Lbl33Toku_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Toku_3.TabIndex = 27
		Me.Lbl33Toku_3.Text = "-"
		Me.Lbl33Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl33Toku_2
		'
		Me.Lbl33Toku_2.AutoSize = True
		Me.Lbl33Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl33Toku_2.Location = New System.Drawing.Point(146, 2)
		Me.Lbl33Toku_2.Name = "Lbl33Toku_2"
		Me.Lbl33Toku_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl33Toku_2.TabIndex = 26
		Me.Lbl33Toku_2.Text = "-"
		Me.Lbl33Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Name33_2
		'
		Me.Name33_2.AutoSize = True
		Me.Name33_2.Location = New System.Drawing.Point(3, 6)
		Me.Name33_2.Name = "Name33_2"
		Me.Name33_2.Size = New System.Drawing.Size(46, 12)
		Me.Name33_2.TabIndex = 12
		Me.Name33_2.Text = "Name33"
		'
		'P_Name32_2
		'
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_9)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_7)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_4)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_6)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_10)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_1)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_8)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_5)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_3)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Kou_2)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Toku_4)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Toku_1)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Toku_3)
		Me.P_Name32_2.Controls.Add(Me.Lbl32Toku_2)
		Me.P_Name32_2.Controls.Add(Me.Name32_2)
		Me.P_Name32_2.Location = New System.Drawing.Point(2, 844)
		Me.P_Name32_2.Name = "P_Name32_2"
		Me.P_Name32_2.Size = New System.Drawing.Size(444, 21)
		Me.P_Name32_2.TabIndex = 128
		'
		'Lbl32Kou_9
		'
		Me.Lbl32Kou_9.AutoSize = True
		Me.Lbl32Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_9.Location = New System.Drawing.Point(396, 2)
		Me.Lbl32Kou_9.Name = "Lbl32Kou_9"
		Me.Lbl32Kou_9.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_9.TabIndex = 97
		Me.Lbl32Kou_9.Text = "-"
		Me.Lbl32Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_7
		'
		Me.Lbl32Kou_7.AutoSize = True
		Me.Lbl32Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_7.Location = New System.Drawing.Point(353, 2)
		Me.Lbl32Kou_7.Name = "Lbl32Kou_7"
		Me.Lbl32Kou_7.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_7.TabIndex = 40
		Me.Lbl32Kou_7.Text = "-"
		Me.Lbl32Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_4
		'
		Me.Lbl32Kou_4.AutoSize = True
		Me.Lbl32Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_4.Location = New System.Drawing.Point(284, 2)
		Me.Lbl32Kou_4.Name = "Lbl32Kou_4"
		Me.Lbl32Kou_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_4.TabIndex = 41
		Me.Lbl32Kou_4.Text = "-"
		Me.Lbl32Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_6
		'
		Me.Lbl32Kou_6.AutoSize = True
		Me.Lbl32Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_6.Location = New System.Drawing.Point(330, 2)
		Me.Lbl32Kou_6.Name = "Lbl32Kou_6"
		Me.Lbl32Kou_6.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_6.TabIndex = 35
		Me.Lbl32Kou_6.Text = "-"
		Me.Lbl32Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_10
		'
		Me.Lbl32Kou_10.AutoSize = True
		Me.Lbl32Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_10.Location = New System.Drawing.Point(419, 2)
		Me.Lbl32Kou_10.Name = "Lbl32Kou_10"
		Me.Lbl32Kou_10.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_10.TabIndex = 94
		Me.Lbl32Kou_10.Text = "-"
		Me.Lbl32Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_1
		'
		Me.Lbl32Kou_1.AutoSize = True
		Me.Lbl32Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_1.Location = New System.Drawing.Point(215, 2)
		Me.Lbl32Kou_1.Name = "Lbl32Kou_1"
		Me.Lbl32Kou_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_1.TabIndex = 29
		Me.Lbl32Kou_1.Text = "-"
		Me.Lbl32Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_8
		'
		Me.Lbl32Kou_8.AutoSize = True
		Me.Lbl32Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_8.Location = New System.Drawing.Point(373, 2)
		Me.Lbl32Kou_8.Name = "Lbl32Kou_8"
		Me.Lbl32Kou_8.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_8.TabIndex = 96
		Me.Lbl32Kou_8.Text = "-"
		Me.Lbl32Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_5
		'
		Me.Lbl32Kou_5.AutoSize = True
		Me.Lbl32Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl32Kou_5.Name = "Lbl32Kou_5"
		Me.Lbl32Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_5.TabIndex = 30
		Me.Lbl32Kou_5.Text = "-"
		Me.Lbl32Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_3
		'
		Me.Lbl32Kou_3.AutoSize = True
		Me.Lbl32Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_3.Location = New System.Drawing.Point(261, 2)
		Me.Lbl32Kou_3.Name = "Lbl32Kou_3"
		Me.Lbl32Kou_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_3.TabIndex = 37
		Me.Lbl32Kou_3.Text = "-"
		Me.Lbl32Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Kou_2
		'
		Me.Lbl32Kou_2.AutoSize = True
		Me.Lbl32Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Kou_2.Location = New System.Drawing.Point(238, 2)
		Me.Lbl32Kou_2.Name = "Lbl32Kou_2"
		Me.Lbl32Kou_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Kou_2.TabIndex = 32
		Me.Lbl32Kou_2.Text = "-"
		Me.Lbl32Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Toku_4
		'
		Me.Lbl32Toku_4.AutoSize = True
		Me.Lbl32Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Toku_4.Location = New System.Drawing.Point(192, 2)
		Me.Lbl32Toku_4.Name = "Lbl32Toku_4"
		Me.Lbl32Toku_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Toku_4.TabIndex = 28
		Me.Lbl32Toku_4.Text = "-"
		Me.Lbl32Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Toku_1
		'
		Me.Lbl32Toku_1.AutoSize = True
		Me.Lbl32Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Toku_1.Location = New System.Drawing.Point(123, 2)
		Me.Lbl32Toku_1.Name = "Lbl32Toku_1"
		Me.Lbl32Toku_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Toku_1.TabIndex = 28
		Me.Lbl32Toku_1.Text = "-"
		Me.Lbl32Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Toku_3
		'
		Me.Lbl32Toku_3.AutoSize = True
		Me.Lbl32Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Toku_3.Location = New System.Drawing.Point(169, 2)
		Me.Lbl32Toku_3.Name = "Lbl32Toku_3"
		Me.Lbl32Toku_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Toku_3.TabIndex = 27
		Me.Lbl32Toku_3.Text = "-"
		Me.Lbl32Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl32Toku_2
		'
		Me.Lbl32Toku_2.AutoSize = True
		Me.Lbl32Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl32Toku_2.Location = New System.Drawing.Point(146, 2)
		Me.Lbl32Toku_2.Name = "Lbl32Toku_2"
		Me.Lbl32Toku_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl32Toku_2.TabIndex = 26
		Me.Lbl32Toku_2.Text = "-"
		Me.Lbl32Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Name32_2
		'
		Me.Name32_2.AutoSize = True
		Me.Name32_2.Location = New System.Drawing.Point(3, 6)
		Me.Name32_2.Name = "Name32_2"
		Me.Name32_2.Size = New System.Drawing.Size(46, 12)
		Me.Name32_2.TabIndex = 12
		Me.Name32_2.Text = "Name32"
		'
		'P_Name31_2
		'
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_9)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_7)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_4)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_6)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_10)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_1)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_8)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_5)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_3)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Kou_2)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Toku_4)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Toku_1)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Toku_3)
		Me.P_Name31_2.Controls.Add(Me.Lbl31Toku_2)
		Me.P_Name31_2.Controls.Add(Me.Name31_2)
		Me.P_Name31_2.Location = New System.Drawing.Point(2, 817)
		Me.P_Name31_2.Name = "P_Name31_2"
		Me.P_Name31_2.Size = New System.Drawing.Size(444, 21)
		Me.P_Name31_2.TabIndex = 128
		'
		'Lbl31Kou_9
		'
		Me.Lbl31Kou_9.AutoSize = True
		Me.Lbl31Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_9.Location = New System.Drawing.Point(396, 2)
		Me.Lbl31Kou_9.Name = "Lbl31Kou_9"
		Me.Lbl31Kou_9.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_9.TabIndex = 97
		Me.Lbl31Kou_9.Text = "-"
		Me.Lbl31Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_7
		'
		Me.Lbl31Kou_7.AutoSize = True
		Me.Lbl31Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_7.Location = New System.Drawing.Point(353, 2)
		Me.Lbl31Kou_7.Name = "Lbl31Kou_7"
		Me.Lbl31Kou_7.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_7.TabIndex = 40
		Me.Lbl31Kou_7.Text = "-"
		Me.Lbl31Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_4
		'
		Me.Lbl31Kou_4.AutoSize = True
		Me.Lbl31Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_4.Location = New System.Drawing.Point(284, 2)
		Me.Lbl31Kou_4.Name = "Lbl31Kou_4"
		Me.Lbl31Kou_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_4.TabIndex = 41
		Me.Lbl31Kou_4.Text = "-"
		Me.Lbl31Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_6
		'
		Me.Lbl31Kou_6.AutoSize = True
		Me.Lbl31Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_6.Location = New System.Drawing.Point(330, 2)
		Me.Lbl31Kou_6.Name = "Lbl31Kou_6"
		Me.Lbl31Kou_6.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_6.TabIndex = 35
		Me.Lbl31Kou_6.Text = "-"
		Me.Lbl31Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_10
		'
		Me.Lbl31Kou_10.AutoSize = True
		Me.Lbl31Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_10.Location = New System.Drawing.Point(419, 2)
		Me.Lbl31Kou_10.Name = "Lbl31Kou_10"
		Me.Lbl31Kou_10.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_10.TabIndex = 94
		Me.Lbl31Kou_10.Text = "-"
		Me.Lbl31Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_1
		'
		Me.Lbl31Kou_1.AutoSize = True
		Me.Lbl31Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_1.Location = New System.Drawing.Point(215, 2)
		Me.Lbl31Kou_1.Name = "Lbl31Kou_1"
		Me.Lbl31Kou_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_1.TabIndex = 29
		Me.Lbl31Kou_1.Text = "-"
		Me.Lbl31Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_8
		'
		Me.Lbl31Kou_8.AutoSize = True
		Me.Lbl31Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_8.Location = New System.Drawing.Point(373, 2)
		Me.Lbl31Kou_8.Name = "Lbl31Kou_8"
		Me.Lbl31Kou_8.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_8.TabIndex = 96
		Me.Lbl31Kou_8.Text = "-"
		Me.Lbl31Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_5
		'
		Me.Lbl31Kou_5.AutoSize = True
		Me.Lbl31Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl31Kou_5.Name = "Lbl31Kou_5"
		Me.Lbl31Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_5.TabIndex = 30
		Me.Lbl31Kou_5.Text = "-"
		Me.Lbl31Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_3
		'
		Me.Lbl31Kou_3.AutoSize = True
		Me.Lbl31Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_3.Location = New System.Drawing.Point(261, 2)
		Me.Lbl31Kou_3.Name = "Lbl31Kou_3"
		Me.Lbl31Kou_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_3.TabIndex = 37
		Me.Lbl31Kou_3.Text = "-"
		Me.Lbl31Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Kou_2
		'
		Me.Lbl31Kou_2.AutoSize = True
		Me.Lbl31Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Kou_2.Location = New System.Drawing.Point(238, 2)
		Me.Lbl31Kou_2.Name = "Lbl31Kou_2"
		Me.Lbl31Kou_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Kou_2.TabIndex = 32
		Me.Lbl31Kou_2.Text = "-"
		Me.Lbl31Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Toku_4
		'
		Me.Lbl31Toku_4.AutoSize = True
		Me.Lbl31Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Toku_4.Location = New System.Drawing.Point(192, 2)
		Me.Lbl31Toku_4.Name = "Lbl31Toku_4"
		Me.Lbl31Toku_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Toku_4.TabIndex = 28
		Me.Lbl31Toku_4.Text = "-"
		Me.Lbl31Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Toku_1
		'
		Me.Lbl31Toku_1.AutoSize = True
		Me.Lbl31Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Toku_1.Location = New System.Drawing.Point(123, 2)
		Me.Lbl31Toku_1.Name = "Lbl31Toku_1"
		Me.Lbl31Toku_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Toku_1.TabIndex = 28
		Me.Lbl31Toku_1.Text = "-"
		Me.Lbl31Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Toku_3
		'
		Me.Lbl31Toku_3.AutoSize = True
		Me.Lbl31Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Toku_3.Location = New System.Drawing.Point(169, 2)
		Me.Lbl31Toku_3.Name = "Lbl31Toku_3"
		Me.Lbl31Toku_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Toku_3.TabIndex = 27
		Me.Lbl31Toku_3.Text = "-"
		Me.Lbl31Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl31Toku_2
		'
		Me.Lbl31Toku_2.AutoSize = True
		Me.Lbl31Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl31Toku_2.Location = New System.Drawing.Point(146, 2)
		Me.Lbl31Toku_2.Name = "Lbl31Toku_2"
		Me.Lbl31Toku_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl31Toku_2.TabIndex = 26
		Me.Lbl31Toku_2.Text = "-"
		Me.Lbl31Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Name31_2
		'
		Me.Name31_2.AutoSize = True
		Me.Name31_2.Location = New System.Drawing.Point(3, 6)
		Me.Name31_2.Name = "Name31_2"
		Me.Name31_2.Size = New System.Drawing.Size(46, 12)
		Me.Name31_2.TabIndex = 12
		Me.Name31_2.Text = "Name31"
		'
		'P_Name30_2
		'
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_9)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_7)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_4)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_6)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_10)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_1)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_8)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_5)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_3)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Kou_2)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Toku_4)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Toku_1)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Toku_3)
		Me.P_Name30_2.Controls.Add(Me.Lbl30Toku_2)
		Me.P_Name30_2.Controls.Add(Me.Name30_2)
		Me.P_Name30_2.Location = New System.Drawing.Point(2, 790)
		Me.P_Name30_2.Name = "P_Name30_2"
		Me.P_Name30_2.Size = New System.Drawing.Size(444, 21)
		Me.P_Name30_2.TabIndex = 128
		'
		'Lbl30Kou_9
		'
		Me.Lbl30Kou_9.AutoSize = True
		Me.Lbl30Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_9.Location = New System.Drawing.Point(396, 2)
		Me.Lbl30Kou_9.Name = "Lbl30Kou_9"
		Me.Lbl30Kou_9.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_9.TabIndex = 97
		Me.Lbl30Kou_9.Text = "-"
		Me.Lbl30Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_7
		'
		Me.Lbl30Kou_7.AutoSize = True
		Me.Lbl30Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_7.Location = New System.Drawing.Point(353, 2)
		Me.Lbl30Kou_7.Name = "Lbl30Kou_7"
		Me.Lbl30Kou_7.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_7.TabIndex = 40
		Me.Lbl30Kou_7.Text = "-"
		Me.Lbl30Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_4
		'
		Me.Lbl30Kou_4.AutoSize = True
		Me.Lbl30Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_4.Location = New System.Drawing.Point(284, 2)
		Me.Lbl30Kou_4.Name = "Lbl30Kou_4"
		Me.Lbl30Kou_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_4.TabIndex = 41
		Me.Lbl30Kou_4.Text = "-"
		Me.Lbl30Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_6
		'
		Me.Lbl30Kou_6.AutoSize = True
		Me.Lbl30Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_6.Location = New System.Drawing.Point(330, 2)
		Me.Lbl30Kou_6.Name = "Lbl30Kou_6"
		Me.Lbl30Kou_6.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_6.TabIndex = 35
		Me.Lbl30Kou_6.Text = "-"
		Me.Lbl30Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_10
		'
		Me.Lbl30Kou_10.AutoSize = True
		Me.Lbl30Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_10.Location = New System.Drawing.Point(419, 2)
		Me.Lbl30Kou_10.Name = "Lbl30Kou_10"
		Me.Lbl30Kou_10.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_10.TabIndex = 94
		Me.Lbl30Kou_10.Text = "-"
		Me.Lbl30Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_1
		'
		Me.Lbl30Kou_1.AutoSize = True
		Me.Lbl30Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_1.Location = New System.Drawing.Point(215, 2)
		Me.Lbl30Kou_1.Name = "Lbl30Kou_1"
		Me.Lbl30Kou_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_1.TabIndex = 29
		Me.Lbl30Kou_1.Text = "-"
		Me.Lbl30Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_8
		'
		Me.Lbl30Kou_8.AutoSize = True
		Me.Lbl30Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_8.Location = New System.Drawing.Point(373, 2)
		Me.Lbl30Kou_8.Name = "Lbl30Kou_8"
		Me.Lbl30Kou_8.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_8.TabIndex = 96
		Me.Lbl30Kou_8.Text = "-"
		Me.Lbl30Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_5
		'
		Me.Lbl30Kou_5.AutoSize = True
		Me.Lbl30Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl30Kou_5.Name = "Lbl30Kou_5"
		Me.Lbl30Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_5.TabIndex = 30
		Me.Lbl30Kou_5.Text = "-"
		Me.Lbl30Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_3
		'
		Me.Lbl30Kou_3.AutoSize = True
		Me.Lbl30Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_3.Location = New System.Drawing.Point(261, 2)
		Me.Lbl30Kou_3.Name = "Lbl30Kou_3"
		Me.Lbl30Kou_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_3.TabIndex = 37
		Me.Lbl30Kou_3.Text = "-"
		Me.Lbl30Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Kou_2
		'
		Me.Lbl30Kou_2.AutoSize = True
		Me.Lbl30Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Kou_2.Location = New System.Drawing.Point(238, 2)
		Me.Lbl30Kou_2.Name = "Lbl30Kou_2"
		Me.Lbl30Kou_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Kou_2.TabIndex = 32
		Me.Lbl30Kou_2.Text = "-"
		Me.Lbl30Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Toku_4
		'
		Me.Lbl30Toku_4.AutoSize = True
		Me.Lbl30Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Toku_4.Location = New System.Drawing.Point(192, 2)
		Me.Lbl30Toku_4.Name = "Lbl30Toku_4"
		Me.Lbl30Toku_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Toku_4.TabIndex = 28
		Me.Lbl30Toku_4.Text = "-"
		Me.Lbl30Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Toku_1
		'
		Me.Lbl30Toku_1.AutoSize = True
		Me.Lbl30Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Toku_1.Location = New System.Drawing.Point(123, 2)
		Me.Lbl30Toku_1.Name = "Lbl30Toku_1"
		Me.Lbl30Toku_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Toku_1.TabIndex = 28
		Me.Lbl30Toku_1.Text = "-"
		Me.Lbl30Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Toku_3
		'
		Me.Lbl30Toku_3.AutoSize = True
		Me.Lbl30Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Toku_3.Location = New System.Drawing.Point(169, 2)
		Me.Lbl30Toku_3.Name = "Lbl30Toku_3"
		Me.Lbl30Toku_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Toku_3.TabIndex = 27
		Me.Lbl30Toku_3.Text = "-"
		Me.Lbl30Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl30Toku_2
		'
		Me.Lbl30Toku_2.AutoSize = True
		Me.Lbl30Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl30Toku_2.Location = New System.Drawing.Point(146, 2)
		Me.Lbl30Toku_2.Name = "Lbl30Toku_2"
		Me.Lbl30Toku_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl30Toku_2.TabIndex = 26
		Me.Lbl30Toku_2.Text = "-"
		Me.Lbl30Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Name30_2
		'
		Me.Name30_2.AutoSize = True
		Me.Name30_2.Location = New System.Drawing.Point(3, 6)
		Me.Name30_2.Name = "Name30_2"
		Me.Name30_2.Size = New System.Drawing.Size(46, 12)
		Me.Name30_2.TabIndex = 12
		Me.Name30_2.Text = "Name30"
		'
		'P_Name29_2
		'
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_9)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_7)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_4)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_6)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_10)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_1)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_8)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_5)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_3)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Kou_2)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Toku_4)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Toku_1)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Toku_3)
		Me.P_Name29_2.Controls.Add(Me.Lbl29Toku_2)
		Me.P_Name29_2.Controls.Add(Me.Name29_2)
		Me.P_Name29_2.Location = New System.Drawing.Point(2, 763)
		Me.P_Name29_2.Name = "P_Name29_2"
		Me.P_Name29_2.Size = New System.Drawing.Size(444, 21)
		Me.P_Name29_2.TabIndex = 128
		'
		'Lbl29Kou_9
		'
		Me.Lbl29Kou_9.AutoSize = True
		Me.Lbl29Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_9.Location = New System.Drawing.Point(396, 2)
		Me.Lbl29Kou_9.Name = "Lbl29Kou_9"
		Me.Lbl29Kou_9.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_9.TabIndex = 97
		Me.Lbl29Kou_9.Text = "-"
		Me.Lbl29Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_7
		'
		Me.Lbl29Kou_7.AutoSize = True
		Me.Lbl29Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_7.Location = New System.Drawing.Point(353, 2)
		Me.Lbl29Kou_7.Name = "Lbl29Kou_7"
		Me.Lbl29Kou_7.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_7.TabIndex = 40
		Me.Lbl29Kou_7.Text = "-"
		Me.Lbl29Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_4
		'
		Me.Lbl29Kou_4.AutoSize = True
		Me.Lbl29Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_4.Location = New System.Drawing.Point(284, 2)
		Me.Lbl29Kou_4.Name = "Lbl29Kou_4"
		Me.Lbl29Kou_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_4.TabIndex = 41
		Me.Lbl29Kou_4.Text = "-"
		Me.Lbl29Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_6
		'
		Me.Lbl29Kou_6.AutoSize = True
		Me.Lbl29Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_6.Location = New System.Drawing.Point(330, 2)
		Me.Lbl29Kou_6.Name = "Lbl29Kou_6"
		Me.Lbl29Kou_6.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_6.TabIndex = 35
		Me.Lbl29Kou_6.Text = "-"
		Me.Lbl29Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_10
		'
		Me.Lbl29Kou_10.AutoSize = True
		Me.Lbl29Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_10.Location = New System.Drawing.Point(419, 2)
		Me.Lbl29Kou_10.Name = "Lbl29Kou_10"
		Me.Lbl29Kou_10.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_10.TabIndex = 94
		Me.Lbl29Kou_10.Text = "-"
		Me.Lbl29Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_1
		'
		Me.Lbl29Kou_1.AutoSize = True
		Me.Lbl29Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_1.Location = New System.Drawing.Point(215, 2)
		Me.Lbl29Kou_1.Name = "Lbl29Kou_1"
		Me.Lbl29Kou_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_1.TabIndex = 29
		Me.Lbl29Kou_1.Text = "-"
		Me.Lbl29Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_8
		'
		Me.Lbl29Kou_8.AutoSize = True
		Me.Lbl29Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_8.Location = New System.Drawing.Point(373, 2)
		Me.Lbl29Kou_8.Name = "Lbl29Kou_8"
		Me.Lbl29Kou_8.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_8.TabIndex = 96
		Me.Lbl29Kou_8.Text = "-"
		Me.Lbl29Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_5
		'
		Me.Lbl29Kou_5.AutoSize = True
		Me.Lbl29Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl29Kou_5.Name = "Lbl29Kou_5"
		Me.Lbl29Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_5.TabIndex = 30
		Me.Lbl29Kou_5.Text = "-"
		Me.Lbl29Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_3
		'
		Me.Lbl29Kou_3.AutoSize = True
		Me.Lbl29Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_3.Location = New System.Drawing.Point(261, 2)
		Me.Lbl29Kou_3.Name = "Lbl29Kou_3"
		Me.Lbl29Kou_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_3.TabIndex = 37
		Me.Lbl29Kou_3.Text = "-"
		Me.Lbl29Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Kou_2
		'
		Me.Lbl29Kou_2.AutoSize = True
		Me.Lbl29Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Kou_2.Location = New System.Drawing.Point(238, 2)
		Me.Lbl29Kou_2.Name = "Lbl29Kou_2"
		Me.Lbl29Kou_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Kou_2.TabIndex = 32
		Me.Lbl29Kou_2.Text = "-"
		Me.Lbl29Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Toku_4
		'
		Me.Lbl29Toku_4.AutoSize = True
		Me.Lbl29Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Toku_4.Location = New System.Drawing.Point(192, 2)
		Me.Lbl29Toku_4.Name = "Lbl29Toku_4"
		Me.Lbl29Toku_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Toku_4.TabIndex = 28
		Me.Lbl29Toku_4.Text = "-"
		Me.Lbl29Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Toku_1
		'
		Me.Lbl29Toku_1.AutoSize = True
		Me.Lbl29Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Toku_1.Location = New System.Drawing.Point(123, 2)
		Me.Lbl29Toku_1.Name = "Lbl29Toku_1"
		Me.Lbl29Toku_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Toku_1.TabIndex = 28
		Me.Lbl29Toku_1.Text = "-"
		Me.Lbl29Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Toku_3
		'
		Me.Lbl29Toku_3.AutoSize = True
		Me.Lbl29Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Toku_3.Location = New System.Drawing.Point(169, 2)
		Me.Lbl29Toku_3.Name = "Lbl29Toku_3"
		Me.Lbl29Toku_3.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Toku_3.TabIndex = 27
		Me.Lbl29Toku_3.Text = "-"
		Me.Lbl29Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl29Toku_2
		'
		Me.Lbl29Toku_2.AutoSize = True
		Me.Lbl29Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl29Toku_2.Location = New System.Drawing.Point(146, 2)
		Me.Lbl29Toku_2.Name = "Lbl29Toku_2"
		Me.Lbl29Toku_2.Size = New System.Drawing.Size(17, 16)
		Me.Lbl29Toku_2.TabIndex = 26
		Me.Lbl29Toku_2.Text = "-"
		Me.Lbl29Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Name29_2
		'
		Me.Name29_2.AutoSize = True
		Me.Name29_2.Location = New System.Drawing.Point(3, 6)
		Me.Name29_2.Name = "Name29_2"
		Me.Name29_2.Size = New System.Drawing.Size(46, 12)
		Me.Name29_2.TabIndex = 12
		Me.Name29_2.Text = "Name29"
		'
		'P_Name28_2
		'
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_9)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_7)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_4)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_6)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_10)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_1)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_8)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_5)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_3)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Kou_2)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Toku_4)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Toku_1)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Toku_3)
		Me.P_Name28_2.Controls.Add(Me.Lbl28Toku_2)
		Me.P_Name28_2.Controls.Add(Me.Name28_2)
		Me.P_Name28_2.Location = New System.Drawing.Point(2, 736)
		Me.P_Name28_2.Name = "P_Name28_2"
		Me.P_Name28_2.Size = New System.Drawing.Size(444, 21)
		Me.P_Name28_2.TabIndex = 128
		'
		'Lbl28Kou_9
		'
		Me.Lbl28Kou_9.AutoSize = True
		Me.Lbl28Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_9.Location = New System.Drawing.Point(396, 2)
		Me.Lbl28Kou_9.Name = "Lbl28Kou_9"
		Me.Lbl28Kou_9.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_9.TabIndex = 97
		Me.Lbl28Kou_9.Text = "-"
		Me.Lbl28Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_7
		'
		Me.Lbl28Kou_7.AutoSize = True
		Me.Lbl28Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_7.Location = New System.Drawing.Point(353, 2)
		Me.Lbl28Kou_7.Name = "Lbl28Kou_7"
		Me.Lbl28Kou_7.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_7.TabIndex = 40
		Me.Lbl28Kou_7.Text = "-"
		Me.Lbl28Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_4
		'
		Me.Lbl28Kou_4.AutoSize = True
		Me.Lbl28Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_4.Location = New System.Drawing.Point(284, 2)
		Me.Lbl28Kou_4.Name = "Lbl28Kou_4"
		Me.Lbl28Kou_4.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_4.TabIndex = 41
		Me.Lbl28Kou_4.Text = "-"
		Me.Lbl28Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_6
		'
		Me.Lbl28Kou_6.AutoSize = True
		Me.Lbl28Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_6.Location = New System.Drawing.Point(330, 2)
		Me.Lbl28Kou_6.Name = "Lbl28Kou_6"
		Me.Lbl28Kou_6.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_6.TabIndex = 35
		Me.Lbl28Kou_6.Text = "-"
		Me.Lbl28Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_10
		'
		Me.Lbl28Kou_10.AutoSize = True
		Me.Lbl28Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_10.Location = New System.Drawing.Point(419, 2)
		Me.Lbl28Kou_10.Name = "Lbl28Kou_10"
		Me.Lbl28Kou_10.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_10.TabIndex = 94
		Me.Lbl28Kou_10.Text = "-"
		Me.Lbl28Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_1
		'
		Me.Lbl28Kou_1.AutoSize = True
		Me.Lbl28Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_1.Location = New System.Drawing.Point(215, 2)
		Me.Lbl28Kou_1.Name = "Lbl28Kou_1"
		Me.Lbl28Kou_1.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_1.TabIndex = 29
		Me.Lbl28Kou_1.Text = "-"
		Me.Lbl28Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_8
		'
		Me.Lbl28Kou_8.AutoSize = True
		Me.Lbl28Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_8.Location = New System.Drawing.Point(373, 2)
		Me.Lbl28Kou_8.Name = "Lbl28Kou_8"
		Me.Lbl28Kou_8.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_8.TabIndex = 96
		Me.Lbl28Kou_8.Text = "-"
		Me.Lbl28Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_5
		'
		Me.Lbl28Kou_5.AutoSize = True
		Me.Lbl28Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Lbl28Kou_5.Location = New System.Drawing.Point(307, 2)
		Me.Lbl28Kou_5.Name = "Lbl28Kou_5"
		Me.Lbl28Kou_5.Size = New System.Drawing.Size(17, 16)
		Me.Lbl28Kou_5.TabIndex = 30
		Me.Lbl28Kou_5.Text = "-"
		Me.Lbl28Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Lbl28Kou_3
		'
		Me.Lbl28Kou_3.AutoSize = True
		Me.Lbl28Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
	End Sub
End Class
