Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'Lbl28Kou_3
        '
        Me.Lbl28Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl28Kou_3.Name = "Lbl28Kou_3"
        Me.Lbl28Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kou_3.TabIndex = 37
        Me.Lbl28Kou_3.Text = "-"
        Me.Lbl28Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl28Kou_2
        '
        Me.Lbl28Kou_2.AutoSize = True
        Me.Lbl28Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl28Kou_2.Name = "Lbl28Kou_2"
        Me.Lbl28Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Kou_2.TabIndex = 32
        Me.Lbl28Kou_2.Text = "-"
        Me.Lbl28Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl28Toku_4
        '
        Me.Lbl28Toku_4.AutoSize = True
        Me.Lbl28Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl28Toku_4.Name = "Lbl28Toku_4"
        Me.Lbl28Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Toku_4.TabIndex = 28
        Me.Lbl28Toku_4.Text = "-"
        Me.Lbl28Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl28Toku_1
        '
        Me.Lbl28Toku_1.AutoSize = True
        Me.Lbl28Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl28Toku_1.Name = "Lbl28Toku_1"
        Me.Lbl28Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Toku_1.TabIndex = 28
        Me.Lbl28Toku_1.Text = "-"
        Me.Lbl28Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl28Toku_3
        '
        Me.Lbl28Toku_3.AutoSize = True
        Me.Lbl28Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl28Toku_3.Name = "Lbl28Toku_3"
        Me.Lbl28Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Toku_3.TabIndex = 27
        Me.Lbl28Toku_3.Text = "-"
        Me.Lbl28Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl28Toku_2
        '
        Me.Lbl28Toku_2.AutoSize = True
        Me.Lbl28Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl28Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl28Toku_2.Name = "Lbl28Toku_2"
        Me.Lbl28Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl28Toku_2.TabIndex = 26
        Me.Lbl28Toku_2.Text = "-"
        Me.Lbl28Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name28_2
        '
        Me.Name28_2.AutoSize = True
        Me.Name28_2.Location = New System.Drawing.Point(3, 6)
        Me.Name28_2.Name = "Name28_2"
        Me.Name28_2.Size = New System.Drawing.Size(46, 12)
        Me.Name28_2.TabIndex = 12
        Me.Name28_2.Text = "Name28"
        '
        'P_Name27_2
        '
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_9)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_7)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_4)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_6)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_10)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_1)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_8)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_5)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_3)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Kou_2)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Toku_4)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Toku_1)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Toku_3)
        Me.P_Name27_2.Controls.Add(Me.Lbl27Toku_2)
        Me.P_Name27_2.Controls.Add(Me.Name27_2)
        Me.P_Name27_2.Location = New System.Drawing.Point(2, 709)
        Me.P_Name27_2.Name = "P_Name27_2"
        Me.P_Name27_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name27_2.TabIndex = 128
        '
        'Lbl27Kou_9
        '
        Me.Lbl27Kou_9.AutoSize = True
        Me.Lbl27Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl27Kou_9.Name = "Lbl27Kou_9"
        Me.Lbl27Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_9.TabIndex = 97
        Me.Lbl27Kou_9.Text = "-"
        Me.Lbl27Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_7
        '
        Me.Lbl27Kou_7.AutoSize = True
        Me.Lbl27Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl27Kou_7.Name = "Lbl27Kou_7"
        Me.Lbl27Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_7.TabIndex = 40
        Me.Lbl27Kou_7.Text = "-"
        Me.Lbl27Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_4
        '
        Me.Lbl27Kou_4.AutoSize = True
        Me.Lbl27Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl27Kou_4.Name = "Lbl27Kou_4"
        Me.Lbl27Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_4.TabIndex = 41
        Me.Lbl27Kou_4.Text = "-"
        Me.Lbl27Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_6
        '
        Me.Lbl27Kou_6.AutoSize = True
        Me.Lbl27Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl27Kou_6.Name = "Lbl27Kou_6"
        Me.Lbl27Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_6.TabIndex = 35
        Me.Lbl27Kou_6.Text = "-"
        Me.Lbl27Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_10
        '
        Me.Lbl27Kou_10.AutoSize = True
        Me.Lbl27Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl27Kou_10.Name = "Lbl27Kou_10"
        Me.Lbl27Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_10.TabIndex = 94
        Me.Lbl27Kou_10.Text = "-"
        Me.Lbl27Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_1
        '
        Me.Lbl27Kou_1.AutoSize = True
        Me.Lbl27Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl27Kou_1.Name = "Lbl27Kou_1"
        Me.Lbl27Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_1.TabIndex = 29
        Me.Lbl27Kou_1.Text = "-"
        Me.Lbl27Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_8
        '
        Me.Lbl27Kou_8.AutoSize = True
        Me.Lbl27Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl27Kou_8.Name = "Lbl27Kou_8"
        Me.Lbl27Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_8.TabIndex = 96
        Me.Lbl27Kou_8.Text = "-"
        Me.Lbl27Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_5
        '
        Me.Lbl27Kou_5.AutoSize = True
        Me.Lbl27Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl27Kou_5.Name = "Lbl27Kou_5"
        Me.Lbl27Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_5.TabIndex = 30
        Me.Lbl27Kou_5.Text = "-"
        Me.Lbl27Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_3
        '
        Me.Lbl27Kou_3.AutoSize = True
        Me.Lbl27Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl27Kou_3.Name = "Lbl27Kou_3"
        Me.Lbl27Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_3.TabIndex = 37
        Me.Lbl27Kou_3.Text = "-"
        Me.Lbl27Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Kou_2
        '
        Me.Lbl27Kou_2.AutoSize = True
        Me.Lbl27Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl27Kou_2.Name = "Lbl27Kou_2"
        Me.Lbl27Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Kou_2.TabIndex = 32
        Me.Lbl27Kou_2.Text = "-"
        Me.Lbl27Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Toku_4
        '
        Me.Lbl27Toku_4.AutoSize = True
        Me.Lbl27Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl27Toku_4.Name = "Lbl27Toku_4"
        Me.Lbl27Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Toku_4.TabIndex = 28
        Me.Lbl27Toku_4.Text = "-"
        Me.Lbl27Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Toku_1
        '
        Me.Lbl27Toku_1.AutoSize = True
        Me.Lbl27Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl27Toku_1.Name = "Lbl27Toku_1"
        Me.Lbl27Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Toku_1.TabIndex = 28
        Me.Lbl27Toku_1.Text = "-"
        Me.Lbl27Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Toku_3
        '
        Me.Lbl27Toku_3.AutoSize = True
        Me.Lbl27Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl27Toku_3.Name = "Lbl27Toku_3"
        Me.Lbl27Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Toku_3.TabIndex = 27
        Me.Lbl27Toku_3.Text = "-"
        Me.Lbl27Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl27Toku_2
        '
        Me.Lbl27Toku_2.AutoSize = True
        Me.Lbl27Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl27Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl27Toku_2.Name = "Lbl27Toku_2"
        Me.Lbl27Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl27Toku_2.TabIndex = 26
        Me.Lbl27Toku_2.Text = "-"
        Me.Lbl27Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name27_2
        '
        Me.Name27_2.AutoSize = True
        Me.Name27_2.Location = New System.Drawing.Point(3, 6)
        Me.Name27_2.Name = "Name27_2"
        Me.Name27_2.Size = New System.Drawing.Size(46, 12)
        Me.Name27_2.TabIndex = 12
        Me.Name27_2.Text = "Name27"
        '
        'P_Name26_2
        '
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_9)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_7)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_4)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_6)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_10)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_1)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_8)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_5)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_3)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Kou_2)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Toku_4)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Toku_1)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Toku_3)
        Me.P_Name26_2.Controls.Add(Me.Lbl26Toku_2)
        Me.P_Name26_2.Controls.Add(Me.Name26_2)
        Me.P_Name26_2.Location = New System.Drawing.Point(2, 682)
        Me.P_Name26_2.Name = "P_Name26_2"
        Me.P_Name26_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name26_2.TabIndex = 128
        '
        'Lbl26Kou_9
        '
        Me.Lbl26Kou_9.AutoSize = True
        Me.Lbl26Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl26Kou_9.Name = "Lbl26Kou_9"
        Me.Lbl26Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_9.TabIndex = 97
        Me.Lbl26Kou_9.Text = "-"
        Me.Lbl26Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_7
        '
        Me.Lbl26Kou_7.AutoSize = True
        Me.Lbl26Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl26Kou_7.Name = "Lbl26Kou_7"
        Me.Lbl26Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_7.TabIndex = 40
        Me.Lbl26Kou_7.Text = "-"
        Me.Lbl26Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_4
        '
        Me.Lbl26Kou_4.AutoSize = True
        Me.Lbl26Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl26Kou_4.Name = "Lbl26Kou_4"
        Me.Lbl26Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_4.TabIndex = 41
        Me.Lbl26Kou_4.Text = "-"
        Me.Lbl26Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_6
        '
        Me.Lbl26Kou_6.AutoSize = True
        Me.Lbl26Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl26Kou_6.Name = "Lbl26Kou_6"
        Me.Lbl26Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_6.TabIndex = 35
        Me.Lbl26Kou_6.Text = "-"
        Me.Lbl26Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_10
        '
        Me.Lbl26Kou_10.AutoSize = True
        Me.Lbl26Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl26Kou_10.Name = "Lbl26Kou_10"
        Me.Lbl26Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_10.TabIndex = 94
        Me.Lbl26Kou_10.Text = "-"
        Me.Lbl26Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_1
        '
        Me.Lbl26Kou_1.AutoSize = True
        Me.Lbl26Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl26Kou_1.Name = "Lbl26Kou_1"
        Me.Lbl26Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_1.TabIndex = 29
        Me.Lbl26Kou_1.Text = "-"
        Me.Lbl26Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_8
        '
        Me.Lbl26Kou_8.AutoSize = True
        Me.Lbl26Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl26Kou_8.Name = "Lbl26Kou_8"
        Me.Lbl26Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_8.TabIndex = 96
        Me.Lbl26Kou_8.Text = "-"
        Me.Lbl26Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_5
        '
        Me.Lbl26Kou_5.AutoSize = True
        Me.Lbl26Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl26Kou_5.Name = "Lbl26Kou_5"
        Me.Lbl26Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_5.TabIndex = 30
        Me.Lbl26Kou_5.Text = "-"
        Me.Lbl26Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_3
        '
        Me.Lbl26Kou_3.AutoSize = True
        Me.Lbl26Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl26Kou_3.Name = "Lbl26Kou_3"
        Me.Lbl26Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_3.TabIndex = 37
        Me.Lbl26Kou_3.Text = "-"
        Me.Lbl26Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Kou_2
        '
        Me.Lbl26Kou_2.AutoSize = True
        Me.Lbl26Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl26Kou_2.Name = "Lbl26Kou_2"
        Me.Lbl26Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Kou_2.TabIndex = 32
        Me.Lbl26Kou_2.Text = "-"
        Me.Lbl26Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Toku_4
        '
        Me.Lbl26Toku_4.AutoSize = True
        Me.Lbl26Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl26Toku_4.Name = "Lbl26Toku_4"
        Me.Lbl26Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Toku_4.TabIndex = 28
        Me.Lbl26Toku_4.Text = "-"
        Me.Lbl26Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Toku_1
        '
        Me.Lbl26Toku_1.AutoSize = True
        Me.Lbl26Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl26Toku_1.Name = "Lbl26Toku_1"
        Me.Lbl26Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Toku_1.TabIndex = 28
        Me.Lbl26Toku_1.Text = "-"
        Me.Lbl26Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Toku_3
        '
        Me.Lbl26Toku_3.AutoSize = True
        Me.Lbl26Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl26Toku_3.Name = "Lbl26Toku_3"
        Me.Lbl26Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Toku_3.TabIndex = 27
        Me.Lbl26Toku_3.Text = "-"
        Me.Lbl26Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl26Toku_2
        '
        Me.Lbl26Toku_2.AutoSize = True
        Me.Lbl26Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl26Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl26Toku_2.Name = "Lbl26Toku_2"
        Me.Lbl26Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl26Toku_2.TabIndex = 26
        Me.Lbl26Toku_2.Text = "-"
        Me.Lbl26Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name26_2
        '
        Me.Name26_2.AutoSize = True
        Me.Name26_2.Location = New System.Drawing.Point(3, 6)
        Me.Name26_2.Name = "Name26_2"
        Me.Name26_2.Size = New System.Drawing.Size(46, 12)
        Me.Name26_2.TabIndex = 12
        Me.Name26_2.Text = "Name26"
        '
        'P_Name25_2
        '
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_9)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_7)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_4)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_6)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_10)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_1)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_8)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_5)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_3)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Kou_2)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Toku_4)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Toku_1)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Toku_3)
        Me.P_Name25_2.Controls.Add(Me.Lbl25Toku_2)
        Me.P_Name25_2.Controls.Add(Me.Name25_2)
        Me.P_Name25_2.Location = New System.Drawing.Point(2, 655)
        Me.P_Name25_2.Name = "P_Name25_2"
        Me.P_Name25_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name25_2.TabIndex = 128
        '
        'Lbl25Kou_9
        '
        Me.Lbl25Kou_9.AutoSize = True
        Me.Lbl25Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl25Kou_9.Name = "Lbl25Kou_9"
        Me.Lbl25Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_9.TabIndex = 97
        Me.Lbl25Kou_9.Text = "-"
        Me.Lbl25Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_7
        '
        Me.Lbl25Kou_7.AutoSize = True
        Me.Lbl25Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl25Kou_7.Name = "Lbl25Kou_7"
        Me.Lbl25Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_7.TabIndex = 40
        Me.Lbl25Kou_7.Text = "-"
        Me.Lbl25Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_4
        '
        Me.Lbl25Kou_4.AutoSize = True
        Me.Lbl25Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl25Kou_4.Name = "Lbl25Kou_4"
        Me.Lbl25Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_4.TabIndex = 41
        Me.Lbl25Kou_4.Text = "-"
        Me.Lbl25Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_6
        '
        Me.Lbl25Kou_6.AutoSize = True
        Me.Lbl25Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl25Kou_6.Name = "Lbl25Kou_6"
        Me.Lbl25Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_6.TabIndex = 35
        Me.Lbl25Kou_6.Text = "-"
        Me.Lbl25Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_10
        '
        Me.Lbl25Kou_10.AutoSize = True
        Me.Lbl25Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl25Kou_10.Name = "Lbl25Kou_10"
        Me.Lbl25Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_10.TabIndex = 94
        Me.Lbl25Kou_10.Text = "-"
        Me.Lbl25Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_1
        '
        Me.Lbl25Kou_1.AutoSize = True
        Me.Lbl25Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl25Kou_1.Name = "Lbl25Kou_1"
        Me.Lbl25Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_1.TabIndex = 29
        Me.Lbl25Kou_1.Text = "-"
        Me.Lbl25Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_8
        '
        Me.Lbl25Kou_8.AutoSize = True
        Me.Lbl25Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl25Kou_8.Name = "Lbl25Kou_8"
        Me.Lbl25Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_8.TabIndex = 96
        Me.Lbl25Kou_8.Text = "-"
        Me.Lbl25Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_5
        '
        Me.Lbl25Kou_5.AutoSize = True
        Me.Lbl25Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl25Kou_5.Name = "Lbl25Kou_5"
        Me.Lbl25Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_5.TabIndex = 30
        Me.Lbl25Kou_5.Text = "-"
        Me.Lbl25Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_3
        '
        Me.Lbl25Kou_3.AutoSize = True
        Me.Lbl25Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl25Kou_3.Name = "Lbl25Kou_3"
        Me.Lbl25Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_3.TabIndex = 37
        Me.Lbl25Kou_3.Text = "-"
        Me.Lbl25Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Kou_2
        '
        Me.Lbl25Kou_2.AutoSize = True
        Me.Lbl25Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl25Kou_2.Name = "Lbl25Kou_2"
        Me.Lbl25Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Kou_2.TabIndex = 32
        Me.Lbl25Kou_2.Text = "-"
        Me.Lbl25Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Toku_4
        '
        Me.Lbl25Toku_4.AutoSize = True
        Me.Lbl25Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl25Toku_4.Name = "Lbl25Toku_4"
        Me.Lbl25Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Toku_4.TabIndex = 28
        Me.Lbl25Toku_4.Text = "-"
        Me.Lbl25Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Toku_1
        '
        Me.Lbl25Toku_1.AutoSize = True
        Me.Lbl25Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl25Toku_1.Name = "Lbl25Toku_1"
        Me.Lbl25Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Toku_1.TabIndex = 28
        Me.Lbl25Toku_1.Text = "-"
        Me.Lbl25Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Toku_3
        '
        Me.Lbl25Toku_3.AutoSize = True
        Me.Lbl25Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl25Toku_3.Name = "Lbl25Toku_3"
        Me.Lbl25Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Toku_3.TabIndex = 27
        Me.Lbl25Toku_3.Text = "-"
        Me.Lbl25Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl25Toku_2
        '
        Me.Lbl25Toku_2.AutoSize = True
        Me.Lbl25Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl25Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl25Toku_2.Name = "Lbl25Toku_2"
        Me.Lbl25Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl25Toku_2.TabIndex = 26
        Me.Lbl25Toku_2.Text = "-"
        Me.Lbl25Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name25_2
        '
        Me.Name25_2.AutoSize = True
        Me.Name25_2.Location = New System.Drawing.Point(3, 6)
        Me.Name25_2.Name = "Name25_2"
        Me.Name25_2.Size = New System.Drawing.Size(46, 12)
        Me.Name25_2.TabIndex = 12
        Me.Name25_2.Text = "Name25"
        '
        'P_Name24_2
        '
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_9)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_7)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_4)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_6)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_10)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_1)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_8)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_5)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_3)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Kou_2)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Toku_4)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Toku_1)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Toku_3)
        Me.P_Name24_2.Controls.Add(Me.Lbl24Toku_2)
        Me.P_Name24_2.Controls.Add(Me.Name24_2)
        Me.P_Name24_2.Location = New System.Drawing.Point(2, 628)
        Me.P_Name24_2.Name = "P_Name24_2"
        Me.P_Name24_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name24_2.TabIndex = 127
        '
        'Lbl24Kou_9
        '
        Me.Lbl24Kou_9.AutoSize = True
        Me.Lbl24Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl24Kou_9.Name = "Lbl24Kou_9"
        Me.Lbl24Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_9.TabIndex = 97
        Me.Lbl24Kou_9.Text = "-"
        Me.Lbl24Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_7
        '
        Me.Lbl24Kou_7.AutoSize = True
        Me.Lbl24Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl24Kou_7.Name = "Lbl24Kou_7"
        Me.Lbl24Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_7.TabIndex = 40
        Me.Lbl24Kou_7.Text = "-"
        Me.Lbl24Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_4
        '
        Me.Lbl24Kou_4.AutoSize = True
        Me.Lbl24Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl24Kou_4.Name = "Lbl24Kou_4"
        Me.Lbl24Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_4.TabIndex = 41
        Me.Lbl24Kou_4.Text = "-"
        Me.Lbl24Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_6
        '
        Me.Lbl24Kou_6.AutoSize = True
        Me.Lbl24Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl24Kou_6.Name = "Lbl24Kou_6"
        Me.Lbl24Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_6.TabIndex = 35
        Me.Lbl24Kou_6.Text = "-"
        Me.Lbl24Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_10
        '
        Me.Lbl24Kou_10.AutoSize = True
        Me.Lbl24Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl24Kou_10.Name = "Lbl24Kou_10"
        Me.Lbl24Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_10.TabIndex = 94
        Me.Lbl24Kou_10.Text = "-"
        Me.Lbl24Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_1
        '
        Me.Lbl24Kou_1.AutoSize = True
        Me.Lbl24Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl24Kou_1.Name = "Lbl24Kou_1"
        Me.Lbl24Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_1.TabIndex = 29
        Me.Lbl24Kou_1.Text = "-"
        Me.Lbl24Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_8
        '
        Me.Lbl24Kou_8.AutoSize = True
        Me.Lbl24Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl24Kou_8.Name = "Lbl24Kou_8"
        Me.Lbl24Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_8.TabIndex = 96
        Me.Lbl24Kou_8.Text = "-"
        Me.Lbl24Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_5
        '
        Me.Lbl24Kou_5.AutoSize = True
        Me.Lbl24Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl24Kou_5.Name = "Lbl24Kou_5"
        Me.Lbl24Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_5.TabIndex = 30
        Me.Lbl24Kou_5.Text = "-"
        Me.Lbl24Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_3
        '
        Me.Lbl24Kou_3.AutoSize = True
        Me.Lbl24Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl24Kou_3.Name = "Lbl24Kou_3"
        Me.Lbl24Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_3.TabIndex = 37
        Me.Lbl24Kou_3.Text = "-"
        Me.Lbl24Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Kou_2
        '
        Me.Lbl24Kou_2.AutoSize = True
        Me.Lbl24Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl24Kou_2.Name = "Lbl24Kou_2"
        Me.Lbl24Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Kou_2.TabIndex = 32
        Me.Lbl24Kou_2.Text = "-"
        Me.Lbl24Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Toku_4
        '
        Me.Lbl24Toku_4.AutoSize = True
        Me.Lbl24Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl24Toku_4.Name = "Lbl24Toku_4"
        Me.Lbl24Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Toku_4.TabIndex = 28
        Me.Lbl24Toku_4.Text = "-"
        Me.Lbl24Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Toku_1
        '
        Me.Lbl24Toku_1.AutoSize = True
        Me.Lbl24Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl24Toku_1.Name = "Lbl24Toku_1"
        Me.Lbl24Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Toku_1.TabIndex = 28
        Me.Lbl24Toku_1.Text = "-"
        Me.Lbl24Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Toku_3
        '
        Me.Lbl24Toku_3.AutoSize = True
        Me.Lbl24Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl24Toku_3.Name = "Lbl24Toku_3"
        Me.Lbl24Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Toku_3.TabIndex = 27
        Me.Lbl24Toku_3.Text = "-"
        Me.Lbl24Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl24Toku_2
        '
        Me.Lbl24Toku_2.AutoSize = True
        Me.Lbl24Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl24Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl24Toku_2.Name = "Lbl24Toku_2"
        Me.Lbl24Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl24Toku_2.TabIndex = 26
        Me.Lbl24Toku_2.Text = "-"
        Me.Lbl24Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name24_2
        '
        Me.Name24_2.AutoSize = True
        Me.Name24_2.Location = New System.Drawing.Point(3, 6)
        Me.Name24_2.Name = "Name24_2"
        Me.Name24_2.Size = New System.Drawing.Size(46, 12)
        Me.Name24_2.TabIndex = 12
        Me.Name24_2.Text = "Name24"
        '
        'P_Name23_2
        '
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_9)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_7)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_4)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_6)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_10)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_1)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_8)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_5)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_3)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Kou_2)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Toku_4)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Toku_1)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Toku_3)
        Me.P_Name23_2.Controls.Add(Me.Lbl23Toku_2)
        Me.P_Name23_2.Controls.Add(Me.Name23_2)
        Me.P_Name23_2.Location = New System.Drawing.Point(2, 601)
        Me.P_Name23_2.Name = "P_Name23_2"
        Me.P_Name23_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name23_2.TabIndex = 126
        '
        'Lbl23Kou_9
        '
        Me.Lbl23Kou_9.AutoSize = True
        Me.Lbl23Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl23Kou_9.Name = "Lbl23Kou_9"
        Me.Lbl23Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_9.TabIndex = 97
        Me.Lbl23Kou_9.Text = "-"
        Me.Lbl23Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_7
        '
        Me.Lbl23Kou_7.AutoSize = True
        Me.Lbl23Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl23Kou_7.Name = "Lbl23Kou_7"
        Me.Lbl23Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_7.TabIndex = 40
        Me.Lbl23Kou_7.Text = "-"
        Me.Lbl23Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_4
        '
        Me.Lbl23Kou_4.AutoSize = True
        Me.Lbl23Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl23Kou_4.Name = "Lbl23Kou_4"
        Me.Lbl23Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_4.TabIndex = 41
        Me.Lbl23Kou_4.Text = "-"
        Me.Lbl23Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_6
        '
        Me.Lbl23Kou_6.AutoSize = True
        Me.Lbl23Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl23Kou_6.Name = "Lbl23Kou_6"
        Me.Lbl23Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_6.TabIndex = 35
        Me.Lbl23Kou_6.Text = "-"
        Me.Lbl23Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_10
        '
        Me.Lbl23Kou_10.AutoSize = True
        Me.Lbl23Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl23Kou_10.Name = "Lbl23Kou_10"
        Me.Lbl23Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_10.TabIndex = 94
        Me.Lbl23Kou_10.Text = "-"
        Me.Lbl23Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_1
        '
        Me.Lbl23Kou_1.AutoSize = True
        Me.Lbl23Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl23Kou_1.Name = "Lbl23Kou_1"
        Me.Lbl23Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_1.TabIndex = 29
        Me.Lbl23Kou_1.Text = "-"
        Me.Lbl23Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_8
        '
        Me.Lbl23Kou_8.AutoSize = True
        Me.Lbl23Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl23Kou_8.Name = "Lbl23Kou_8"
        Me.Lbl23Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_8.TabIndex = 96
        Me.Lbl23Kou_8.Text = "-"
        Me.Lbl23Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_5
        '
        Me.Lbl23Kou_5.AutoSize = True
        Me.Lbl23Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl23Kou_5.Name = "Lbl23Kou_5"
        Me.Lbl23Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_5.TabIndex = 30
        Me.Lbl23Kou_5.Text = "-"
        Me.Lbl23Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_3
        '
        Me.Lbl23Kou_3.AutoSize = True
        Me.Lbl23Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl23Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl23Kou_3.Name = "Lbl23Kou_3"
        Me.Lbl23Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl23Kou_3.TabIndex = 37
        Me.Lbl23Kou_3.Text = "-"
        Me.Lbl23Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl23Kou_2
        '
        Me.Lbl23Kou_2.AutoSize = True
        Me.Lbl23Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
