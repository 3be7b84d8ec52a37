<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Lbl_FilePath = New System.Windows.Forms.Label()
        Me.Btn_Open = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.名前 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.性別 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.評定計 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.国語評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.国語評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.社会評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社会評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.算数評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.算数評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.理科評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.理科評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.音楽評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.音楽評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.図画評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.図画評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.家庭評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.家庭評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.体育評価 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.体育評定 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Btn_Hyotei = New System.Windows.Forms.Button()
        Me.Btn_Class = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Lbl_Prog = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Lbl_Ver = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.AutoSize = True
        Me.Lbl_Title.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_Title.Location = New System.Drawing.Point(12, 16)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(187, 16)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "評定作成・クラス分け補助"
        '
        'Lbl_FilePath
        '
        Me.Lbl_FilePath.AutoSize = True
        Me.Lbl_FilePath.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_FilePath.Location = New System.Drawing.Point(76, 19)
        Me.Lbl_FilePath.Name = "Lbl_FilePath"
        Me.Lbl_FilePath.Size = New System.Drawing.Size(208, 11)
        Me.Lbl_FilePath.TabIndex = 1
        Me.Lbl_FilePath.Text = "========評定するファイルを指定してください。"
        '
        'Btn_Open
        '
        Me.Btn_Open.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Open.Location = New System.Drawing.Point(557, 13)
        Me.Btn_Open.Name = "Btn_Open"
        Me.Btn_Open.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Open.TabIndex = 2
        Me.Btn_Open.Text = "開　く"
        Me.ToolTip1.SetToolTip(Me.Btn_Open, "評定するエクセルファイルを指定します。")
        Me.Btn_Open.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Salmon
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.名前, Me.性別, Me.評定計, Me.国語評価, Me.国語評定, Me.社会評価, Me.社会評定, Me.算数評価, Me.算数評定, Me.理科評価, Me.理科評定, Me.音楽評価, Me.音楽評定, Me.図画評価, Me.図画評定, Me.家庭評価, Me.家庭評定, Me.体育評価, Me.体育評定})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 127)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(632, 283)
        Me.DataGridView1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.DataGridView1, "読み込まれたファイルの情報を表示します。")
        '
        'ID
        '
        Me.ID.FillWeight = 30.0!
        Me.ID.HeaderText = "ID"
        Me.ID.MaxInputLength = 3
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.ID.Width = 30
        '
        '名前
        '
        Me.名前.HeaderText = "名前"
        Me.名前.Name = "名前"
        Me.名前.ReadOnly = True
        Me.名前.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        '性別
        '
        Me.性別.FillWeight = 50.0!
        Me.性別.HeaderText = "性別"
        Me.性別.Items.AddRange(New Object() {"男", "女"})
        Me.性別.Name = "性別"
        Me.性別.ReadOnly = True
        Me.性別.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.性別.Width = 50
        '
        '評定計
        '
        Me.評定計.FillWeight = 50.0!
        Me.評定計.HeaderText = "評定計"
        Me.評定計.Name = "評定計"
        Me.評定計.ReadOnly = True
        Me.評定計.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.評定計.Width = 50
        '
        '国語評価
        '
        Me.国語評価.FillWeight = 70.0!
        Me.国語評価.HeaderText = "国語評価"
        Me.国語評価.Name = "国語評価"
        Me.国語評価.ReadOnly = True
        Me.国語評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.国語評価.Width = 70
        '
        '国語評定
        '
        Me.国語評定.FillWeight = 50.0!
        Me.国語評定.HeaderText = "国語評定"
        Me.国語評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.国語評定.MaxDropDownItems = 3
        Me.国語評定.Name = "国語評定"
        Me.国語評定.ReadOnly = True
        Me.国語評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.国語評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.国語評定.Width = 50
        '
        '社会評価
        '
        Me.社会評価.FillWeight = 70.0!
        Me.社会評価.HeaderText = "社会評価"
        Me.社会評価.Name = "社会評価"
        Me.社会評価.ReadOnly = True
        Me.社会評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.社会評価.Width = 70
        '
        '社会評定
        '
        Me.社会評定.FillWeight = 50.0!
        Me.社会評定.HeaderText = "社会評定"
        Me.社会評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.社会評定.MaxDropDownItems = 3
        Me.社会評定.Name = "社会評定"
        Me.社会評定.ReadOnly = True
        Me.社会評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.社会評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.社会評定.Width = 50
        '
        '算数評価
        '
        Me.算数評価.FillWeight = 70.0!
        Me.算数評価.HeaderText = "算数評価"
        Me.算数評価.Name = "算数評価"
        Me.算数評価.ReadOnly = True
        Me.算数評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.算数評価.Width = 70
        '
        '算数評定
        '
        Me.算数評定.FillWeight = 50.0!
        Me.算数評定.HeaderText = "算数評定"
        Me.算数評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.算数評定.MaxDropDownItems = 3
        Me.算数評定.Name = "算数評定"
        Me.算数評定.ReadOnly = True
        Me.算数評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.算数評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.算数評定.Width = 50
        '
        '理科評価
        '
        Me.理科評価.FillWeight = 70.0!
        Me.理科評価.HeaderText = "理科評価"
        Me.理科評価.Name = "理科評価"
        Me.理科評価.ReadOnly = True
        Me.理科評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.理科評価.Width = 70
        '
        '理科評定
        '
        Me.理科評定.FillWeight = 50.0!
        Me.理科評定.HeaderText = "理科評定"
        Me.理科評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.理科評定.MaxDropDownItems = 3
        Me.理科評定.Name = "理科評定"
        Me.理科評定.ReadOnly = True
        Me.理科評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.理科評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.理科評定.Width = 50
        '
        '音楽評価
        '
        Me.音楽評価.FillWeight = 70.0!
        Me.音楽評価.HeaderText = "音楽評価"
        Me.音楽評価.Name = "音楽評価"
        Me.音楽評価.ReadOnly = True
        Me.音楽評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.音楽評価.Width = 70
        '
        '音楽評定
        '
        Me.音楽評定.FillWeight = 50.0!
        Me.音楽評定.HeaderText = "音楽評定"
        Me.音楽評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.音楽評定.MaxDropDownItems = 3
        Me.音楽評定.Name = "音楽評定"
        Me.音楽評定.ReadOnly = True
        Me.音楽評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.音楽評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.音楽評定.Width = 50
        '
        '図画評価
        '
        Me.図画評価.FillWeight = 70.0!
        Me.図画評価.HeaderText = "図画評価"
        Me.図画評価.Name = "図画評価"
        Me.図画評価.ReadOnly = True
        Me.図画評価.Width = 70
        '
        '図画評定
        '
        Me.図画評定.FillWeight = 50.0!
        Me.図画評定.HeaderText = "図画評定"
        Me.図画評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.図画評定.MaxDropDownItems = 3
        Me.図画評定.Name = "図画評定"
        Me.図画評定.ReadOnly = True
        Me.図画評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.図画評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.図画評定.Width = 50
        '
        '家庭評価
        '
        Me.家庭評価.FillWeight = 70.0!
        Me.家庭評価.HeaderText = "家庭評価"
        Me.家庭評価.Name = "家庭評価"
        Me.家庭評価.ReadOnly = True
        Me.家庭評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.家庭評価.Width = 70
        '
        '家庭評定
        '
        Me.家庭評定.FillWeight = 50.0!
        Me.家庭評定.HeaderText = "家庭評定"
        Me.家庭評定.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.家庭評定.MaxDropDownItems = 3
        Me.家庭評定.Name = "家庭評定"
        Me.家庭評定.ReadOnly = True
        Me.家庭評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.家庭評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.家庭評定.Width = 50
        '
        '体育評価
        '
        Me.体育評価.FillWeight = 70.0!
        Me.体育評価.HeaderText = "体育評価"
        Me.体育評価.Name = "体育評価"
        Me.体育評価.ReadOnly = True
        Me.体育評価.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.体育評価.Width = 70
        '
        '体育評定
        '
        Me.体育評定.FillWeight = 50.0!
        Me.体育評定.HeaderText = "体育評定"
        Me.体育評定.Items.AddRange(New Object() {"1", "2", "3"})
        Me.体育評定.MaxDropDownItems = 3
        Me.体育評定.Name = "体育評定"
        Me.体育評定.ReadOnly = True
        Me.体育評定.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.体育評定.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.体育評定.Width = 50
        '
        'Btn_Hyotei
        '
        Me.Btn_Hyotei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Hyotei.Enabled = False
        Me.Btn_Hyotei.Location = New System.Drawing.Point(488, 98)
        Me.Btn_Hyotei.Name = "Btn_Hyotei"
        Me.Btn_Hyotei.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Hyotei.TabIndex = 7
        Me.Btn_Hyotei.Text = "評定作成"
        Me.ToolTip1.SetToolTip(Me.Btn_Hyotei, "指定したファイルの評定をします。")
        Me.Btn_Hyotei.UseVisualStyleBackColor = True
        '
        'Btn_Class
        '
        Me.Btn_Class.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Class.Enabled = False
        Me.Btn_Class.Location = New System.Drawing.Point(569, 98)
        Me.Btn_Class.Name = "Btn_Class"
        Me.Btn_Class.Size = New System.Drawing.Size(75, 23)
        Me.Btn_Class.TabIndex = 8
        Me.Btn_Class.Text = "個票印刷"
        Me.ToolTip1.SetToolTip(Me.Btn_Class, "クラス分け用の個票を印刷します。")
        Me.Btn_Class.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ファイルパス："
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Btn_Open)
        Me.GroupBox1.Controls.Add(Me.Lbl_FilePath)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 51)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 41)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "エクセルファイル指定"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(249, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "※評定を作成してからクラス分けを行って下さい。"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(460, 9)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(184, 23)
        Me.ProgressBar1.TabIndex = 2
        '
        'Lbl_Prog
        '
        Me.Lbl_Prog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl_Prog.AutoSize = True
        Me.Lbl_Prog.Location = New System.Drawing.Point(458, 36)
        Me.Lbl_Prog.Name = "Lbl_Prog"
        Me.Lbl_Prog.Size = New System.Drawing.Size(59, 12)
        Me.Lbl_Prog.TabIndex = 3
        Me.Lbl_Prog.Text = "進行状況："
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "学年末ファイル|*.xls"
        '
        'Lbl_Ver
        '
        Me.Lbl_Ver.AutoSize = True
        Me.Lbl_Ver.Location = New System.Drawing.Point(205, 20)
        Me.Lbl_Ver.Name = "Lbl_Ver"
        Me.Lbl_Ver.Size = New System.Drawing.Size(47, 12)
        Me.Lbl_Ver.TabIndex = 1
        Me.Lbl_Ver.Text = "Ver 1.00"
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 412)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(656, 23)
        Me.StatusStrip1.TabIndex = 12
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(136, 18)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(136, 18)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PeachPuff
        Me.ClientSize = New System.Drawing.Size(656, 435)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Lbl_Prog)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Btn_Class)
        Me.Controls.Add(Me.Btn_Hyotei)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Controls.Add(Me.Lbl_Ver)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Lbl_FilePath As System.Windows.Forms.Label
    Friend WithEvents Btn_Open As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Btn_Hyotei As System.Windows.Forms.Button
    Friend WithEvents Btn_Class As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Lbl_Prog As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Lbl_Ver As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 名前 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性別 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 評定計 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国語評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 国語評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 社会評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 社会評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 算数評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 算数評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 理科評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 理科評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 音楽評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 音楽評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 図画評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 図画評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 家庭評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 家庭評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents 体育評価 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 体育評定 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel

End Class
