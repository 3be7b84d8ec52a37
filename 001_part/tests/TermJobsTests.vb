' 一覧表作成's term jobs through Form1 as a teacher runs them: 設定, rating, データ書出/保存,
' データ読込 and its menus and start-up question, the clears, the band and grade controls, and the
' smaller menus and keys. Workbooks are read back through NPOI.
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports NPOI.SS.Util
Imports 一覧表作成アプリケーション

Public Module TermJobsTests
    ' Raises a control's own event as a user's act would.
    Private Sub Raise(ByVal C As Control, ByVal Method As String, ByVal E As EventArgs, Optional ByVal Times As Integer = 1)
        For i As Integer = 1 To Times
            GetType(Control).GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {E})
        Next
    End Sub

    Friend Sub Dbl(ByVal L As Control, Optional ByVal Times As Integer = 1)
        Raise(L, "OnDoubleClick", EventArgs.Empty, Times)
    End Sub

    Private Function Xls(ByVal Term As String, ByVal Band As String) As String
        Return Path.Combine(Application.StartupPath, Term, Band, Band & ".xls")
    End Function

    ' The cells' texts at the given addresses of one sheet (1-based), joined by "|".
    Friend Function Cells(ByVal File As String, ByVal Sheet As Integer, ByVal ParamArray Addrs() As String) As String
        Dim Wb As HSSFWorkbook
        Using St As New FileStream(File, FileMode.Open, FileAccess.Read)
            Wb = New HSSFWorkbook(St)
        End Using
        Dim Out As New List(Of String)
        For Each A As String In Addrs
            Dim R As New CellReference(A)
            Dim Row As IRow = Wb.GetSheetAt(Sheet - 1).GetRow(R.Row)
            Out.Add(If(Row Is Nothing OrElse Row.GetCell(R.Col) Is Nothing, "", Row.GetCell(R.Col).ToString()))
        Next
        Return String.Join("|", Out)
    End Function

    ' A fresh start and a class of three (男, 女, 男) set up through 設定 for the given grade and term.
    Private Function SetUp(ByVal Grade As String, ByVal Kouki As Boolean) As Form1
        Fresh()
        Dim F As Form1 = NewForm()
        F.Txt_Heisei.Text = "30" : F.TxtTannin.Text = "山田先生" : F.Num_Kumi.Value = 3
        CType(F.GrRad_Gaknen.Controls("Rad_" & Grade & "NEN"), RadioButton).Checked = True
        If Kouki Then F.Rad_Kouki.Checked = True Else F.Rad_Zenki.Checked = True
        F.Txt_Name1.Text = "青木一郎" : F.Txt_Name2.Text = "井上花子" : F.Txt_Name3.Text = "上田次郎"
        F.Com_DanJyo_N1.SelectedItem = "男" : F.Com_DanJyo_N2.SelectedItem = "女" : F.Com_DanJyo_N3.SelectedItem = "男"
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Check(Saw("設定完了"), "設定完了 box")
        Return F
    End Function

    ' Ratings a teacher gives: pupil 1 国語1 A, pupil 2 国語1 C, pupil 3 国語1 back to B, pupil 1
    ' 体育1 A, 特活1 ○ and 行動10 ○, pupil 2 行動1 ○ then - again.
    Private Sub Rate(ByVal F As Form1)
        Dbl(F.Lbl1Koku_1) : Dbl(F.Lbl2Koku_1, 2) : Dbl(F.Lbl3Koku_1, 3) : Dbl(F.Lbl1Tai_1)
        Dbl(F.Lbl1Toku_1) : Dbl(F.Lbl1Kou_10) : Dbl(F.Lbl2Kou_1, 2)
    End Sub

    Private Function Marks(ByVal F As Form1) As String
        Return F.Lbl1Koku_1.Text & F.Lbl2Koku_1.Text & F.Lbl3Koku_1.Text & F.Lbl1Tai_1.Text & F.Lbl1Toku_1.Text & F.Lbl1Kou_10.Text & F.Lbl2Kou_1.Text
    End Function

    Sub SetupWritesWorkbook()
        Dim F As Form1 = SetUp("2", False)
        Dim P As String = Xls("前期", "低学年")
        Same("30|前期|2|3|青木一郎|井上花子|上田次郎||男|女|男|", Cells(P, 1, "A1", "B1", "C1", "E1", "B4", "B5", "B6", "B7", "CC4", "CC5", "CC6", "CC7"), "sheet 1")
        Same("上田次郎|30|前期|第2学年|3組|山田先生", Cells(P, 2, "B12", "F1", "F4", "AG4", "AJ4", "AQ4"), "sheet 2")
        Same("平成30年度|前期|2|3|2|井上花子", Cells(P, 4, "A1", "C1", "E1", "G1", "I1", "K1"), "pupil 2's sheet")
        Same("30,山田先生,2,3,前期,0,0,0,0,0,0", String.Join(",", File.ReadAllLines(Path.Combine(Application.StartupPath, "個人設定.seia"))), "個人設定.seia")
        Same("低学年用", F.Gak_Nin.Text, "band")
        F.TabControl1.SelectedIndex = 1 : Application.DoEvents()
        Check(F.P_Name3.Visible AndAlso Not F.P_Name4.Visible, "row 3 shown, row 4 hidden")
        Same(5 + 27 * 3, F.Line1.Height, "line height")
        ' With the workbook gone since the start, 設定 shows the error, and its progress window closes.
        File.Delete(P) : F.TabControl1.SelectedIndex = 0
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Check(Saw("ERROR!"), "error box")
        Check(Not Application.OpenForms.OfType(Of ProgressWindow)().Any(), "progress window closed")
    End Sub

    ' 出欠席データも同期 in 後期: sheet 1's BE–CB counts go to the pupil sheet's months 10 to 3.
    Sub SetupCopiesAttendance()
        Fresh()
        Dim P As String = Xls("後期", "3年生")
        Dim Wb As HSSFWorkbook
        Using St As New FileStream(P, FileMode.Open, FileAccess.Read)
            Wb = New HSSFWorkbook(St)
        End Using
        Dim Row As IRow = Wb.GetSheetAt(0).CreateRow(3)
        For Col As Integer = 56 To 79
            Row.CreateCell(Col).SetCellValue(Col - 55)
        Next
        Using St As New FileStream(P, FileMode.Create)
            Wb.Write(St)
        End Using
        Dim F As Form1 = NewForm()
        F.Rad_3NEN.Checked = True : F.Rad_Kouki.Checked = True : F.Txt_Name1.Text = "青木一郎"
        F.CheckBox1.Checked = True
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Same("1|3|4|6|7|12|13|18|19|24", Cells(P, 3, "K15", "M15", "B15", "D15", "K16", "D16", "K17", "D17", "K18", "D18"), "months on pupil 1's sheet")
    End Sub

    ' B → A → C → B and - ↔ ○; a label holding other text is reset with its warning.
    Sub RatingCycles()
        Fresh()
        Dim F As Form1 = NewForm()
        Dim Seen As String = ""
        For i As Integer = 1 To 3
            Dbl(F.Lbl1San_1) : Seen &= F.Lbl1San_1.Text
        Next
        Dbl(F.Lbl1Kou_1) : Seen &= F.Lbl1Kou_1.Text
        Dbl(F.Lbl1Kou_1) : Seen &= F.Lbl1Kou_1.Text
        Same("ACB○-", Seen, "cycles")
        F.Lbl40Koku_5.Text = "X" : F.Lbl40Toku_4.Text = "?"
        Answer(DialogResult.OK) : Answer(DialogResult.OK)
        Dbl(F.Lbl40Koku_5) : Dbl(F.Lbl40Toku_4)
        Same("B-", F.Lbl40Koku_5.Text & F.Lbl40Toku_4.Text, "reset labels")
        Check(Saw("ABC以外の文字は処理できません") AndAlso Saw("文字が処理できません"), "warnings")
    End Sub

    ' データ書出 on 高学年 後期, the workbook read back, 全クリア, データ読込: the same ratings.
    Sub SaveClearLoadRoundTrip()
        Dim F As Form1 = SetUp("6", True)
        Rate(F)
        Dbl(F.Lbl2Kate_4)
        F.Data_Save.PerformClick()
        Dim P As String = Xls("後期", "高学年")
        Check(File.Exists(Path.Combine(Path.GetDirectoryName(P), "backup\Backup（一覧表作成アプリ）.xls")), "backup made")
        Same("A|C|B|A|○|○|", Cells(P, 1, "C4", "C5", "C6", "AI4", "AW4", "AV4", "AM5"), "sheet 1")
        Same("A|C|A|○|○|A", Cells(P, 2, "D10", "D11", "AJ10", "AN10", "BA10", "AI11"), "sheet 2")
        Same("A|A|○|○", Cells(P, 3, "B3", "B11", "B13", "K12"), "pupil 1's sheet")
        Same("C|A", Cells(P, 4, "B3", "E10"), "pupil 2's sheet")
        Answer(DialogResult.Yes)
        F.AllClearBtn.PerformClick()
        Same("BBBB--|B|", Marks(F).Substring(0, 6) & "|" & F.Lbl2Kate_4.Text & "|" & F.Txt_Name1.Text, "全クリア")
        F.Data_Load.PerformClick()
        Same("ACBA○○-|A", Marks(F) & "|" & F.Lbl2Kate_4.Text, "ratings loaded")
        Same("30|山田先生|6|3|True|井上花子|女", F.Txt_Heisei.Text & "|" & F.TxtTannin.Text & "|" & CStr(F.GrRad_Gaknen.Tag) & "|" & F.Num_Kumi.Value & "|" & F.Rad_Kouki.Checked & "|" & F.Txt_Name2.Text & "|" & CStr(F.Com_DanJyo_N2.SelectedItem), "header and pupils loaded")
    End Sub

    ' 設定 then データ読込 with no 書出 between: the shipped workbook gives the default B, which rates on.
    Sub SetupThenLoadRates()
        Dim F As Form1 = SetUp("4", True)
        F.Data_Load.PerformClick()
        Same("B", F.Lbl1Koku_1.Text, "国語1 loaded")
        Dbl(F.Lbl1Koku_1)
        Same("A", F.Lbl1Koku_1.Text, "国語1 after a double-click")
    End Sub

    ' ファイル > 保存 on 低学年 前期 with 余白設定: no 社会 on sheet 2, 特活4 in D13, 1 cm margins.
    Sub SaveMenuLowBandPageSet()
        Dim F As Form1 = SetUp("1", False)
        Rate(F)
        Dbl(F.Lbl1Sei_1) : Dbl(F.Lbl1Toku_4)
        F.ChBox_PageSet.Checked = True
        F.ToolStripMenu_Save.PerformClick()
        Dim P As String = Xls("前期", "低学年")
        Check(File.Exists(Path.Combine(Path.GetDirectoryName(P), "backup\Backup（一覧表作成アプリ）.xls")), "backup made")
        Same("A|A|○|○", Cells(P, 1, "C4", "T4", "AW4", "AZ4"), "sheet 1")
        Same("A||A|○", Cells(P, 2, "D10", "I10", "U10", "AQ10"), "sheet 2")
        Same("A|A|A|○|○|○", Cells(P, 3, "B3", "B7", "B11", "B13", "D13", "K12"), "pupil 1's sheet")
        Dim Wb As HSSFWorkbook
        Using St As New FileStream(P, FileMode.Open, FileAccess.Read)
            Wb = New HSSFWorkbook(St)
        End Using
        Same(Math.Round(1 / 2.54, 4), Math.Round(Wb.GetSheetAt(41).GetMargin(MarginType.LeftMargin), 4), "left margin, inches")
    End Sub

    Sub SaveMenuNeedsTerm()
        Fresh()
        Dim F As Form1 = NewForm()
        Answer(DialogResult.OK)
        F.ToolStripMenu_Save.PerformClick()
        Check(Saw("学期の設定が異常です"), "term message")
        Check(Not Directory.Exists(Path.Combine(Application.StartupPath, "前期\低学年\backup")), "nothing written")
    End Sub

    ' With 個人設定.seia the start asks to load its band's workbook; Yes loads the ratings.
    Sub StartQuestionLoads()
        Dim F As Form1 = SetUp("5", True)
        Rate(F)
        F.Data_Save.PerformClick()
        F.Dispose()
        Answer(DialogResult.Yes)
        F = NewForm()
        Check(Saw("高学年用のデータを読み込みますか"), "start-up question")
        Same("高学年用|ACBA○○-|上田次郎|True", F.Gak_Nin.Text & "|" & Marks(F) & "|" & F.Txt_Name3.Text & "|" & F.Lbl1Kate_1.Enabled, "loaded at start")
    End Sub

    ' 後期 > 低学年 from the 高学年 layout loads that workbook, lays out its band and saves back to it.
    Sub BandMenuLoadsAndEnables()
        Dim F As Form1 = SetUp("2", True)
        Rate(F)
        F.Data_Save.PerformClick()
        F.ToolStripMenu_KirikaeKougaku5.PerformClick()
        Answer(DialogResult.Yes)
        F.AllClearBtn.PerformClick()
        F.ToolStripMenu_KoukiTeigaku.PerformClick()
        Same("低学年用|True|ACBA○○-|True|False", F.Gak_Nin.Text & "|" & F.Rad_Kouki.Checked & "|" & Marks(F) & "|" & F.Lbl1Sei_1.Enabled & "|" & F.Lbl1Sya_1.Enabled, "loaded 後期 低学年")
        Dbl(F.Lbl1Sei_1)
        F.ToolStripMenu_Save.PerformClick()
        Same("A", Cells(Xls("後期", "低学年"), 1, "T4"), "生活 saved")
    End Sub

    ' Each ComboBox1 item with Button2 clears only what it names; the == items ask first.
    Sub PartialClear()
        Fresh()
        Dim F As Form1 = NewForm()
        Dim Keep As New Dictionary(Of String, Control) From {
            {"年度", F.Txt_Heisei}, {"担任氏名", F.TxtTannin}, {"生徒氏名", F.Txt_Name40}, {"国語", F.Lbl40Koku_5},
            {"社会", F.Lbl40Sya_4}, {"算数", F.Lbl40San_4}, {"理科", F.Lbl40Rika_4}, {"生活", F.Lbl40Sei_3},
            {"音楽", F.Lbl40On_4}, {"図工", F.Lbl40Zu_4}, {"体育", F.Lbl40Tai_4}, {"特別活動", F.Lbl40Toku_4},
            {"行動のようす", F.Lbl40Kou_10}}
        Dim Group As New Dictionary(Of String, String()) From {
            {"==初期設定==", {"年度", "担任氏名", "生徒氏名"}}, {"==各教科==", {"国語", "社会", "算数", "理科", "生活", "音楽", "図工", "体育", "特別活動", "行動のようす"}},
            {"==特活・行動==", {"特別活動", "行動のようす"}}}
        For Each Item As String In F.ComboBox1.Items
            For Each C As Control In Keep.Values
                C.Text = If(TypeOf C Is Label, If(C.Name.Contains("Toku") OrElse C.Name.Contains("Kou"), "○", "A"), "値")
            Next
            F.ComboBox1.SelectedItem = Item
            If Item.StartsWith("==") Then Answer(DialogResult.OK)
            F.Button2.PerformClick()
            Dim Cleared As String() = If(Group.ContainsKey(Item), Group(Item), {Item})
            For Each K As String In Keep.Keys
                Dim Got As String = Keep(K).Text
                Dim Blank As String = If(TypeOf Keep(K) Is Label, If(Keep(K).Name.Contains("Toku") OrElse Keep(K).Name.Contains("Kou"), "-", "B"), "")
                Check((Got = Blank) = Cleared.Contains(K), Item & " on " & K & ": " & Got)
            Next
        Next
    End Sub

    Sub SettingClearResets()
        Fresh()
        Dim F As Form1 = NewForm()
        F.Txt_Heisei.Text = "30" : F.TxtTannin.Text = "山田先生" : F.Rad_6NEN.Checked = True : F.Num_Kumi.Value = 4
        F.Rad_Kouki.Checked = True : F.Txt_Name40.Text = "渡辺花子" : F.Com_DanJyo_N40.SelectedItem = "女"
        F.SettingClear.PerformClick()
        Same("||1|1|True||男", F.Txt_Heisei.Text & "|" & F.TxtTannin.Text & "|" & CStr(F.GrRad_Gaknen.Tag) & "|" & F.Num_Kumi.Value & "|" & F.Rad_Zenki.Checked & "|" & F.Txt_Name40.Text & "|" & CStr(F.Com_DanJyo_N40.SelectedItem), "setting tab")
    End Sub

    ' 切替 menus and the Gak_Nin double-click set the band and its labels; grade radios set the Tag.
    Sub BandControls()
        Fresh()
        Dim F As Form1 = NewForm()
        Dim Seen As String = ""
        For i As Integer = 1 To 4
            Dbl(F.Gak_Nin)
            Seen &= F.Gak_Nin.Text & F.Lbl1Sya_1.Enabled & F.Lbl1Toku_3.Enabled & F.Lbl1Kate_1.Enabled & F.Lbl1Sei_1.Enabled & ","
        Next
        Same("3年生用TrueFalseFalseFalse,4年生用TrueTrueFalseFalse,高学年用TrueTrueTrueFalse,低学年用FalseFalseFalseTrue,", Seen, "double-click cycle")
        F.ToolStripMenu_KirikaeKougaku6.PerformClick() : Seen = F.Gak_Nin.Text
        F.ToolStripMenu_KirikaeChugaku3.PerformClick() : Seen &= F.Gak_Nin.Text
        F.ToolStripMenu_KirikaeChugaku4.PerformClick() : Seen &= F.Gak_Nin.Text
        F.ToolStripMenu_KirikaeTeigaku1.PerformClick() : Seen &= F.Gak_Nin.Text
        Same("高学年用3年生用4年生用低学年用", Seen, "切替 menus")
        Seen = ""
        For Each R As RadioButton In {F.Rad_4NEN, F.Rad_1NEN, F.Rad_6NEN}
            R.Checked = True : Seen &= CStr(F.GrRad_Gaknen.Tag)
        Next
        Same("416", Seen, "grade radios")
    End Sub

    Sub ExcelVisibleMenu()
        Fresh()
        Dim F As Form1 = NewForm()
        F.ExcelVisibleToolStripMenuItem.PerformClick()
        F.Dispose()
        Check(NewForm().ExcelVisibleToolStripMenuItem.Checked, "Excel表示 kept for the next start")
    End Sub

    Sub VersionAndExit()
        Fresh()
        Dim F As Form1 = NewForm()
        Answer(DialogResult.OK)
        F.バージョン情報ToolStripMenuItem.PerformClick()
        Check(Saw("Ver " & Application.ProductVersion), "version box")
        F.ToolStripMenu_Exit.PerformClick()
        Check(F.IsDisposed OrElse Not F.Visible, "closed")
    End Sub

    ' Enter in a name box moves to the next name box; the 各教科 tab focuses its list, which the
    ' wheel scrolls one step at a time.
    Sub NameEnterTabAndWheel()
        Fresh()
        Dim F As Form1 = NewForm()
        F.Activate() : F.Txt_Name1.Select() : Application.DoEvents()
        Dim E As New KeyPressEventArgs(ControlChars.Cr)
        Raise(F.Txt_Name1, "OnKeyPress", E)
        Check(E.Handled AndAlso F.Txt_Name2.Focused, "Enter to Txt_Name2")
        F.TabControl1.SelectedIndex = 1 : Application.DoEvents()
        Check(F.Split_Seiseki1.Panel2.Focused, "list focused")
        Raise(F.Split_Seiseki1, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120), 2)
        Dim Down As Integer = F.Split_Seiseki1.Panel2.VerticalScroll.Value
        Raise(F.Split_Seiseki1, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
        Same(2 * F.Split_Seiseki1.Panel2.VerticalScroll.SmallChange & "|" & F.Split_Seiseki1.Panel2.VerticalScroll.SmallChange, Down & "|" & F.Split_Seiseki1.Panel2.VerticalScroll.Value, "wheel")
        F.TabControl1.SelectedIndex = 2 : Application.DoEvents()
        Check(F.Split_Seiseki2.Panel2.Focused, "特活・行動 list focused")
    End Sub

    ' The designer keeps the CSV button hidden and disabled; its Click says it is not implemented.
    Sub CsvMessage()
        Fresh()
        Dim F As Form1 = NewForm()
        Answer(DialogResult.OK)
        Raise(F.Btn_SetCSVLoad, "OnClick", EventArgs.Empty)
        Check(Saw("この機能はまだ実装されていません"), "CSV message")
    End Sub
End Module
