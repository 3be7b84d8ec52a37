Partial Class Form1
    Inherits System.Windows.Forms.Form

    '分割版（その32）  ★コードデザイナーで編集するには、32ファイル全てがオープンされている必要があります。

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_1)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_8)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_5)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_3)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Kou_2)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Toku_4)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Toku_1)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Toku_3)
        Me.P_Name2_2.Controls.Add(Me.Lbl2Toku_2)
        Me.P_Name2_2.Controls.Add(Me.Name2_2)
        Me.P_Name2_2.Location = New System.Drawing.Point(2, 34)
        Me.P_Name2_2.Name = "P_Name2_2"
        Me.P_Name2_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name2_2.TabIndex = 98
        '
        'Lbl2Kou_9
        '
        Me.Lbl2Kou_9.AutoSize = True
        Me.Lbl2Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl2Kou_9.Name = "Lbl2Kou_9"
        Me.Lbl2Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_9.TabIndex = 97
        Me.Lbl2Kou_9.Text = "-"
        Me.Lbl2Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_7
        '
        Me.Lbl2Kou_7.AutoSize = True
        Me.Lbl2Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl2Kou_7.Name = "Lbl2Kou_7"
        Me.Lbl2Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_7.TabIndex = 40
        Me.Lbl2Kou_7.Text = "-"
        Me.Lbl2Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_4
        '
        Me.Lbl2Kou_4.AutoSize = True
        Me.Lbl2Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl2Kou_4.Name = "Lbl2Kou_4"
        Me.Lbl2Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_4.TabIndex = 41
        Me.Lbl2Kou_4.Text = "-"
        Me.Lbl2Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_6
        '
        Me.Lbl2Kou_6.AutoSize = True
        Me.Lbl2Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl2Kou_6.Name = "Lbl2Kou_6"
        Me.Lbl2Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_6.TabIndex = 35
        Me.Lbl2Kou_6.Text = "-"
        Me.Lbl2Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_10
        '
        Me.Lbl2Kou_10.AutoSize = True
        Me.Lbl2Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl2Kou_10.Name = "Lbl2Kou_10"
        Me.Lbl2Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_10.TabIndex = 94
        Me.Lbl2Kou_10.Text = "-"
        Me.Lbl2Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_1
        '
        Me.Lbl2Kou_1.AutoSize = True
        Me.Lbl2Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl2Kou_1.Name = "Lbl2Kou_1"
        Me.Lbl2Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_1.TabIndex = 29
        Me.Lbl2Kou_1.Text = "-"
        Me.Lbl2Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_8
        '
        Me.Lbl2Kou_8.AutoSize = True
        Me.Lbl2Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl2Kou_8.Name = "Lbl2Kou_8"
        Me.Lbl2Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_8.TabIndex = 96
        Me.Lbl2Kou_8.Text = "-"
        Me.Lbl2Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_5
        '
        Me.Lbl2Kou_5.AutoSize = True
        Me.Lbl2Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl2Kou_5.Name = "Lbl2Kou_5"
        Me.Lbl2Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_5.TabIndex = 30
        Me.Lbl2Kou_5.Text = "-"
        Me.Lbl2Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_3
        '
        Me.Lbl2Kou_3.AutoSize = True
        Me.Lbl2Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl2Kou_3.Name = "Lbl2Kou_3"
        Me.Lbl2Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_3.TabIndex = 37
        Me.Lbl2Kou_3.Text = "-"
        Me.Lbl2Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Kou_2
        '
        Me.Lbl2Kou_2.AutoSize = True
        Me.Lbl2Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl2Kou_2.Name = "Lbl2Kou_2"
        Me.Lbl2Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Kou_2.TabIndex = 32
        Me.Lbl2Kou_2.Text = "-"
        Me.Lbl2Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Toku_4
        '
        Me.Lbl2Toku_4.AutoSize = True
        Me.Lbl2Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl2Toku_4.Name = "Lbl2Toku_4"
        Me.Lbl2Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Toku_4.TabIndex = 28
        Me.Lbl2Toku_4.Text = "-"
        Me.Lbl2Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Toku_1
        '
        Me.Lbl2Toku_1.AutoSize = True
        Me.Lbl2Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl2Toku_1.Name = "Lbl2Toku_1"
        Me.Lbl2Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Toku_1.TabIndex = 28
        Me.Lbl2Toku_1.Text = "-"
        Me.Lbl2Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Toku_3
        '
        Me.Lbl2Toku_3.AutoSize = True
        Me.Lbl2Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl2Toku_3.Name = "Lbl2Toku_3"
        Me.Lbl2Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Toku_3.TabIndex = 27
        Me.Lbl2Toku_3.Text = "-"
        Me.Lbl2Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl2Toku_2
        '
        Me.Lbl2Toku_2.AutoSize = True
        Me.Lbl2Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl2Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl2Toku_2.Name = "Lbl2Toku_2"
        Me.Lbl2Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl2Toku_2.TabIndex = 26
        Me.Lbl2Toku_2.Text = "-"
        Me.Lbl2Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name2_2
        '
        Me.Name2_2.AutoSize = True
        Me.Name2_2.Location = New System.Drawing.Point(3, 6)
        Me.Name2_2.Name = "Name2_2"
        Me.Name2_2.Size = New System.Drawing.Size(40, 12)
        Me.Name2_2.TabIndex = 12
        Me.Name2_2.Text = "Name2"
        '
        'P_Name1_2
        '
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_9)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_7)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_4)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_6)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_10)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_1)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_8)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_5)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_3)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Kou_2)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Toku_4)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Toku_1)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Toku_3)
        Me.P_Name1_2.Controls.Add(Me.Lbl1Toku_2)
        Me.P_Name1_2.Controls.Add(Me.Name1_2)
        Me.P_Name1_2.Location = New System.Drawing.Point(2, 7)
        Me.P_Name1_2.Name = "P_Name1_2"
        Me.P_Name1_2.Size = New System.Drawing.Size(444, 21)
        Me.P_Name1_2.TabIndex = 21
        '
        'Lbl1Kou_9
        '
        Me.Lbl1Kou_9.AutoSize = True
        Me.Lbl1Kou_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_9.Location = New System.Drawing.Point(396, 2)
        Me.Lbl1Kou_9.Name = "Lbl1Kou_9"
        Me.Lbl1Kou_9.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_9.TabIndex = 97
        Me.Lbl1Kou_9.Text = "-"
        Me.Lbl1Kou_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_7
        '
        Me.Lbl1Kou_7.AutoSize = True
        Me.Lbl1Kou_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_7.Location = New System.Drawing.Point(353, 2)
        Me.Lbl1Kou_7.Name = "Lbl1Kou_7"
        Me.Lbl1Kou_7.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_7.TabIndex = 40
        Me.Lbl1Kou_7.Text = "-"
        Me.Lbl1Kou_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_4
        '
        Me.Lbl1Kou_4.AutoSize = True
        Me.Lbl1Kou_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_4.Location = New System.Drawing.Point(284, 2)
        Me.Lbl1Kou_4.Name = "Lbl1Kou_4"
        Me.Lbl1Kou_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_4.TabIndex = 41
        Me.Lbl1Kou_4.Text = "-"
        Me.Lbl1Kou_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_6
        '
        Me.Lbl1Kou_6.AutoSize = True
        Me.Lbl1Kou_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_6.Location = New System.Drawing.Point(330, 2)
        Me.Lbl1Kou_6.Name = "Lbl1Kou_6"
        Me.Lbl1Kou_6.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_6.TabIndex = 35
        Me.Lbl1Kou_6.Text = "-"
        Me.Lbl1Kou_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_10
        '
        Me.Lbl1Kou_10.AutoSize = True
        Me.Lbl1Kou_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_10.Location = New System.Drawing.Point(419, 2)
        Me.Lbl1Kou_10.Name = "Lbl1Kou_10"
        Me.Lbl1Kou_10.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_10.TabIndex = 94
        Me.Lbl1Kou_10.Text = "-"
        Me.Lbl1Kou_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_1
        '
        Me.Lbl1Kou_1.AutoSize = True
        Me.Lbl1Kou_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_1.Location = New System.Drawing.Point(215, 2)
        Me.Lbl1Kou_1.Name = "Lbl1Kou_1"
        Me.Lbl1Kou_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_1.TabIndex = 29
        Me.Lbl1Kou_1.Text = "-"
        Me.Lbl1Kou_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_8
        '
        Me.Lbl1Kou_8.AutoSize = True
        Me.Lbl1Kou_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_8.Location = New System.Drawing.Point(373, 2)
        Me.Lbl1Kou_8.Name = "Lbl1Kou_8"
        Me.Lbl1Kou_8.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_8.TabIndex = 96
        Me.Lbl1Kou_8.Text = "-"
        Me.Lbl1Kou_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_5
        '
        Me.Lbl1Kou_5.AutoSize = True
        Me.Lbl1Kou_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_5.Location = New System.Drawing.Point(307, 2)
        Me.Lbl1Kou_5.Name = "Lbl1Kou_5"
        Me.Lbl1Kou_5.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_5.TabIndex = 30
        Me.Lbl1Kou_5.Text = "-"
        Me.Lbl1Kou_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_3
        '
        Me.Lbl1Kou_3.AutoSize = True
        Me.Lbl1Kou_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_3.Location = New System.Drawing.Point(261, 2)
        Me.Lbl1Kou_3.Name = "Lbl1Kou_3"
        Me.Lbl1Kou_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_3.TabIndex = 37
        Me.Lbl1Kou_3.Text = "-"
        Me.Lbl1Kou_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Kou_2
        '
        Me.Lbl1Kou_2.AutoSize = True
        Me.Lbl1Kou_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Kou_2.Location = New System.Drawing.Point(238, 2)
        Me.Lbl1Kou_2.Name = "Lbl1Kou_2"
        Me.Lbl1Kou_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Kou_2.TabIndex = 32
        Me.Lbl1Kou_2.Text = "-"
        Me.Lbl1Kou_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Toku_4
        '
        Me.Lbl1Toku_4.AutoSize = True
        Me.Lbl1Toku_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Toku_4.Location = New System.Drawing.Point(192, 2)
        Me.Lbl1Toku_4.Name = "Lbl1Toku_4"
        Me.Lbl1Toku_4.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Toku_4.TabIndex = 28
        Me.Lbl1Toku_4.Text = "-"
        Me.Lbl1Toku_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Toku_1
        '
        Me.Lbl1Toku_1.AutoSize = True
        Me.Lbl1Toku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Toku_1.Location = New System.Drawing.Point(123, 2)
        Me.Lbl1Toku_1.Name = "Lbl1Toku_1"
        Me.Lbl1Toku_1.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Toku_1.TabIndex = 28
        Me.Lbl1Toku_1.Text = "-"
        Me.Lbl1Toku_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Toku_3
        '
        Me.Lbl1Toku_3.AutoSize = True
        Me.Lbl1Toku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Toku_3.Location = New System.Drawing.Point(169, 2)
        Me.Lbl1Toku_3.Name = "Lbl1Toku_3"
        Me.Lbl1Toku_3.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Toku_3.TabIndex = 27
        Me.Lbl1Toku_3.Text = "-"
        Me.Lbl1Toku_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl1Toku_2
        '
        Me.Lbl1Toku_2.AutoSize = True
        Me.Lbl1Toku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl1Toku_2.Location = New System.Drawing.Point(146, 2)
        Me.Lbl1Toku_2.Name = "Lbl1Toku_2"
        Me.Lbl1Toku_2.Size = New System.Drawing.Size(17, 16)
        Me.Lbl1Toku_2.TabIndex = 26
        Me.Lbl1Toku_2.Text = "-"
        Me.Lbl1Toku_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Name1_2
        '
        Me.Name1_2.AutoSize = True
        Me.Name1_2.Location = New System.Drawing.Point(3, 6)
        Me.Name1_2.Name = "Name1_2"
        Me.Name1_2.Size = New System.Drawing.Size(40, 12)
        Me.Name1_2.TabIndex = 12
        Me.Name1_2.Text = "Name1"
        '
        'Tab4_INFO
        '
        Me.Tab4_INFO.BackColor = System.Drawing.Color.Transparent
        Me.Tab4_INFO.BackgroundImage = My.Resources.Resources.ピンクグラ3
        Me.Tab4_INFO.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tab4_INFO.Controls.Add(Me.Label1)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_LastUpdate)
        Me.Tab4_INFO.Controls.Add(Me.TxtBox_URL)
        Me.Tab4_INFO.Controls.Add(Me.TxtBox_Mail)
        Me.Tab4_INFO.Controls.Add(Me.TextBox1)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_AppVer_Sub)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_App1)
        Me.Tab4_INFO.Controls.Add(Me.Label2)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_Creator)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_Info2)
        Me.Tab4_INFO.Controls.Add(Me.Lbl_Info1)
        Me.Tab4_INFO.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tab4_INFO.Location = New System.Drawing.Point(4, 22)
        Me.Tab4_INFO.Name = "Tab4_INFO"
        Me.Tab4_INFO.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab4_INFO.Size = New System.Drawing.Size(1086, 563)
        Me.Tab4_INFO.TabIndex = 2
        Me.Tab4_INFO.Text = "情　報"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "アプリケーション情報"
        '
        'Lbl_LastUpdate
        '
        Me.Lbl_LastUpdate.AutoSize = True
        Me.Lbl_LastUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_LastUpdate.Location = New System.Drawing.Point(46, 152)
        Me.Lbl_LastUpdate.Name = "Lbl_LastUpdate"
        Me.Lbl_LastUpdate.Size = New System.Drawing.Size(129, 19)
        Me.Lbl_LastUpdate.TabIndex = 8
        Me.Lbl_LastUpdate.Text = "Last UpDate:"
        '
        'TxtBox_URL
        '
        Me.TxtBox_URL.AutoSize = True
        Me.TxtBox_URL.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_URL.Location = New System.Drawing.Point(45, 306)
        Me.TxtBox_URL.Name = "TxtBox_URL"
        Me.TxtBox_URL.Size = New System.Drawing.Size(339, 19)
        Me.TxtBox_URL.TabIndex = 7
        Me.TxtBox_URL.TabStop = True
        Me.TxtBox_URL.Text = "http://app-info.example/list/"
        '
        'TxtBox_Mail
        '
        Me.TxtBox_Mail.BackColor = System.Drawing.Color.Azure
        Me.TxtBox_Mail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtBox_Mail.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtBox_Mail.ForeColor = System.Drawing.Color.Black
        Me.TxtBox_Mail.Location = New System.Drawing.Point(48, 415)
        Me.TxtBox_Mail.Name = "TxtBox_Mail"
        Me.TxtBox_Mail.ReadOnly = True
        Me.TxtBox_Mail.Size = New System.Drawing.Size(314, 24)
        Me.TxtBox_Mail.TabIndex = 6
        Me.TxtBox_Mail.Text = "Mail   support@mail.example"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox1.Location = New System.Drawing.Point(591, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(492, 557)
        Me.TextBox1.TabIndex = 4
        '
        'Lbl_AppVer_Sub
        '
        Me.Lbl_AppVer_Sub.AutoSize = True
        Me.Lbl_AppVer_Sub.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_AppVer_Sub.Location = New System.Drawing.Point(44, 109)
        Me.Lbl_AppVer_Sub.Name = "Lbl_AppVer_Sub"
        Me.Lbl_AppVer_Sub.Size = New System.Drawing.Size(79, 19)
        Me.Lbl_AppVer_Sub.TabIndex = 3
        Me.Lbl_AppVer_Sub.Text = "App_Ver"
        '
        'Lbl_App1
        '
        Me.Lbl_App1.AutoSize = True
        Me.Lbl_App1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_App1.Location = New System.Drawing.Point(44, 74)
        Me.Lbl_App1.Name = "Lbl_App1"
        Me.Lbl_App1.Size = New System.Drawing.Size(79, 19)
        Me.Lbl_App1.TabIndex = 3
        Me.Lbl_App1.Text = "App_Ver"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(46, 350)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "CREATE BY："
        '
        'Lbl_Creator
        '
        Me.Lbl_Creator.AutoSize = True
        Me.Lbl_Creator.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Lbl_Creator.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Creator.Location = New System.Drawing.Point(46, 381)
        Me.Lbl_Creator.Name = "Lbl_Creator"
        Me.Lbl_Creator.Size = New System.Drawing.Size(99, 19)
        Me.Lbl_Creator.TabIndex = 2
        Me.Lbl_Creator.Text = "CREATE BY"
        '
        'Lbl_Info2
        '
        Me.Lbl_Info2.AutoSize = True
        Me.Lbl_Info2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info2.Location = New System.Drawing.Point(46, 239)
        Me.Lbl_Info2.Name = "Lbl_Info2"
        Me.Lbl_Info2.Size = New System.Drawing.Size(59, 19)
        Me.Lbl_Info2.TabIndex = 1
        Me.Lbl_Info2.Text = "INFO2"
        '
        'Lbl_Info1
        '
        Me.Lbl_Info1.AutoSize = True
        Me.Lbl_Info1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Info1.Location = New System.Drawing.Point(46, 189)
        Me.Lbl_Info1.Name = "Lbl_Info1"
        Me.Lbl_Info1.Size = New System.Drawing.Size(59, 19)
        Me.Lbl_Info1.TabIndex = 0
        Me.Lbl_Info1.Text = "INFO1"
        '
        'Tab5_HP
        '
        Me.Tab5_HP.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Tab5_HP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tab5_HP.Controls.Add(Me.News)
        Me.Tab5_HP.Controls.Add(Me.TextBox2)
        Me.Tab5_HP.Controls.Add(Me.WebGoBtn)
        Me.Tab5_HP.Controls.Add(Me.WebBrowser1)
        Me.Tab5_HP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Tab5_HP.Location = New System.Drawing.Point(4, 22)
        Me.Tab5_HP.Name = "Tab5_HP"
        Me.Tab5_HP.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab5_HP.Size = New System.Drawing.Size(1086, 563)
        Me.Tab5_HP.TabIndex = 4
        Me.Tab5_HP.Text = "ホームページ"
        '
        'News
        '
        Me.News.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.News.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.News.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.News.ForeColor = System.Drawing.SystemColors.ControlText
        Me.News.Location = New System.Drawing.Point(877, 108)
        Me.News.Multiline = True
        Me.News.Name = "News"
        Me.News.Size = New System.Drawing.Size(206, 455)
        Me.News.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox2.Location = New System.Drawing.Point(877, 35)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(201, 67)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.Text = "インターネット経由でこのアプリケーションの最新情報や使い方などをダウンロードできます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "インターネットが使える環境なら、読込ボタンを押して、最新情報を見て" & _
    "みてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'WebGoBtn
        '
        Me.WebGoBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebGoBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebGoBtn.Location = New System.Drawing.Point(877, 6)
        Me.WebGoBtn.Name = "WebGoBtn"
        Me.WebGoBtn.Size = New System.Drawing.Size(201, 23)
        Me.WebGoBtn.TabIndex = 0
        Me.WebGoBtn.Text = "最新情報の読み込み"
        Me.WebGoBtn.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(868, 557)
        Me.WebBrowser1.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'ToolTip_Shimei
        '
        Me.ToolTip_Shimei.ToolTipTitle = "説明："
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipTitle = "一覧表作成"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "成績評価アプリケーション"
        Me.NotifyIcon1.Visible = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1094, 672)
        Me.Controls.Add(Me.SplitContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "一覧表作成アプリ"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TAB1_SET.ResumeLayout(False)
        Me.TAB1_SET.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrRad_Gaknen.ResumeLayout(False)
        Me.GrRad_Gaknen.PerformLayout()
        Me.GrNum_Kumi.ResumeLayout(False)
        Me.GrNum_Kumi.PerformLayout()
        CType(Me.Num_Kumi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB2_SEI.ResumeLayout(False)
        Me.Split_Seiseki1.Panel1.ResumeLayout(False)
        Me.Split_Seiseki1.Panel1.PerformLayout()
        Me.Split_Seiseki1.Panel2.ResumeLayout(False)
        CType(Me.Split_Seiseki1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split_Seiseki1.ResumeLayout(False)
        Me.P_Name40.ResumeLayout(False)
        Me.P_Name40.PerformLayout()
        Me.P_Name35.ResumeLayout(False)
        Me.P_Name35.PerformLayout()
        Me.P_Name39.ResumeLayout(False)
        Me.P_Name39.PerformLayout()
        Me.P_Name1.ResumeLayout(False)
        Me.P_Name1.PerformLayout()
        Me.P_Name38.ResumeLayout(False)
        Me.P_Name38.PerformLayout()
        Me.P_Name34.ResumeLayout(False)
        Me.P_Name34.PerformLayout()
        Me.P_Name37.ResumeLayout(False)
        Me.P_Name37.PerformLayout()
        Me.P_Name33.ResumeLayout(False)
        Me.P_Name33.PerformLayout()
        Me.P_Name36.ResumeLayout(False)
        Me.P_Name36.PerformLayout()
        Me.P_Name29.ResumeLayout(False)
        Me.P_Name29.PerformLayout()
        Me.P_Name32.ResumeLayout(False)
        Me.P_Name32.PerformLayout()
        Me.P_Name28.ResumeLayout(False)
        Me.P_Name28.PerformLayout()
        Me.P_Name31.ResumeLayout(False)
        Me.P_Name31.PerformLayout()
        Me.P_Name24.ResumeLayout(False)
        Me.P_Name24.PerformLayout()
        Me.P_Name30.ResumeLayout(False)
        Me.P_Name30.PerformLayout()
        Me.P_Name27.ResumeLayout(False)
        Me.P_Name27.PerformLayout()
        Me.P_Name2.ResumeLayout(False)
        Me.P_Name2.PerformLayout()
        Me.P_Name26.ResumeLayout(False)
        Me.P_Name26.PerformLayout()
        Me.P_Name23.ResumeLayout(False)
        Me.P_Name23.PerformLayout()
        Me.P_Name3.ResumeLayout(False)
        Me.P_Name3.PerformLayout()
        Me.P_Name22.ResumeLayout(False)
        Me.P_Name22.PerformLayout()
        Me.P_Name4.ResumeLayout(False)
        Me.P_Name4.PerformLayout()
        Me.P_Name21.ResumeLayout(False)
        Me.P_Name21.PerformLayout()
        Me.P_Name25.ResumeLayout(False)
        Me.P_Name25.PerformLayout()
        Me.P_Name5.ResumeLayout(False)
        Me.P_Name5.PerformLayout()
        Me.P_Name6.ResumeLayout(False)
        Me.P_Name6.PerformLayout()
        Me.P_Name19.ResumeLayout(False)
        Me.P_Name19.PerformLayout()
        Me.P_Name7.ResumeLayout(False)
        Me.P_Name7.PerformLayout()
        Me.P_Name18.ResumeLayout(False)
        Me.P_Name18.PerformLayout()
        Me.P_Name8.ResumeLayout(False)
        Me.P_Name8.PerformLayout()
        Me.P_Name17.ResumeLayout(False)
        Me.P_Name17.PerformLayout()
        Me.P_Name9.ResumeLayout(False)
        Me.P_Name9.PerformLayout()
        Me.P_Name16.ResumeLayout(False)
        Me.P_Name16.PerformLayout()
        Me.P_Name20.ResumeLayout(False)
        Me.P_Name20.PerformLayout()
        Me.P_Name10.ResumeLayout(False)
        Me.P_Name10.PerformLayout()
        Me.P_Name11.ResumeLayout(False)
        Me.P_Name11.PerformLayout()
        Me.P_Name14.ResumeLayout(False)
        Me.P_Name14.PerformLayout()
        Me.P_Name15.ResumeLayout(False)
        Me.P_Name15.PerformLayout()
        Me.P_Name13.ResumeLayout(False)
        Me.P_Name13.PerformLayout()
        Me.P_Name12.ResumeLayout(False)
        Me.P_Name12.PerformLayout()
        Me.TAB3_SEI2.ResumeLayout(False)
        Me.Split_Seiseki2.Panel1.ResumeLayout(False)
        Me.Split_Seiseki2.Panel1.PerformLayout()
        Me.Split_Seiseki2.Panel2.ResumeLayout(False)
        CType(Me.Split_Seiseki2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split_Seiseki2.ResumeLayout(False)
        Me.P_Name40_2.ResumeLayout(False)
        Me.P_Name40_2.PerformLayout()
        Me.P_Name39_2.ResumeLayout(False)
        Me.P_Name39_2.PerformLayout()
        Me.P_Name38_2.ResumeLayout(False)
        Me.P_Name38_2.PerformLayout()
        Me.P_Name37_2.ResumeLayout(False)
        Me.P_Name37_2.PerformLayout()
        Me.P_Name36_2.ResumeLayout(False)
        Me.P_Name36_2.PerformLayout()
        Me.P_Name35_2.ResumeLayout(False)
        Me.P_Name35_2.PerformLayout()
        Me.P_Name34_2.ResumeLayout(False)
        Me.P_Name34_2.PerformLayout()
        Me.P_Name33_2.ResumeLayout(False)
        Me.P_Name33_2.PerformLayout()
        Me.P_Name32_2.ResumeLayout(False)
        Me.P_Name32_2.PerformLayout()
        Me.P_Name31_2.ResumeLayout(False)
        Me.P_Name31_2.PerformLayout()
        Me.P_Name30_2.ResumeLayout(False)
        Me.P_Name30_2.PerformLayout()
        Me.P_Name29_2.ResumeLayout(False)
        Me.P_Name29_2.PerformLayout()
        Me.P_Name28_2.ResumeLayout(False)
        Me.P_Name28_2.PerformLayout()
        Me.P_Name27_2.ResumeLayout(False)
        Me.P_Name27_2.PerformLayout()
        Me.P_Name26_2.ResumeLayout(False)
        Me.P_Name26_2.PerformLayout()
        Me.P_Name25_2.ResumeLayout(False)
        Me.P_Name25_2.PerformLayout()
        Me.P_Name24_2.ResumeLayout(False)
        Me.P_Name24_2.PerformLayout()
        Me.P_Name23_2.ResumeLayout(False)
        Me.P_Name23_2.PerformLayout()
        Me.P_Name22_2.ResumeLayout(False)
        Me.P_Name22_2.PerformLayout()
        Me.P_Name21_2.ResumeLayout(False)
        Me.P_Name21_2.PerformLayout()
        Me.P_Name20_2.ResumeLayout(False)
        Me.P_Name20_2.PerformLayout()
        Me.P_Name19_2.ResumeLayout(False)
        Me.P_Name19_2.PerformLayout()
        Me.P_Name18_2.ResumeLayout(False)
        Me.P_Name18_2.PerformLayout()
        Me.P_Name17_2.ResumeLayout(False)
        Me.P_Name17_2.PerformLayout()
        Me.P_Name16_2.ResumeLayout(False)
        Me.P_Name16_2.PerformLayout()
        Me.P_Name15_2.ResumeLayout(False)
        Me.P_Name15_2.PerformLayout()
        Me.P_Name14_2.ResumeLayout(False)
        Me.P_Name14_2.PerformLayout()
        Me.P_Name13_2.ResumeLayout(False)
        Me.P_Name13_2.PerformLayout()
        Me.P_Name12_2.ResumeLayout(False)
        Me.P_Name12_2.PerformLayout()
        Me.P_Name11_2.ResumeLayout(False)
        Me.P_Name11_2.PerformLayout()
        Me.P_Name10_2.ResumeLayout(False)
        Me.P_Name10_2.PerformLayout()
        Me.P_Name9_2.ResumeLayout(False)
        Me.P_Name9_2.PerformLayout()
        Me.P_Name8_2.ResumeLayout(False)
        Me.P_Name8_2.PerformLayout()
        Me.P_Name7_2.ResumeLayout(False)
        Me.P_Name7_2.PerformLayout()
        Me.P_Name6_2.ResumeLayout(False)
        Me.P_Name6_2.PerformLayout()
        Me.P_Name5_2.ResumeLayout(False)
        Me.P_Name5_2.PerformLayout()
        Me.P_Name4_2.ResumeLayout(False)
        Me.P_Name4_2.PerformLayout()
        Me.P_Name3_2.ResumeLayout(False)
        Me.P_Name3_2.PerformLayout()
        Me.P_Name2_2.ResumeLayout(False)
        Me.P_Name2_2.PerformLayout()
        Me.P_Name1_2.ResumeLayout(False)
        Me.P_Name1_2.PerformLayout()
        Me.Tab4_INFO.ResumeLayout(False)
        Me.Tab4_INFO.PerformLayout()
        Me.Tab5_HP.ResumeLayout(False)
        Me.Tab5_HP.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
