Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart28()
        '
        'Lbl23Kou_2
        '
        Me.Lbl23Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl23Kou_2.Name = "Lbl23Kou_2"
        Me.Lbl23Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_2.TabIndex = 32
        Me.Lbl23Kou_2.Text = "-"
        Me.Lbl23Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Toku_4
        '
        Me.Lbl23Toku_4.AutoSize = True
        Me.Lbl23Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl23Toku_4.Name = "Lbl23Toku_4"
        Me.Lbl23Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Toku_4.TabIndex = 28
        Me.Lbl23Toku_4.Text = "-"
        Me.Lbl23Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Toku_1
        '
        Me.Lbl23Toku_1.AutoSize = True
        Me.Lbl23Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl23Toku_1.Name = "Lbl23Toku_1"
        Me.Lbl23Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Toku_1.TabIndex = 28
        Me.Lbl23Toku_1.Text = "-"
        Me.Lbl23Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Toku_3
        '
        Me.Lbl23Toku_3.AutoSize = True
        Me.Lbl23Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl23Toku_3.Name = "Lbl23Toku_3"
        Me.Lbl23Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Toku_3.TabIndex = 27
        Me.Lbl23Toku_3.Text = "-"
        Me.Lbl23Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Toku_2
        '
        Me.Lbl23Toku_2.AutoSize = True
        Me.Lbl23Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl23Toku_2.Name = "Lbl23Toku_2"
        Me.Lbl23Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Toku_2.TabIndex = 26
        Me.Lbl23Toku_2.Text = "-"
        Me.Lbl23Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name23_2
        '
        Me.Name23_2.AutoSize = True
        Me.Name23_2.Location = New System.Drawing.Point(3, 6)
        Me.Name23_2.Name = "Name23_2"
        Me.Name23_2.Size = New System.Drawing.Size(46, 12)
        Me.Name23_2.TabIndex = 12
        Me.Name23_2.Text = "Name23"
        '
        'P_Name22_2
        '
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_9)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_7)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_4)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_6)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_10)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_1)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_8)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_5)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_3)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Kou_2)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Toku_4)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Toku_1)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Toku_3)
        Me.P_Name22_2.Controls.Add(Me.Lbl22Toku_2)
        Me.P_Name22_2.Controls.Add(Me.Name22_2)
        Me.P_Name22_2.Location = New System.Drawing.Point(2, 574)
        Me.P_Name22_2.Name = "P_Name22_2"
        Me.P_Name22_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name22_2.TabIndex = 125
        '
        'Lbl22Kou_9
        '
        Me.Lbl22Kou_9.AutoSize = True
        Me.Lbl22Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl22Kou_9.Name = "Lbl22Kou_9"
        Me.Lbl22Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_9.TabIndex = 97
        Me.Lbl22Kou_9.Text = "-"
        Me.Lbl22Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_7
        '
        Me.Lbl22Kou_7.AutoSize = True
        Me.Lbl22Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl22Kou_7.Name = "Lbl22Kou_7"
        Me.Lbl22Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_7.TabIndex = 40
        Me.Lbl22Kou_7.Text = "-"
        Me.Lbl22Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_4
        '
        Me.Lbl22Kou_4.AutoSize = True
        Me.Lbl22Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl22Kou_4.Name = "Lbl22Kou_4"
        Me.Lbl22Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_4.TabIndex = 41
        Me.Lbl22Kou_4.Text = "-"
        Me.Lbl22Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_6
        '
        Me.Lbl22Kou_6.AutoSize = True
        Me.Lbl22Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl22Kou_6.Name = "Lbl22Kou_6"
        Me.Lbl22Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_6.TabIndex = 35
        Me.Lbl22Kou_6.Text = "-"
        Me.Lbl22Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_10
        '
        Me.Lbl22Kou_10.AutoSize = True
        Me.Lbl22Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl22Kou_10.Name = "Lbl22Kou_10"
        Me.Lbl22Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_10.TabIndex = 94
        Me.Lbl22Kou_10.Text = "-"
        Me.Lbl22Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_1
        '
        Me.Lbl22Kou_1.AutoSize = True
        Me.Lbl22Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl22Kou_1.Name = "Lbl22Kou_1"
        Me.Lbl22Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_1.TabIndex = 29
        Me.Lbl22Kou_1.Text = "-"
        Me.Lbl22Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_8
        '
        Me.Lbl22Kou_8.AutoSize = True
        Me.Lbl22Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl22Kou_8.Name = "Lbl22Kou_8"
        Me.Lbl22Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_8.TabIndex = 96
        Me.Lbl22Kou_8.Text = "-"
        Me.Lbl22Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_5
        '
        Me.Lbl22Kou_5.AutoSize = True
        Me.Lbl22Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl22Kou_5.Name = "Lbl22Kou_5"
        Me.Lbl22Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_5.TabIndex = 30
        Me.Lbl22Kou_5.Text = "-"
        Me.Lbl22Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_3
        '
        Me.Lbl22Kou_3.AutoSize = True
        Me.Lbl22Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl22Kou_3.Name = "Lbl22Kou_3"
        Me.Lbl22Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_3.TabIndex = 37
        Me.Lbl22Kou_3.Text = "-"
        Me.Lbl22Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Kou_2
        '
        Me.Lbl22Kou_2.AutoSize = True
        Me.Lbl22Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl22Kou_2.Name = "Lbl22Kou_2"
        Me.Lbl22Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Kou_2.TabIndex = 32
        Me.Lbl22Kou_2.Text = "-"
        Me.Lbl22Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Toku_4
        '
        Me.Lbl22Toku_4.AutoSize = True
        Me.Lbl22Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl22Toku_4.Name = "Lbl22Toku_4"
        Me.Lbl22Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Toku_4.TabIndex = 28
        Me.Lbl22Toku_4.Text = "-"
        Me.Lbl22Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Toku_1
        '
        Me.Lbl22Toku_1.AutoSize = True
        Me.Lbl22Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl22Toku_1.Name = "Lbl22Toku_1"
        Me.Lbl22Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Toku_1.TabIndex = 28
        Me.Lbl22Toku_1.Text = "-"
        Me.Lbl22Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Toku_3
        '
        Me.Lbl22Toku_3.AutoSize = True
        Me.Lbl22Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl22Toku_3.Name = "Lbl22Toku_3"
        Me.Lbl22Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Toku_3.TabIndex = 27
        Me.Lbl22Toku_3.Text = "-"
        Me.Lbl22Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl22Toku_2
        '
        Me.Lbl22Toku_2.AutoSize = True
        Me.Lbl22Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl22Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl22Toku_2.Name = "Lbl22Toku_2"
        Me.Lbl22Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl22Toku_2.TabIndex = 26
        Me.Lbl22Toku_2.Text = "-"
        Me.Lbl22Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name22_2
        '
        Me.Name22_2.AutoSize = True
        Me.Name22_2.Location = New System.Drawing.Point(3, 6)
        Me.Name22_2.Name = "Name22_2"
        Me.Name22_2.Size = New System.Drawing.Size(46, 12)
        Me.Name22_2.TabIndex = 12
        Me.Name22_2.Text = "Name22"
        '
        'P_Name21_2
        '
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_9)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_7)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_4)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_6)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_10)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_1)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_8)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_5)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_3)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Kou_2)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Toku_4)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Toku_1)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Toku_3)
        Me.P_Name21_2.Controls.Add(Me.Lbl21Toku_2)
        Me.P_Name21_2.Controls.Add(Me.Name21_2)
        Me.P_Name21_2.Location = New System.Drawing.Point(2, 547)
        Me.P_Name21_2.Name = "P_Name21_2"
        Me.P_Name21_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name21_2.TabIndex = 124
        '
        'Lbl21Kou_9
        '
        Me.Lbl21Kou_9.AutoSize = True
        Me.Lbl21Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl21Kou_9.Name = "Lbl21Kou_9"
        Me.Lbl21Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_9.TabIndex = 97
        Me.Lbl21Kou_9.Text = "-"
        Me.Lbl21Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_7
        '
        Me.Lbl21Kou_7.AutoSize = True
        Me.Lbl21Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl21Kou_7.Name = "Lbl21Kou_7"
        Me.Lbl21Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_7.TabIndex = 40
        Me.Lbl21Kou_7.Text = "-"
        Me.Lbl21Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_4
        '
        Me.Lbl21Kou_4.AutoSize = True
        Me.Lbl21Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl21Kou_4.Name = "Lbl21Kou_4"
        Me.Lbl21Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_4.TabIndex = 41
        Me.Lbl21Kou_4.Text = "-"
        Me.Lbl21Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_6
        '
        Me.Lbl21Kou_6.AutoSize = True
        Me.Lbl21Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl21Kou_6.Name = "Lbl21Kou_6"
        Me.Lbl21Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_6.TabIndex = 35
        Me.Lbl21Kou_6.Text = "-"
        Me.Lbl21Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_10
        '
        Me.Lbl21Kou_10.AutoSize = True
        Me.Lbl21Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl21Kou_10.Name = "Lbl21Kou_10"
        Me.Lbl21Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_10.TabIndex = 94
        Me.Lbl21Kou_10.Text = "-"
        Me.Lbl21Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_1
        '
        Me.Lbl21Kou_1.AutoSize = True
        Me.Lbl21Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl21Kou_1.Name = "Lbl21Kou_1"
        Me.Lbl21Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_1.TabIndex = 29
        Me.Lbl21Kou_1.Text = "-"
        Me.Lbl21Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_8
        '
        Me.Lbl21Kou_8.AutoSize = True
        Me.Lbl21Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl21Kou_8.Name = "Lbl21Kou_8"
        Me.Lbl21Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_8.TabIndex = 96
        Me.Lbl21Kou_8.Text = "-"
        Me.Lbl21Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_5
        '
        Me.Lbl21Kou_5.AutoSize = True
        Me.Lbl21Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl21Kou_5.Name = "Lbl21Kou_5"
        Me.Lbl21Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_5.TabIndex = 30
        Me.Lbl21Kou_5.Text = "-"
        Me.Lbl21Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_3
        '
        Me.Lbl21Kou_3.AutoSize = True
        Me.Lbl21Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl21Kou_3.Name = "Lbl21Kou_3"
        Me.Lbl21Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_3.TabIndex = 37
        Me.Lbl21Kou_3.Text = "-"
        Me.Lbl21Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Kou_2
        '
        Me.Lbl21Kou_2.AutoSize = True
        Me.Lbl21Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl21Kou_2.Name = "Lbl21Kou_2"
        Me.Lbl21Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Kou_2.TabIndex = 32
        Me.Lbl21Kou_2.Text = "-"
        Me.Lbl21Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Toku_4
        '
        Me.Lbl21Toku_4.AutoSize = True
        Me.Lbl21Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl21Toku_4.Name = "Lbl21Toku_4"
        Me.Lbl21Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Toku_4.TabIndex = 28
        Me.Lbl21Toku_4.Text = "-"
        Me.Lbl21Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Toku_1
        '
        Me.Lbl21Toku_1.AutoSize = True
        Me.Lbl21Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl21Toku_1.Name = "Lbl21Toku_1"
        Me.Lbl21Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Toku_1.TabIndex = 28
        Me.Lbl21Toku_1.Text = "-"
        Me.Lbl21Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Toku_3
        '
        Me.Lbl21Toku_3.AutoSize = True
        Me.Lbl21Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl21Toku_3.Name = "Lbl21Toku_3"
        Me.Lbl21Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Toku_3.TabIndex = 27
        Me.Lbl21Toku_3.Text = "-"
        Me.Lbl21Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl21Toku_2
        '
        Me.Lbl21Toku_2.AutoSize = True
        Me.Lbl21Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl21Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl21Toku_2.Name = "Lbl21Toku_2"
        Me.Lbl21Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl21Toku_2.TabIndex = 26
        Me.Lbl21Toku_2.Text = "-"
        Me.Lbl21Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name21_2
        '
        Me.Name21_2.AutoSize = True
        Me.Name21_2.Location = New System.Drawing.Point(3, 6)
        Me.Name21_2.Name = "Name21_2"
        Me.Name21_2.Size = New System.Drawing.Size(46, 12)
        Me.Name21_2.TabIndex = 12
        Me.Name21_2.Text = "Name21"
        '
        'P_Name20_2
        '
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_9)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_7)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_4)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_6)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_10)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_1)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_8)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_5)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_3)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Kou_2)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Toku_4)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Toku_1)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Toku_3)
        Me.P_Name20_2.Controls.Add(Me.Lbl20Toku_2)
        Me.P_Name20_2.Controls.Add(Me.Name20_2)
        Me.P_Name20_2.Location = New System.Drawing.Point(2, 520)
        Me.P_Name20_2.Name = "P_Name20_2"
        Me.P_Name20_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name20_2.TabIndex = 123
        '
        'Lbl20Kou_9
        '
        Me.Lbl20Kou_9.AutoSize = True
        Me.Lbl20Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl20Kou_9.Name = "Lbl20Kou_9"
        Me.Lbl20Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_9.TabIndex = 97
        Me.Lbl20Kou_9.Text = "-"
        Me.Lbl20Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_7
        '
        Me.Lbl20Kou_7.AutoSize = True
        Me.Lbl20Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl20Kou_7.Name = "Lbl20Kou_7"
        Me.Lbl20Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_7.TabIndex = 40
        Me.Lbl20Kou_7.Text = "-"
        Me.Lbl20Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_4
        '
        Me.Lbl20Kou_4.AutoSize = True
        Me.Lbl20Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl20Kou_4.Name = "Lbl20Kou_4"
        Me.Lbl20Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_4.TabIndex = 41
        Me.Lbl20Kou_4.Text = "-"
        Me.Lbl20Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_6
        '
        Me.Lbl20Kou_6.AutoSize = True
        Me.Lbl20Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl20Kou_6.Name = "Lbl20Kou_6"
        Me.Lbl20Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_6.TabIndex = 35
        Me.Lbl20Kou_6.Text = "-"
        Me.Lbl20Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_10
        '
        Me.Lbl20Kou_10.AutoSize = True
        Me.Lbl20Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl20Kou_10.Name = "Lbl20Kou_10"
        Me.Lbl20Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_10.TabIndex = 94
        Me.Lbl20Kou_10.Text = "-"
        Me.Lbl20Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_1
        '
        Me.Lbl20Kou_1.AutoSize = True
        Me.Lbl20Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl20Kou_1.Name = "Lbl20Kou_1"
        Me.Lbl20Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_1.TabIndex = 29
        Me.Lbl20Kou_1.Text = "-"
        Me.Lbl20Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_8
        '
        Me.Lbl20Kou_8.AutoSize = True
        Me.Lbl20Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl20Kou_8.Name = "Lbl20Kou_8"
        Me.Lbl20Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_8.TabIndex = 96
        Me.Lbl20Kou_8.Text = "-"
        Me.Lbl20Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_5
        '
        Me.Lbl20Kou_5.AutoSize = True
        Me.Lbl20Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl20Kou_5.Name = "Lbl20Kou_5"
        Me.Lbl20Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_5.TabIndex = 30
        Me.Lbl20Kou_5.Text = "-"
        Me.Lbl20Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_3
        '
        Me.Lbl20Kou_3.AutoSize = True
        Me.Lbl20Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl20Kou_3.Name = "Lbl20Kou_3"
        Me.Lbl20Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_3.TabIndex = 37
        Me.Lbl20Kou_3.Text = "-"
        Me.Lbl20Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Kou_2
        '
        Me.Lbl20Kou_2.AutoSize = True
        Me.Lbl20Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl20Kou_2.Name = "Lbl20Kou_2"
        Me.Lbl20Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Kou_2.TabIndex = 32
        Me.Lbl20Kou_2.Text = "-"
        Me.Lbl20Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Toku_4
        '
        Me.Lbl20Toku_4.AutoSize = True
        Me.Lbl20Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl20Toku_4.Name = "Lbl20Toku_4"
        Me.Lbl20Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Toku_4.TabIndex = 28
        Me.Lbl20Toku_4.Text = "-"
        Me.Lbl20Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Toku_1
        '
        Me.Lbl20Toku_1.AutoSize = True
        Me.Lbl20Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl20Toku_1.Name = "Lbl20Toku_1"
        Me.Lbl20Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Toku_1.TabIndex = 28
        Me.Lbl20Toku_1.Text = "-"
        Me.Lbl20Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Toku_3
        '
        Me.Lbl20Toku_3.AutoSize = True
        Me.Lbl20Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl20Toku_3.Name = "Lbl20Toku_3"
        Me.Lbl20Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Toku_3.TabIndex = 27
        Me.Lbl20Toku_3.Text = "-"
        Me.Lbl20Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl20Toku_2
        '
        Me.Lbl20Toku_2.AutoSize = True
        Me.Lbl20Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl20Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl20Toku_2.Name = "Lbl20Toku_2"
        Me.Lbl20Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl20Toku_2.TabIndex = 26
        Me.Lbl20Toku_2.Text = "-"
        Me.Lbl20Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name20_2
        '
        Me.Name20_2.AutoSize = True
        Me.Name20_2.Location = New System.Drawing.Point(3, 6)
        Me.Name20_2.Name = "Name20_2"
        Me.Name20_2.Size = New System.Drawing.Size(46, 12)
        Me.Name20_2.TabIndex = 12
        Me.Name20_2.Text = "Name20"
        '
        'P_Name19_2
        '
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_9)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_7)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_4)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_6)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_10)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_1)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_8)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_5)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_3)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Kou_2)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Toku_4)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Toku_1)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Toku_3)
        Me.P_Name19_2.Controls.Add(Me.Lbl19Toku_2)
        Me.P_Name19_2.Controls.Add(Me.Name19_2)
        Me.P_Name19_2.Location = New System.Drawing.Point(2, 493)
        Me.P_Name19_2.Name = "P_Name19_2"
        Me.P_Name19_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name19_2.TabIndex = 122
        '
        'Lbl19Kou_9
        '
        Me.Lbl19Kou_9.AutoSize = True
        Me.Lbl19Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl19Kou_9.Name = "Lbl19Kou_9"
        Me.Lbl19Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_9.TabIndex = 97
        Me.Lbl19Kou_9.Text = "-"
        Me.Lbl19Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_7
        '
        Me.Lbl19Kou_7.AutoSize = True
        Me.Lbl19Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl19Kou_7.Name = "Lbl19Kou_7"
        Me.Lbl19Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_7.TabIndex = 40
        Me.Lbl19Kou_7.Text = "-"
        Me.Lbl19Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_4
        '
        Me.Lbl19Kou_4.AutoSize = True
        Me.Lbl19Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl19Kou_4.Name = "Lbl19Kou_4"
        Me.Lbl19Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_4.TabIndex = 41
        Me.Lbl19Kou_4.Text = "-"
        Me.Lbl19Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_6
        '
        Me.Lbl19Kou_6.AutoSize = True
        Me.Lbl19Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl19Kou_6.Name = "Lbl19Kou_6"
        Me.Lbl19Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_6.TabIndex = 35
        Me.Lbl19Kou_6.Text = "-"
        Me.Lbl19Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_10
        '
        Me.Lbl19Kou_10.AutoSize = True
        Me.Lbl19Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl19Kou_10.Name = "Lbl19Kou_10"
        Me.Lbl19Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_10.TabIndex = 94
        Me.Lbl19Kou_10.Text = "-"
        Me.Lbl19Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_1
        '
        Me.Lbl19Kou_1.AutoSize = True
        Me.Lbl19Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl19Kou_1.Name = "Lbl19Kou_1"
        Me.Lbl19Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_1.TabIndex = 29
        Me.Lbl19Kou_1.Text = "-"
        Me.Lbl19Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_8
        '
        Me.Lbl19Kou_8.AutoSize = True
        Me.Lbl19Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl19Kou_8.Name = "Lbl19Kou_8"
        Me.Lbl19Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_8.TabIndex = 96
        Me.Lbl19Kou_8.Text = "-"
        Me.Lbl19Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_5
        '
        Me.Lbl19Kou_5.AutoSize = True
        Me.Lbl19Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl19Kou_5.Name = "Lbl19Kou_5"
        Me.Lbl19Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_5.TabIndex = 30
        Me.Lbl19Kou_5.Text = "-"
        Me.Lbl19Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_3
        '
        Me.Lbl19Kou_3.AutoSize = True
        Me.Lbl19Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl19Kou_3.Name = "Lbl19Kou_3"
        Me.Lbl19Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_3.TabIndex = 37
        Me.Lbl19Kou_3.Text = "-"
        Me.Lbl19Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Kou_2
        '
        Me.Lbl19Kou_2.AutoSize = True
        Me.Lbl19Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl19Kou_2.Name = "Lbl19Kou_2"
        Me.Lbl19Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Kou_2.TabIndex = 32
        Me.Lbl19Kou_2.Text = "-"
        Me.Lbl19Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Toku_4
        '
        Me.Lbl19Toku_4.AutoSize = True
        Me.Lbl19Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl19Toku_4.Name = "Lbl19Toku_4"
        Me.Lbl19Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Toku_4.TabIndex = 28
        Me.Lbl19Toku_4.Text = "-"
        Me.Lbl19Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Toku_1
        '
        Me.Lbl19Toku_1.AutoSize = True
        Me.Lbl19Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl19Toku_1.Name = "Lbl19Toku_1"
        Me.Lbl19Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Toku_1.TabIndex = 28
        Me.Lbl19Toku_1.Text = "-"
        Me.Lbl19Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Toku_3
        '
        Me.Lbl19Toku_3.AutoSize = True
        Me.Lbl19Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl19Toku_3.Name = "Lbl19Toku_3"
        Me.Lbl19Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Toku_3.TabIndex = 27
        Me.Lbl19Toku_3.Text = "-"
        Me.Lbl19Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl19Toku_2
        '
        Me.Lbl19Toku_2.AutoSize = True
        Me.Lbl19Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl19Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl19Toku_2.Name = "Lbl19Toku_2"
        Me.Lbl19Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl19Toku_2.TabIndex = 26
        Me.Lbl19Toku_2.Text = "-"
        Me.Lbl19Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name19_2
        '
        Me.Name19_2.AutoSize = True
        Me.Name19_2.Location = New System.Drawing.Point(3, 6)
        Me.Name19_2.Name = "Name19_2"
        Me.Name19_2.Size = New System.Drawing.Size(46, 12)
        Me.Name19_2.TabIndex = 12
        Me.Name19_2.Text = "Name19"
        '
        'P_Name18_2
        '
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_9)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_7)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_4)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_6)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_10)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_1)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_8)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_5)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_3)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Kou_2)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Toku_4)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Toku_1)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Toku_3)
        Me.P_Name18_2.Controls.Add(Me.Lbl18Toku_2)
        Me.P_Name18_2.Controls.Add(Me.Name18_2)
        Me.P_Name18_2.Location = New System.Drawing.Point(2, 466)
        Me.P_Name18_2.Name = "P_Name18_2"
        Me.P_Name18_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name18_2.TabIndex = 121
        '
        'Lbl18Kou_9
        '
        Me.Lbl18Kou_9.AutoSize = True
        Me.Lbl18Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl18Kou_9.Name = "Lbl18Kou_9"
        Me.Lbl18Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_9.TabIndex = 97
        Me.Lbl18Kou_9.Text = "-"
        Me.Lbl18Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_7
        '
        Me.Lbl18Kou_7.AutoSize = True
        Me.Lbl18Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl18Kou_7.Name = "Lbl18Kou_7"
        Me.Lbl18Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_7.TabIndex = 40
        Me.Lbl18Kou_7.Text = "-"
        Me.Lbl18Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_4
        '
        Me.Lbl18Kou_4.AutoSize = True
        Me.Lbl18Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl18Kou_4.Name = "Lbl18Kou_4"
        Me.Lbl18Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_4.TabIndex = 41
        Me.Lbl18Kou_4.Text = "-"
        Me.Lbl18Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_6
        '
        Me.Lbl18Kou_6.AutoSize = True
        Me.Lbl18Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl18Kou_6.Name = "Lbl18Kou_6"
        Me.Lbl18Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_6.TabIndex = 35
        Me.Lbl18Kou_6.Text = "-"
        Me.Lbl18Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_10
        '
        Me.Lbl18Kou_10.AutoSize = True
        Me.Lbl18Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl18Kou_10.Name = "Lbl18Kou_10"
        Me.Lbl18Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_10.TabIndex = 94
        Me.Lbl18Kou_10.Text = "-"
        Me.Lbl18Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_1
        '
        Me.Lbl18Kou_1.AutoSize = True
        Me.Lbl18Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl18Kou_1.Name = "Lbl18Kou_1"
        Me.Lbl18Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_1.TabIndex = 29
        Me.Lbl18Kou_1.Text = "-"
        Me.Lbl18Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_8
        '
        Me.Lbl18Kou_8.AutoSize = True
        Me.Lbl18Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl18Kou_8.Name = "Lbl18Kou_8"
        Me.Lbl18Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_8.TabIndex = 96
        Me.Lbl18Kou_8.Text = "-"
        Me.Lbl18Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_5
        '
        Me.Lbl18Kou_5.AutoSize = True
        Me.Lbl18Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl18Kou_5.Name = "Lbl18Kou_5"
        Me.Lbl18Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_5.TabIndex = 30
        Me.Lbl18Kou_5.Text = "-"
        Me.Lbl18Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_3
        '
        Me.Lbl18Kou_3.AutoSize = True
        Me.Lbl18Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl18Kou_3.Name = "Lbl18Kou_3"
        Me.Lbl18Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_3.TabIndex = 37
        Me.Lbl18Kou_3.Text = "-"
        Me.Lbl18Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Kou_2
        '
        Me.Lbl18Kou_2.AutoSize = True
        Me.Lbl18Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl18Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl18Kou_2.Name = "Lbl18Kou_2"
        Me.Lbl18Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl18Kou_2.TabIndex = 32
        Me.Lbl18Kou_2.Text = "-"
        Me.Lbl18Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl18Toku_4
        '
        Me.Lbl18Toku_4.AutoSize = True
        Me.Lbl18Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
