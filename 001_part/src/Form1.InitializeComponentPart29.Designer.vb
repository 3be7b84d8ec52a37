Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ:  以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Me.Lbl18Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl18Toku_4.Name = "Lbl18Toku_4"
        Me.Lbl18Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Toku_4.TabIndex = 28
        Me.Lbl18Toku_4.Text = "-"
        Me.Lbl18Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Toku_1
        '
        Me.Lbl18Toku_1.AutoSize = True
        Me.Lbl18Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl18Toku_1.Name = "Lbl18Toku_1"
        Me.Lbl18Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Toku_1.TabIndex = 28
        Me.Lbl18Toku_1.Text = "-"
        Me.Lbl18Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Toku_3
        '
        Me.Lbl18Toku_3.AutoSize = True
        Me.Lbl18Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl18Toku_3.Name = "Lbl18Toku_3"
        Me.Lbl18Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Toku_3.TabIndex = 27
        Me.Lbl18Toku_3.Text = "-"
        Me.Lbl18Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Toku_2
        '
        Me.Lbl18Toku_2.AutoSize = True
        Me.Lbl18Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl18Toku_2.Name = "Lbl18Toku_2"
        Me.Lbl18Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Toku_2.TabIndex = 26
        Me.Lbl18Toku_2.Text = "-"
        Me.Lbl18Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name18_2
        '
        Me.Name18_2.AutoSize = True
        Me.Name18_2.Location = New System.Drawing.Point(3, 6)
        Me.Name18_2.Name = "Name18_2"
        Me.Name18_2.Size = New System.Drawing.Size(46, 12)
        Me.Name18_2.TabIndex = 12
        Me.Name18_2.Text = "Name18"
        '
        'P_Name17_2
        '
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_9)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_7)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_4)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_6)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_10)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_1)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_8)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_5)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_3)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Kou_2)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Toku_4)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Toku_1)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Toku_3)
        Me.P_Name17_2.Controls.Add(Me.Lbl17Toku_2)
        Me.P_Name17_2.Controls.Add(Me.Name17_2)
        Me.P_Name17_2.Location = New System.Drawing.Point(2, 439)
        Me.P_Name17_2.Name = "P_Name17_2"
        Me.P_Name17_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name17_2.TabIndex = 120
        '
        'Lbl17Kou_9
        '
        Me.Lbl17Kou_9.AutoSize = True
        Me.Lbl17Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl17Kou_9.Name = "Lbl17Kou_9"
        Me.Lbl17Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_9.TabIndex = 97
        Me.Lbl17Kou_9.Text = "-"
        Me.Lbl17Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_7
        '
        Me.Lbl17Kou_7.AutoSize = True
        Me.Lbl17Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl17Kou_7.Name = "Lbl17Kou_7"
        Me.Lbl17Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_7.TabIndex = 40
        Me.Lbl17Kou_7.Text = "-"
        Me.Lbl17Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_4
        '
        Me.Lbl17Kou_4.AutoSize = True
        Me.Lbl17Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl17Kou_4.Name = "Lbl17Kou_4"
        Me.Lbl17Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_4.TabIndex = 41
        Me.Lbl17Kou_4.Text = "-"
        Me.Lbl17Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_6
        '
        Me.Lbl17Kou_6.AutoSize = True
        Me.Lbl17Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl17Kou_6.Name = "Lbl17Kou_6"
        Me.Lbl17Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_6.TabIndex = 35
        Me.Lbl17Kou_6.Text = "-"
        Me.Lbl17Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_10
        '
        Me.Lbl17Kou_10.AutoSize = True
        Me.Lbl17Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl17Kou_10.Name = "Lbl17Kou_10"
        Me.Lbl17Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_10.TabIndex = 94
        Me.Lbl17Kou_10.Text = "-"
        Me.Lbl17Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_1
        '
        Me.Lbl17Kou_1.AutoSize = True
        Me.Lbl17Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl17Kou_1.Name = "Lbl17Kou_1"
        Me.Lbl17Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_1.TabIndex = 29
        Me.Lbl17Kou_1.Text = "-"
        Me.Lbl17Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_8
        '
        Me.Lbl17Kou_8.AutoSize = True
        Me.Lbl17Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl17Kou_8.Name = "Lbl17Kou_8"
        Me.Lbl17Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_8.TabIndex = 96
        Me.Lbl17Kou_8.Text = "-"
        Me.Lbl17Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_5
        '
        Me.Lbl17Kou_5.AutoSize = True
        Me.Lbl17Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl17Kou_5.Name = "Lbl17Kou_5"
        Me.Lbl17Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_5.TabIndex = 30
        Me.Lbl17Kou_5.Text = "-"
        Me.Lbl17Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_3
        '
        Me.Lbl17Kou_3.AutoSize = True
        Me.Lbl17Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl17Kou_3.Name = "Lbl17Kou_3"
        Me.Lbl17Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_3.TabIndex = 37
        Me.Lbl17Kou_3.Text = "-"
        Me.Lbl17Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Kou_2
        '
        Me.Lbl17Kou_2.AutoSize = True
        Me.Lbl17Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl17Kou_2.Name = "Lbl17Kou_2"
        Me.Lbl17Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Kou_2.TabIndex = 32
        Me.Lbl17Kou_2.Text = "-"
        Me.Lbl17Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Toku_4
        '
        Me.Lbl17Toku_4.AutoSize = True
        Me.Lbl17Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl17Toku_4.Name = "Lbl17Toku_4"
        Me.Lbl17Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Toku_4.TabIndex = 28
        Me.Lbl17Toku_4.Text = "-"
        Me.Lbl17Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Toku_1
        '
        Me.Lbl17Toku_1.AutoSize = True
        Me.Lbl17Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl17Toku_1.Name = "Lbl17Toku_1"
        Me.Lbl17Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Toku_1.TabIndex = 28
        Me.Lbl17Toku_1.Text = "-"
        Me.Lbl17Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Toku_3
        '
        Me.Lbl17Toku_3.AutoSize = True
        Me.Lbl17Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl17Toku_3.Name = "Lbl17Toku_3"
        Me.Lbl17Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Toku_3.TabIndex = 27
        Me.Lbl17Toku_3.Text = "-"
        Me.Lbl17Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl17Toku_2
        '
        Me.Lbl17Toku_2.AutoSize = True
        Me.Lbl17Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl17Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl17Toku_2.Name = "Lbl17Toku_2"
        Me.Lbl17Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl17Toku_2.TabIndex = 26
        Me.Lbl17Toku_2.Text = "-"
        Me.Lbl17Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name17_2
        '
        Me.Name17_2.AutoSize = True
        Me.Name17_2.Location = New System.Drawing.Point(3, 6)
        Me.Name17_2.Name = "Name17_2"
        Me.Name17_2.Size = New System.Drawing.Size(46, 12)
        Me.Name17_2.TabIndex = 12
        Me.Name17_2.Text = "Name17"
        '
        'P_Name16_2
        '
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_9)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_7)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_4)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_6)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_10)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_1)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_8)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_5)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_3)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Kou_2)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Toku_4)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Toku_1)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Toku_3)
        Me.P_Name16_2.Controls.Add(Me.Lbl16Toku_2)
        Me.P_Name16_2.Controls.Add(Me.Name16_2)
        Me.P_Name16_2.Location = New System.Drawing.Point(2, 412)
        Me.P_Name16_2.Name = "P_Name16_2"
        Me.P_Name16_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name16_2.TabIndex = 119
        '
        'Lbl16Kou_9
        '
        Me.Lbl16Kou_9.AutoSize = True
        Me.Lbl16Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl16Kou_9.Name = "Lbl16Kou_9"
        Me.Lbl16Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_9.TabIndex = 97
        Me.Lbl16Kou_9.Text = "-"
        Me.Lbl16Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_7
        '
        Me.Lbl16Kou_7.AutoSize = True
        Me.Lbl16Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl16Kou_7.Name = "Lbl16Kou_7"
        Me.Lbl16Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_7.TabIndex = 40
        Me.Lbl16Kou_7.Text = "-"
        Me.Lbl16Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_4
        '
        Me.Lbl16Kou_4.AutoSize = True
        Me.Lbl16Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl16Kou_4.Name = "Lbl16Kou_4"
        Me.Lbl16Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_4.TabIndex = 41
        Me.Lbl16Kou_4.Text = "-"
        Me.Lbl16Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_6
        '
        Me.Lbl16Kou_6.AutoSize = True
        Me.Lbl16Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl16Kou_6.Name = "Lbl16Kou_6"
        Me.Lbl16Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_6.TabIndex = 35
        Me.Lbl16Kou_6.Text = "-"
        Me.Lbl16Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_10
        '
        Me.Lbl16Kou_10.AutoSize = True
        Me.Lbl16Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl16Kou_10.Name = "Lbl16Kou_10"
        Me.Lbl16Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_10.TabIndex = 94
        Me.Lbl16Kou_10.Text = "-"
        Me.Lbl16Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_1
        '
        Me.Lbl16Kou_1.AutoSize = True
        Me.Lbl16Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl16Kou_1.Name = "Lbl16Kou_1"
        Me.Lbl16Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_1.TabIndex = 29
        Me.Lbl16Kou_1.Text = "-"
        Me.Lbl16Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_8
        '
        Me.Lbl16Kou_8.AutoSize = True
        Me.Lbl16Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl16Kou_8.Name = "Lbl16Kou_8"
        Me.Lbl16Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_8.TabIndex = 96
        Me.Lbl16Kou_8.Text = "-"
        Me.Lbl16Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_5
        '
        Me.Lbl16Kou_5.AutoSize = True
        Me.Lbl16Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl16Kou_5.Name = "Lbl16Kou_5"
        Me.Lbl16Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_5.TabIndex = 30
        Me.Lbl16Kou_5.Text = "-"
        Me.Lbl16Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_3
        '
        Me.Lbl16Kou_3.AutoSize = True
        Me.Lbl16Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl16Kou_3.Name = "Lbl16Kou_3"
        Me.Lbl16Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_3.TabIndex = 37
        Me.Lbl16Kou_3.Text = "-"
        Me.Lbl16Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Kou_2
        '
        Me.Lbl16Kou_2.AutoSize = True
        Me.Lbl16Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl16Kou_2.Name = "Lbl16Kou_2"
        Me.Lbl16Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Kou_2.TabIndex = 32
        Me.Lbl16Kou_2.Text = "-"
        Me.Lbl16Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Toku_4
        '
        Me.Lbl16Toku_4.AutoSize = True
        Me.Lbl16Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl16Toku_4.Name = "Lbl16Toku_4"
        Me.Lbl16Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Toku_4.TabIndex = 28
        Me.Lbl16Toku_4.Text = "-"
        Me.Lbl16Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Toku_1
        '
        Me.Lbl16Toku_1.AutoSize = True
        Me.Lbl16Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl16Toku_1.Name = "Lbl16Toku_1"
        Me.Lbl16Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Toku_1.TabIndex = 28
        Me.Lbl16Toku_1.Text = "-"
        Me.Lbl16Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Toku_3
        '
        Me.Lbl16Toku_3.AutoSize = True
        Me.Lbl16Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl16Toku_3.Name = "Lbl16Toku_3"
        Me.Lbl16Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Toku_3.TabIndex = 27
        Me.Lbl16Toku_3.Text = "-"
        Me.Lbl16Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl16Toku_2
        '
        Me.Lbl16Toku_2.AutoSize = True
        Me.Lbl16Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl16Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl16Toku_2.Name = "Lbl16Toku_2"
        Me.Lbl16Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl16Toku_2.TabIndex = 26
        Me.Lbl16Toku_2.Text = "-"
        Me.Lbl16Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name16_2
        '
        Me.Name16_2.AutoSize = True
        Me.Name16_2.Location = New System.Drawing.Point(3, 6)
        Me.Name16_2.Name = "Name16_2"
        Me.Name16_2.Size = New System.Drawing.Size(46, 12)
        Me.Name16_2.TabIndex = 12
        Me.Name16_2.Text = "Name16"
        '
        'P_Name15_2
        '
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_9)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_7)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_4)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_6)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_10)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_1)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_8)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_5)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_3)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Kou_2)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Toku_4)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Toku_1)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Toku_3)
        Me.P_Name15_2.Controls.Add(Me.Lbl15Toku_2)
        Me.P_Name15_2.Controls.Add(Me.Name15_2)
        Me.P_Name15_2.Location = New System.Drawing.Point(2, 385)
        Me.P_Name15_2.Name = "P_Name15_2"
        Me.P_Name15_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name15_2.TabIndex = 118
        '
        'Lbl15Kou_9
        '
        Me.Lbl15Kou_9.AutoSize = True
        Me.Lbl15Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl15Kou_9.Name = "Lbl15Kou_9"
        Me.Lbl15Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_9.TabIndex = 97
        Me.Lbl15Kou_9.Text = "-"
        Me.Lbl15Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_7
        '
        Me.Lbl15Kou_7.AutoSize = True
        Me.Lbl15Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl15Kou_7.Name = "Lbl15Kou_7"
        Me.Lbl15Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_7.TabIndex = 40
        Me.Lbl15Kou_7.Text = "-"
        Me.Lbl15Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_4
        '
        Me.Lbl15Kou_4.AutoSize = True
        Me.Lbl15Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl15Kou_4.Name = "Lbl15Kou_4"
        Me.Lbl15Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_4.TabIndex = 41
        Me.Lbl15Kou_4.Text = "-"
        Me.Lbl15Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_6
        '
        Me.Lbl15Kou_6.AutoSize = True
        Me.Lbl15Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl15Kou_6.Name = "Lbl15Kou_6"
        Me.Lbl15Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_6.TabIndex = 35
        Me.Lbl15Kou_6.Text = "-"
        Me.Lbl15Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_10
        '
        Me.Lbl15Kou_10.AutoSize = True
        Me.Lbl15Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl15Kou_10.Name = "Lbl15Kou_10"
        Me.Lbl15Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_10.TabIndex = 94
        Me.Lbl15Kou_10.Text = "-"
        Me.Lbl15Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_1
        '
        Me.Lbl15Kou_1.AutoSize = True
        Me.Lbl15Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl15Kou_1.Name = "Lbl15Kou_1"
        Me.Lbl15Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_1.TabIndex = 29
        Me.Lbl15Kou_1.Text = "-"
        Me.Lbl15Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_8
        '
        Me.Lbl15Kou_8.AutoSize = True
        Me.Lbl15Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl15Kou_8.Name = "Lbl15Kou_8"
        Me.Lbl15Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_8.TabIndex = 96
        Me.Lbl15Kou_8.Text = "-"
        Me.Lbl15Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_5
        '
        Me.Lbl15Kou_5.AutoSize = True
        Me.Lbl15Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl15Kou_5.Name = "Lbl15Kou_5"
        Me.Lbl15Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_5.TabIndex = 30
        Me.Lbl15Kou_5.Text = "-"
        Me.Lbl15Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_3
        '
        Me.Lbl15Kou_3.AutoSize = True
        Me.Lbl15Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl15Kou_3.Name = "Lbl15Kou_3"
        Me.Lbl15Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_3.TabIndex = 37
        Me.Lbl15Kou_3.Text = "-"
        Me.Lbl15Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Kou_2
        '
        Me.Lbl15Kou_2.AutoSize = True
        Me.Lbl15Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl15Kou_2.Name = "Lbl15Kou_2"
        Me.Lbl15Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Kou_2.TabIndex = 32
        Me.Lbl15Kou_2.Text = "-"
        Me.Lbl15Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Toku_4
        '
        Me.Lbl15Toku_4.AutoSize = True
        Me.Lbl15Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl15Toku_4.Name = "Lbl15Toku_4"
        Me.Lbl15Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Toku_4.TabIndex = 28
        Me.Lbl15Toku_4.Text = "-"
        Me.Lbl15Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Toku_1
        '
        Me.Lbl15Toku_1.AutoSize = True
        Me.Lbl15Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl15Toku_1.Name = "Lbl15Toku_1"
        Me.Lbl15Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Toku_1.TabIndex = 28
        Me.Lbl15Toku_1.Text = "-"
        Me.Lbl15Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Toku_3
        '
        Me.Lbl15Toku_3.AutoSize = True
        Me.Lbl15Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl15Toku_3.Name = "Lbl15Toku_3"
        Me.Lbl15Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Toku_3.TabIndex = 27
        Me.Lbl15Toku_3.Text = "-"
        Me.Lbl15Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl15Toku_2
        '
        Me.Lbl15Toku_2.AutoSize = True
        Me.Lbl15Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl15Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl15Toku_2.Name = "Lbl15Toku_2"
        Me.Lbl15Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl15Toku_2.TabIndex = 26
        Me.Lbl15Toku_2.Text = "-"
        Me.Lbl15Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name15_2
        '
        Me.Name15_2.AutoSize = True
        Me.Name15_2.Location = New System.Drawing.Point(3, 6)
        Me.Name15_2.Name = "Name15_2"
        Me.Name15_2.Size = New System.Drawing.Size(46, 12)
        Me.Name15_2.TabIndex = 12
        Me.Name15_2.Text = "Name15"
        '
        'P_Name14_2
        '
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_9)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_7)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_4)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_6)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_10)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_1)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_8)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_5)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_3)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Kou_2)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Toku_4)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Toku_1)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Toku_3)
        Me.P_Name14_2.Controls.Add(Me.Lbl14Toku_2)
        Me.P_Name14_2.Controls.Add(Me.Name14_2)
        Me.P_Name14_2.Location = New System.Drawing.Point(2, 358)
        Me.P_Name14_2.Name = "P_Name14_2"
        Me.P_Name14_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name14_2.TabIndex = 117
        '
        'Lbl14Kou_9
        '
        Me.Lbl14Kou_9.AutoSize = True
        Me.Lbl14Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl14Kou_9.Name = "Lbl14Kou_9"
        Me.Lbl14Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_9.TabIndex = 97
        Me.Lbl14Kou_9.Text = "-"
        Me.Lbl14Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_7
        '
        Me.Lbl14Kou_7.AutoSize = True
        Me.Lbl14Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl14Kou_7.Name = "Lbl14Kou_7"
        Me.Lbl14Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_7.TabIndex = 40
        Me.Lbl14Kou_7.Text = "-"
        Me.Lbl14Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_4
        '
        Me.Lbl14Kou_4.AutoSize = True
        Me.Lbl14Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl14Kou_4.Name = "Lbl14Kou_4"
        Me.Lbl14Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_4.TabIndex = 41
        Me.Lbl14Kou_4.Text = "-"
        Me.Lbl14Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_6
        '
        Me.Lbl14Kou_6.AutoSize = True
        Me.Lbl14Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl14Kou_6.Name = "Lbl14Kou_6"
        Me.Lbl14Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_6.TabIndex = 35
        Me.Lbl14Kou_6.Text = "-"
        Me.Lbl14Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_10
        '
        Me.Lbl14Kou_10.AutoSize = True
        Me.Lbl14Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl14Kou_10.Name = "Lbl14Kou_10"
        Me.Lbl14Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_10.TabIndex = 94
        Me.Lbl14Kou_10.Text = "-"
        Me.Lbl14Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_1
        '
        Me.Lbl14Kou_1.AutoSize = True
        Me.Lbl14Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl14Kou_1.Name = "Lbl14Kou_1"
        Me.Lbl14Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_1.TabIndex = 29
        Me.Lbl14Kou_1.Text = "-"
        Me.Lbl14Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_8
        '
        Me.Lbl14Kou_8.AutoSize = True
        Me.Lbl14Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl14Kou_8.Name = "Lbl14Kou_8"
        Me.Lbl14Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_8.TabIndex = 96
        Me.Lbl14Kou_8.Text = "-"
        Me.Lbl14Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_5
        '
        Me.Lbl14Kou_5.AutoSize = True
        Me.Lbl14Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl14Kou_5.Name = "Lbl14Kou_5"
        Me.Lbl14Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_5.TabIndex = 30
        Me.Lbl14Kou_5.Text = "-"
        Me.Lbl14Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_3
        '
        Me.Lbl14Kou_3.AutoSize = True
        Me.Lbl14Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl14Kou_3.Name = "Lbl14Kou_3"
        Me.Lbl14Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_3.TabIndex = 37
        Me.Lbl14Kou_3.Text = "-"
        Me.Lbl14Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Kou_2
        '
        Me.Lbl14Kou_2.AutoSize = True
        Me.Lbl14Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl14Kou_2.Name = "Lbl14Kou_2"
        Me.Lbl14Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Kou_2.TabIndex = 32
        Me.Lbl14Kou_2.Text = "-"
        Me.Lbl14Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Toku_4
        '
        Me.Lbl14Toku_4.AutoSize = True
        Me.Lbl14Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl14Toku_4.Name = "Lbl14Toku_4"
        Me.Lbl14Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Toku_4.TabIndex = 28
        Me.Lbl14Toku_4.Text = "-"
        Me.Lbl14Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Toku_1
        '
        Me.Lbl14Toku_1.AutoSize = True
        Me.Lbl14Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl14Toku_1.Name = "Lbl14Toku_1"
        Me.Lbl14Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Toku_1.TabIndex = 28
        Me.Lbl14Toku_1.Text = "-"
        Me.Lbl14Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Toku_3
        '
        Me.Lbl14Toku_3.AutoSize = True
        Me.Lbl14Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl14Toku_3.Name = "Lbl14Toku_3"
        Me.Lbl14Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Toku_3.TabIndex = 27
        Me.Lbl14Toku_3.Text = "-"
        Me.Lbl14Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl14Toku_2
        '
        Me.Lbl14Toku_2.AutoSize = True
        Me.Lbl14Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl14Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl14Toku_2.Name = "Lbl14Toku_2"
        Me.Lbl14Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl14Toku_2.TabIndex = 26
        Me.Lbl14Toku_2.Text = "-"
        Me.Lbl14Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name14_2
        '
        Me.Name14_2.AutoSize = True
        Me.Name14_2.Location = New System.Drawing.Point(3, 6)
        Me.Name14_2.Name = "Name14_2"
        Me.Name14_2.Size = New System.Drawing.Size(46, 12)
        Me.Name14_2.TabIndex = 12
        Me.Name14_2.Text = "Name14"
        '
        'P_Name13_2
        '
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_9)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_7)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_4)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_6)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_10)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_1)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_8)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_5)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_3)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Kou_2)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Toku_4)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Toku_1)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Toku_3)
        Me.P_Name13_2.Controls.Add(Me.Lbl13Toku_2)
        Me.P_Name13_2.Controls.Add(Me.Name13_2)
        Me.P_Name13_2.Location = New System.Drawing.Point(2, 331)
        Me.P_Name13_2.Name = "P_Name13_2"
        Me.P_Name13_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name13_2.TabIndex = 116
        '
        'Lbl13Kou_9
        '
        Me.Lbl13Kou_9.AutoSize = True
        Me.Lbl13Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl13Kou_9.Name = "Lbl13Kou_9"
        Me.Lbl13Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_9.TabIndex = 97
        Me.Lbl13Kou_9.Text = "-"
        Me.Lbl13Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_7
        '
        Me.Lbl13Kou_7.AutoSize = True
        Me.Lbl13Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl13Kou_7.Name = "Lbl13Kou_7"
        Me.Lbl13Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_7.TabIndex = 40
        Me.Lbl13Kou_7.Text = "-"
        Me.Lbl13Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_4
        '
        Me.Lbl13Kou_4.AutoSize = True
        Me.Lbl13Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl13Kou_4.Name = "Lbl13Kou_4"
        Me.Lbl13Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_4.TabIndex = 41
        Me.Lbl13Kou_4.Text = "-"
        Me.Lbl13Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_6
        '
        Me.Lbl13Kou_6.AutoSize = True
        Me.Lbl13Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl13Kou_6.Name = "Lbl13Kou_6"
        Me.Lbl13Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_6.TabIndex = 35
        Me.Lbl13Kou_6.Text = "-"
        Me.Lbl13Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_10
        '
        Me.Lbl13Kou_10.AutoSize = True
        Me.Lbl13Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl13Kou_10.Name = "Lbl13Kou_10"
        Me.Lbl13Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_10.TabIndex = 94
        Me.Lbl13Kou_10.Text = "-"
        Me.Lbl13Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_1
        '
        Me.Lbl13Kou_1.AutoSize = True
        Me.Lbl13Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl13Kou_1.Name = "Lbl13Kou_1"
        Me.Lbl13Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_1.TabIndex = 29
        Me.Lbl13Kou_1.Text = "-"
        Me.Lbl13Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_8
        '
        Me.Lbl13Kou_8.AutoSize = True
        Me.Lbl13Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl13Kou_8.Name = "Lbl13Kou_8"
        Me.Lbl13Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_8.TabIndex = 96
        Me.Lbl13Kou_8.Text = "-"
        Me.Lbl13Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_5
        '
        Me.Lbl13Kou_5.AutoSize = True
        Me.Lbl13Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl13Kou_5.Name = "Lbl13Kou_5"
        Me.Lbl13Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_5.TabIndex = 30
        Me.Lbl13Kou_5.Text = "-"
        Me.Lbl13Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_3
        '
        Me.Lbl13Kou_3.AutoSize = True
        Me.Lbl13Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl13Kou_3.Name = "Lbl13Kou_3"
        Me.Lbl13Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_3.TabIndex = 37
        Me.Lbl13Kou_3.Text = "-"
        Me.Lbl13Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Kou_2
        '
        Me.Lbl13Kou_2.AutoSize = True
        Me.Lbl13Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl13Kou_2.Name = "Lbl13Kou_2"
        Me.Lbl13Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Kou_2.TabIndex = 32
        Me.Lbl13Kou_2.Text = "-"
        Me.Lbl13Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Toku_4
        '
        Me.Lbl13Toku_4.AutoSize = True
        Me.Lbl13Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl13Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl13Toku_4.Name = "Lbl13Toku_4"
        Me.Lbl13Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl13Toku_4.TabIndex = 28
        Me.Lbl13Toku_4.Text = "-"
        Me.Lbl13Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl13Toku_1
        '
        Me.Lbl13Toku_1.AutoSize = True
        Me.Lbl13Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
