Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        '
        'Lbl38Kou_8
        '
        Me.Lbl38Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl38Kou_8.Name = "Lbl38Kou_8"
        Me.Lbl38Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_8.TabIndex = 96
        Me.Lbl38Kou_8.Text = "-"
        Me.Lbl38Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Kou_5
        '
        Me.Lbl38Kou_5.AutoSize = True
        Me.Lbl38Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl38Kou_5.Name = "Lbl38Kou_5"
        Me.Lbl38Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_5.TabIndex = 30
        Me.Lbl38Kou_5.Text = "-"
        Me.Lbl38Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Kou_3
        '
        Me.Lbl38Kou_3.AutoSize = True
        Me.Lbl38Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl38Kou_3.Name = "Lbl38Kou_3"
        Me.Lbl38Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_3.TabIndex = 37
        Me.Lbl38Kou_3.Text = "-"
        Me.Lbl38Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Kou_2
        '
        Me.Lbl38Kou_2.AutoSize = True
        Me.Lbl38Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl38Kou_2.Name = "Lbl38Kou_2"
        Me.Lbl38Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Kou_2.TabIndex = 32
        Me.Lbl38Kou_2.Text = "-"
        Me.Lbl38Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Toku_4
        '
        Me.Lbl38Toku_4.AutoSize = True
        Me.Lbl38Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl38Toku_4.Name = "Lbl38Toku_4"
        Me.Lbl38Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Toku_4.TabIndex = 28
        Me.Lbl38Toku_4.Text = "-"
        Me.Lbl38Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Toku_1
        '
        Me.Lbl38Toku_1.AutoSize = True
        Me.Lbl38Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl38Toku_1.Name = "Lbl38Toku_1"
        Me.Lbl38Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Toku_1.TabIndex = 28
        Me.Lbl38Toku_1.Text = "-"
        Me.Lbl38Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Toku_3
        '
        Me.Lbl38Toku_3.AutoSize = True
        Me.Lbl38Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl38Toku_3.Name = "Lbl38Toku_3"
        Me.Lbl38Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Toku_3.TabIndex = 27
        Me.Lbl38Toku_3.Text = "-"
        Me.Lbl38Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl38Toku_2
        '
        Me.Lbl38Toku_2.AutoSize = True
        Me.Lbl38Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl38Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl38Toku_2.Name = "Lbl38Toku_2"
        Me.Lbl38Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl38Toku_2.TabIndex = 26
        Me.Lbl38Toku_2.Text = "-"
        Me.Lbl38Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name38_2
        '
        Me.Name38_2.AutoSize = True
        Me.Name38_2.Location = New System.Drawing.Point(3, 6)
        Me.Name38_2.Name = "Name38_2"
        Me.Name38_2.Size = New System.Drawing.Size(46, 12)
        Me.Name38_2.TabIndex = 12
        Me.Name38_2.Text = "Name38"
        '
        'P_Name37_2
        '
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_9)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_7)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_4)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_6)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_10)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_1)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_8)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_5)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_3)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Kou_2)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Toku_4)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Toku_1)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Toku_3)
        Me.P_Name37_2.Controls.Add(Me.Lbl37Toku_2)
        Me.P_Name37_2.Controls.Add(Me.Name37_2)
        Me.P_Name37_2.Location = New System.Drawing.Point(2, 979)
        Me.P_Name37_2.Name = "P_Name37_2"
        Me.P_Name37_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name37_2.TabIndex = 128
        '
        'Lbl37Kou_9
        '
        Me.Lbl37Kou_9.AutoSize = True
        Me.Lbl37Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl37Kou_9.Name = "Lbl37Kou_9"
        Me.Lbl37Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_9.TabIndex = 97
        Me.Lbl37Kou_9.Text = "-"
        Me.Lbl37Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_7
        '
        Me.Lbl37Kou_7.AutoSize = True
        Me.Lbl37Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl37Kou_7.Name = "Lbl37Kou_7"
        Me.Lbl37Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_7.TabIndex = 40
        Me.Lbl37Kou_7.Text = "-"
        Me.Lbl37Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_4
        '
        Me.Lbl37Kou_4.AutoSize = True
        Me.Lbl37Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl37Kou_4.Name = "Lbl37Kou_4"
        Me.Lbl37Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_4.TabIndex = 41
        Me.Lbl37Kou_4.Text = "-"
        Me.Lbl37Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_6
        '
        Me.Lbl37Kou_6.AutoSize = True
        Me.Lbl37Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl37Kou_6.Name = "Lbl37Kou_6"
        Me.Lbl37Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_6.TabIndex = 35
        Me.Lbl37Kou_6.Text = "-"
        Me.Lbl37Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_10
        '
        Me.Lbl37Kou_10.AutoSize = True
        Me.Lbl37Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl37Kou_10.Name = "Lbl37Kou_10"
        Me.Lbl37Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_10.TabIndex = 94
        Me.Lbl37Kou_10.Text = "-"
        Me.Lbl37Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_1
        '
        Me.Lbl37Kou_1.AutoSize = True
        Me.Lbl37Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl37Kou_1.Name = "Lbl37Kou_1"
        Me.Lbl37Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_1.TabIndex = 29
        Me.Lbl37Kou_1.Text = "-"
        Me.Lbl37Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_8
        '
        Me.Lbl37Kou_8.AutoSize = True
        Me.Lbl37Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl37Kou_8.Name = "Lbl37Kou_8"
        Me.Lbl37Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_8.TabIndex = 96
        Me.Lbl37Kou_8.Text = "-"
        Me.Lbl37Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_5
        '
        Me.Lbl37Kou_5.AutoSize = True
        Me.Lbl37Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl37Kou_5.Name = "Lbl37Kou_5"
        Me.Lbl37Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_5.TabIndex = 30
        Me.Lbl37Kou_5.Text = "-"
        Me.Lbl37Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_3
        '
        Me.Lbl37Kou_3.AutoSize = True
        Me.Lbl37Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl37Kou_3.Name = "Lbl37Kou_3"
        Me.Lbl37Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_3.TabIndex = 37
        Me.Lbl37Kou_3.Text = "-"
        Me.Lbl37Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Kou_2
        '
        Me.Lbl37Kou_2.AutoSize = True
        Me.Lbl37Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl37Kou_2.Name = "Lbl37Kou_2"
        Me.Lbl37Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Kou_2.TabIndex = 32
        Me.Lbl37Kou_2.Text = "-"
        Me.Lbl37Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Toku_4
        '
        Me.Lbl37Toku_4.AutoSize = True
        Me.Lbl37Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl37Toku_4.Name = "Lbl37Toku_4"
        Me.Lbl37Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Toku_4.TabIndex = 28
        Me.Lbl37Toku_4.Text = "-"
        Me.Lbl37Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Toku_1
        '
        Me.Lbl37Toku_1.AutoSize = True
        Me.Lbl37Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl37Toku_1.Name = "Lbl37Toku_1"
        Me.Lbl37Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Toku_1.TabIndex = 28
        Me.Lbl37Toku_1.Text = "-"
        Me.Lbl37Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Toku_3
        '
        Me.Lbl37Toku_3.AutoSize = True
        Me.Lbl37Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl37Toku_3.Name = "Lbl37Toku_3"
        Me.Lbl37Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Toku_3.TabIndex = 27
        Me.Lbl37Toku_3.Text = "-"
        Me.Lbl37Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl37Toku_2
        '
        Me.Lbl37Toku_2.AutoSize = True
        Me.Lbl37Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl37Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl37Toku_2.Name = "Lbl37Toku_2"
        Me.Lbl37Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl37Toku_2.TabIndex = 26
        Me.Lbl37Toku_2.Text = "-"
        Me.Lbl37Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name37_2
        '
        Me.Name37_2.AutoSize = True
        Me.Name37_2.Location = New System.Drawing.Point(3, 6)
        Me.Name37_2.Name = "Name37_2"
        Me.Name37_2.Size = New System.Drawing.Size(46, 12)
        Me.Name37_2.TabIndex = 12
        Me.Name37_2.Text = "Name37"
        '
        'P_Name36_2
        '
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_9)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_7)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_4)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_6)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_10)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_1)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_8)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_5)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_3)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Kou_2)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Toku_4)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Toku_1)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Toku_3)
        Me.P_Name36_2.Controls.Add(Me.Lbl36Toku_2)
        Me.P_Name36_2.Controls.Add(Me.Name36_2)
        Me.P_Name36_2.Location = New System.Drawing.Point(2, 952)
        Me.P_Name36_2.Name = "P_Name36_2"
        Me.P_Name36_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name36_2.TabIndex = 128
        '
        'Lbl36Kou_9
        '
        Me.Lbl36Kou_9.AutoSize = True
        Me.Lbl36Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl36Kou_9.Name = "Lbl36Kou_9"
        Me.Lbl36Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_9.TabIndex = 97
        Me.Lbl36Kou_9.Text = "-"
        Me.Lbl36Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_7
        '
        Me.Lbl36Kou_7.AutoSize = True
        Me.Lbl36Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl36Kou_7.Name = "Lbl36Kou_7"
        Me.Lbl36Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_7.TabIndex = 40
        Me.Lbl36Kou_7.Text = "-"
        Me.Lbl36Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_4
        '
        Me.Lbl36Kou_4.AutoSize = True
        Me.Lbl36Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl36Kou_4.Name = "Lbl36Kou_4"
        Me.Lbl36Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_4.TabIndex = 41
        Me.Lbl36Kou_4.Text = "-"
        Me.Lbl36Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_6
        '
        Me.Lbl36Kou_6.AutoSize = True
        Me.Lbl36Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl36Kou_6.Name = "Lbl36Kou_6"
        Me.Lbl36Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_6.TabIndex = 35
        Me.Lbl36Kou_6.Text = "-"
        Me.Lbl36Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_10
        '
        Me.Lbl36Kou_10.AutoSize = True
        Me.Lbl36Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl36Kou_10.Name = "Lbl36Kou_10"
        Me.Lbl36Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_10.TabIndex = 94
        Me.Lbl36Kou_10.Text = "-"
        Me.Lbl36Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_1
        '
        Me.Lbl36Kou_1.AutoSize = True
        Me.Lbl36Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl36Kou_1.Name = "Lbl36Kou_1"
        Me.Lbl36Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_1.TabIndex = 29
        Me.Lbl36Kou_1.Text = "-"
        Me.Lbl36Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_8
        '
        Me.Lbl36Kou_8.AutoSize = True
        Me.Lbl36Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl36Kou_8.Name = "Lbl36Kou_8"
        Me.Lbl36Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_8.TabIndex = 96
        Me.Lbl36Kou_8.Text = "-"
        Me.Lbl36Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_5
        '
        Me.Lbl36Kou_5.AutoSize = True
        Me.Lbl36Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl36Kou_5.Name = "Lbl36Kou_5"
        Me.Lbl36Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_5.TabIndex = 30
        Me.Lbl36Kou_5.Text = "-"
        Me.Lbl36Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_3
        '
        Me.Lbl36Kou_3.AutoSize = True
        Me.Lbl36Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl36Kou_3.Name = "Lbl36Kou_3"
        Me.Lbl36Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_3.TabIndex = 37
        Me.Lbl36Kou_3.Text = "-"
        Me.Lbl36Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Kou_2
        '
        Me.Lbl36Kou_2.AutoSize = True
        Me.Lbl36Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl36Kou_2.Name = "Lbl36Kou_2"
        Me.Lbl36Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Kou_2.TabIndex = 32
        Me.Lbl36Kou_2.Text = "-"
        Me.Lbl36Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Toku_4
        '
        Me.Lbl36Toku_4.AutoSize = True
        Me.Lbl36Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl36Toku_4.Name = "Lbl36Toku_4"
        Me.Lbl36Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Toku_4.TabIndex = 28
        Me.Lbl36Toku_4.Text = "-"
        Me.Lbl36Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Toku_1
        '
        Me.Lbl36Toku_1.AutoSize = True
        Me.Lbl36Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl36Toku_1.Name = "Lbl36Toku_1"
        Me.Lbl36Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Toku_1.TabIndex = 28
        Me.Lbl36Toku_1.Text = "-"
        Me.Lbl36Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Toku_3
        '
        Me.Lbl36Toku_3.AutoSize = True
        Me.Lbl36Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl36Toku_3.Name = "Lbl36Toku_3"
        Me.Lbl36Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Toku_3.TabIndex = 27
        Me.Lbl36Toku_3.Text = "-"
        Me.Lbl36Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl36Toku_2
        '
        Me.Lbl36Toku_2.AutoSize = True
        Me.Lbl36Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl36Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl36Toku_2.Name = "Lbl36Toku_2"
        Me.Lbl36Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl36Toku_2.TabIndex = 26
        Me.Lbl36Toku_2.Text = "-"
        Me.Lbl36Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name36_2
        '
        Me.Name36_2.AutoSize = True
        Me.Name36_2.Location = New System.Drawing.Point(3, 6)
        Me.Name36_2.Name = "Name36_2"
        Me.Name36_2.Size = New System.Drawing.Size(46, 12)
        Me.Name36_2.TabIndex = 12
        Me.Name36_2.Text = "Name36"
        '
        'P_Name35_2
        '
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_9)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_7)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_4)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_6)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_10)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_1)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_8)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_5)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_3)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Kou_2)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Toku_4)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Toku_1)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Toku_3)
        Me.P_Name35_2.Controls.Add(Me.Lbl35Toku_2)
        Me.P_Name35_2.Controls.Add(Me.Name35_2)
        Me.P_Name35_2.Location = New System.Drawing.Point(2, 925)
        Me.P_Name35_2.Name = "P_Name35_2"
        Me.P_Name35_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name35_2.TabIndex = 128
        '
        'Lbl35Kou_9
        '
        Me.Lbl35Kou_9.AutoSize = True
        Me.Lbl35Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl35Kou_9.Name = "Lbl35Kou_9"
        Me.Lbl35Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_9.TabIndex = 97
        Me.Lbl35Kou_9.Text = "-"
        Me.Lbl35Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_7
        '
        Me.Lbl35Kou_7.AutoSize = True
        Me.Lbl35Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl35Kou_7.Name = "Lbl35Kou_7"
        Me.Lbl35Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_7.TabIndex = 40
        Me.Lbl35Kou_7.Text = "-"
        Me.Lbl35Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_4
        '
        Me.Lbl35Kou_4.AutoSize = True
        Me.Lbl35Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl35Kou_4.Name = "Lbl35Kou_4"
        Me.Lbl35Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_4.TabIndex = 41
        Me.Lbl35Kou_4.Text = "-"
        Me.Lbl35Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_6
        '
        Me.Lbl35Kou_6.AutoSize = True
        Me.Lbl35Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl35Kou_6.Name = "Lbl35Kou_6"
        Me.Lbl35Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_6.TabIndex = 35
        Me.Lbl35Kou_6.Text = "-"
        Me.Lbl35Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_10
        '
        Me.Lbl35Kou_10.AutoSize = True
        Me.Lbl35Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl35Kou_10.Name = "Lbl35Kou_10"
        Me.Lbl35Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_10.TabIndex = 94
        Me.Lbl35Kou_10.Text = "-"
        Me.Lbl35Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_1
        '
        Me.Lbl35Kou_1.AutoSize = True
        Me.Lbl35Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl35Kou_1.Name = "Lbl35Kou_1"
        Me.Lbl35Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_1.TabIndex = 29
        Me.Lbl35Kou_1.Text = "-"
        Me.Lbl35Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_8
        '
        Me.Lbl35Kou_8.AutoSize = True
        Me.Lbl35Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl35Kou_8.Name = "Lbl35Kou_8"
        Me.Lbl35Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_8.TabIndex = 96
        Me.Lbl35Kou_8.Text = "-"
        Me.Lbl35Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_5
        '
        Me.Lbl35Kou_5.AutoSize = True
        Me.Lbl35Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl35Kou_5.Name = "Lbl35Kou_5"
        Me.Lbl35Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_5.TabIndex = 30
        Me.Lbl35Kou_5.Text = "-"
        Me.Lbl35Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_3
        '
        Me.Lbl35Kou_3.AutoSize = True
        Me.Lbl35Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl35Kou_3.Name = "Lbl35Kou_3"
        Me.Lbl35Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_3.TabIndex = 37
        Me.Lbl35Kou_3.Text = "-"
        Me.Lbl35Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Kou_2
        '
        Me.Lbl35Kou_2.AutoSize = True
        Me.Lbl35Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl35Kou_2.Name = "Lbl35Kou_2"
        Me.Lbl35Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Kou_2.TabIndex = 32
        Me.Lbl35Kou_2.Text = "-"
        Me.Lbl35Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Toku_4
        '
        Me.Lbl35Toku_4.AutoSize = True
        Me.Lbl35Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl35Toku_4.Name = "Lbl35Toku_4"
        Me.Lbl35Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Toku_4.TabIndex = 28
        Me.Lbl35Toku_4.Text = "-"
        Me.Lbl35Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Toku_1
        '
        Me.Lbl35Toku_1.AutoSize = True
        Me.Lbl35Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl35Toku_1.Name = "Lbl35Toku_1"
        Me.Lbl35Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Toku_1.TabIndex = 28
        Me.Lbl35Toku_1.Text = "-"
        Me.Lbl35Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Toku_3
        '
        Me.Lbl35Toku_3.AutoSize = True
        Me.Lbl35Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl35Toku_3.Name = "Lbl35Toku_3"
        Me.Lbl35Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Toku_3.TabIndex = 27
        Me.Lbl35Toku_3.Text = "-"
        Me.Lbl35Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl35Toku_2
        '
        Me.Lbl35Toku_2.AutoSize = True
        Me.Lbl35Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl35Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl35Toku_2.Name = "Lbl35Toku_2"
        Me.Lbl35Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl35Toku_2.TabIndex = 26
        Me.Lbl35Toku_2.Text = "-"
        Me.Lbl35Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name35_2
        '
        Me.Name35_2.AutoSize = True
        Me.Name35_2.Location = New System.Drawing.Point(3, 6)
        Me.Name35_2.Name = "Name35_2"
        Me.Name35_2.Size = New System.Drawing.Size(46, 12)
        Me.Name35_2.TabIndex = 12
        Me.Name35_2.Text = "Name35"
        '
        'P_Name34_2
        '
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_9)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_7)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_4)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_6)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_10)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_1)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_8)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_5)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_3)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Kou_2)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Toku_4)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Toku_1)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Toku_3)
        Me.P_Name34_2.Controls.Add(Me.Lbl34Toku_2)
        Me.P_Name34_2.Controls.Add(Me.Name34_2)
        Me.P_Name34_2.Location = New System.Drawing.Point(2, 898)
        Me.P_Name34_2.Name = "P_Name34_2"
        Me.P_Name34_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name34_2.TabIndex = 128
        '
        'Lbl34Kou_9
        '
        Me.Lbl34Kou_9.AutoSize = True
        Me.Lbl34Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl34Kou_9.Name = "Lbl34Kou_9"
        Me.Lbl34Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_9.TabIndex = 97
        Me.Lbl34Kou_9.Text = "-"
        Me.Lbl34Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_7
        '
        Me.Lbl34Kou_7.AutoSize = True
        Me.Lbl34Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl34Kou_7.Name = "Lbl34Kou_7"
        Me.Lbl34Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_7.TabIndex = 40
        Me.Lbl34Kou_7.Text = "-"
        Me.Lbl34Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_4
        '
        Me.Lbl34Kou_4.AutoSize = True
        Me.Lbl34Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl34Kou_4.Name = "Lbl34Kou_4"
        Me.Lbl34Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_4.TabIndex = 41
        Me.Lbl34Kou_4.Text = "-"
        Me.Lbl34Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_6
        '
        Me.Lbl34Kou_6.AutoSize = True
        Me.Lbl34Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl34Kou_6.Name = "Lbl34Kou_6"
        Me.Lbl34Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_6.TabIndex = 35
        Me.Lbl34Kou_6.Text = "-"
        Me.Lbl34Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_10
        '
        Me.Lbl34Kou_10.AutoSize = True
        Me.Lbl34Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl34Kou_10.Name = "Lbl34Kou_10"
        Me.Lbl34Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_10.TabIndex = 94
        Me.Lbl34Kou_10.Text = "-"
        Me.Lbl34Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_1
        '
        Me.Lbl34Kou_1.AutoSize = True
        Me.Lbl34Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl34Kou_1.Name = "Lbl34Kou_1"
        Me.Lbl34Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_1.TabIndex = 29
        Me.Lbl34Kou_1.Text = "-"
        Me.Lbl34Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_8
        '
        Me.Lbl34Kou_8.AutoSize = True
        Me.Lbl34Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl34Kou_8.Name = "Lbl34Kou_8"
        Me.Lbl34Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_8.TabIndex = 96
        Me.Lbl34Kou_8.Text = "-"
        Me.Lbl34Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_5
        '
        Me.Lbl34Kou_5.AutoSize = True
        Me.Lbl34Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl34Kou_5.Name = "Lbl34Kou_5"
        Me.Lbl34Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_5.TabIndex = 30
        Me.Lbl34Kou_5.Text = "-"
        Me.Lbl34Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_3
        '
        Me.Lbl34Kou_3.AutoSize = True
        Me.Lbl34Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl34Kou_3.Name = "Lbl34Kou_3"
        Me.Lbl34Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_3.TabIndex = 37
        Me.Lbl34Kou_3.Text = "-"
        Me.Lbl34Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Kou_2
        '
        Me.Lbl34Kou_2.AutoSize = True
        Me.Lbl34Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl34Kou_2.Name = "Lbl34Kou_2"
        Me.Lbl34Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Kou_2.TabIndex = 32
        Me.Lbl34Kou_2.Text = "-"
        Me.Lbl34Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Toku_4
        '
        Me.Lbl34Toku_4.AutoSize = True
        Me.Lbl34Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl34Toku_4.Name = "Lbl34Toku_4"
        Me.Lbl34Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Toku_4.TabIndex = 28
        Me.Lbl34Toku_4.Text = "-"
        Me.Lbl34Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Toku_1
        '
        Me.Lbl34Toku_1.AutoSize = True
        Me.Lbl34Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl34Toku_1.Name = "Lbl34Toku_1"
        Me.Lbl34Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Toku_1.TabIndex = 28
        Me.Lbl34Toku_1.Text = "-"
        Me.Lbl34Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Toku_3
        '
        Me.Lbl34Toku_3.AutoSize = True
        Me.Lbl34Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl34Toku_3.Name = "Lbl34Toku_3"
        Me.Lbl34Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Toku_3.TabIndex = 27
        Me.Lbl34Toku_3.Text = "-"
        Me.Lbl34Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl34Toku_2
        '
        Me.Lbl34Toku_2.AutoSize = True
        Me.Lbl34Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl34Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl34Toku_2.Name = "Lbl34Toku_2"
        Me.Lbl34Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl34Toku_2.TabIndex = 26
        Me.Lbl34Toku_2.Text = "-"
        Me.Lbl34Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name34_2
        '
        Me.Name34_2.AutoSize = True
        Me.Name34_2.Location = New System.Drawing.Point(3, 6)
        Me.Name34_2.Name = "Name34_2"
        Me.Name34_2.Size = New System.Drawing.Size(46, 12)
        Me.Name34_2.TabIndex = 12
        Me.Name34_2.Text = "Name34"
        '
        'P_Name33_2
        '
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_9)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_7)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_4)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_6)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_10)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_1)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_8)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_5)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_3)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Kou_2)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Toku_4)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Toku_1)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Toku_3)
        Me.P_Name33_2.Controls.Add(Me.Lbl33Toku_2)
        Me.P_Name33_2.Controls.Add(Me.Name33_2)
        Me.P_Name33_2.Location = New System.Drawing.Point(2, 871)
        Me.P_Name33_2.Name = "P_Name33_2"
        Me.P_Name33_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name33_2.TabIndex = 128
        '
        'Lbl33Kou_9
        '
        Me.Lbl33Kou_9.AutoSize = True
        Me.Lbl33Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl33Kou_9.Name = "Lbl33Kou_9"
        Me.Lbl33Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_9.TabIndex = 97
        Me.Lbl33Kou_9.Text = "-"
        Me.Lbl33Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_7
        '
        Me.Lbl33Kou_7.AutoSize = True
        Me.Lbl33Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl33Kou_7.Name = "Lbl33Kou_7"
        Me.Lbl33Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_7.TabIndex = 40
        Me.Lbl33Kou_7.Text = "-"
        Me.Lbl33Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_4
        '
        Me.Lbl33Kou_4.AutoSize = True
        Me.Lbl33Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl33Kou_4.Name = "Lbl33Kou_4"
        Me.Lbl33Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_4.TabIndex = 41
        Me.Lbl33Kou_4.Text = "-"
        Me.Lbl33Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_6
        '
        Me.Lbl33Kou_6.AutoSize = True
        Me.Lbl33Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl33Kou_6.Name = "Lbl33Kou_6"
        Me.Lbl33Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_6.TabIndex = 35
        Me.Lbl33Kou_6.Text = "-"
        Me.Lbl33Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_10
        '
        Me.Lbl33Kou_10.AutoSize = True
        Me.Lbl33Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl33Kou_10.Name = "Lbl33Kou_10"
        Me.Lbl33Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_10.TabIndex = 94
        Me.Lbl33Kou_10.Text = "-"
        Me.Lbl33Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_1
        '
        Me.Lbl33Kou_1.AutoSize = True
        Me.Lbl33Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl33Kou_1.Name = "Lbl33Kou_1"
        Me.Lbl33Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_1.TabIndex = 29
        Me.Lbl33Kou_1.Text = "-"
        Me.Lbl33Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_8
        '
        Me.Lbl33Kou_8.AutoSize = True
        Me.Lbl33Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl33Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl33Kou_8.Name = "Lbl33Kou_8"
        Me.Lbl33Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl33Kou_8.TabIndex = 96
        Me.Lbl33Kou_8.Text = "-"
        Me.Lbl33Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl33Kou_5
        '
        Me.Lbl33Kou_5.AutoSize = True
        Me.Lbl33Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
