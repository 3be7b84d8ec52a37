' Tests of 評定・クラス分け補助, each through the program's own Form1 and its buttons.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Reflection
Imports NPOI.HSSF.UserModel
Imports 評定_クラス分け補助アプリケーション

Public Module Tests
    <STAThread()>
    Public Function Main() As Integer
        ' Run executes these tests in this order and returns 0 only if every one passes. A test
        ' also fails when a box opens with no planned answer, or when a planned answer is left
        ' unused.
        Return TestKit.Run(AddressOf Start, AddressOf Open, AddressOf Hyotei, AddressOf BadRowStopsRead,
                           AddressOf KokugoBands, AddressOf FourMarkBands, AddressOf PrintCards)
    End Function

    Private Const Title As String = "評定作成＆クラス分け補助"
    Private Const Done As String = "エクセルデータの読み込みが完了しました"

    Private Function NewForm() As Form1
        Dim F As New Form1
        UnderTest = F
        F.Show()
        Return F
    End Function

    ' A workbook in 001's sheet-1 layout, next to the test exe. Each pupil: name, sex, then the
    ' marks of 国 (5) and 社 算 理 音 図 家 体 (4 each) as one string per subject.
    Private Function Book(ByVal ParamArray Pupils()() As String) As String
        Dim Wb As New HSSFWorkbook
        Dim S1 = Wb.CreateSheet("1"), S2 = Wb.CreateSheet("2")
        ' Sheet 1 row 1 holds the year, term, grade (cell 2) and class (cell 4). Hyotei finds
        ' these again in 評定.xls, with the sheet-2 cell as the teacher in M5.
        S1.CreateRow(0).CreateCell(0).SetCellValue("23")
        S1.GetRow(0).CreateCell(1).SetCellValue("前期")
        S1.GetRow(0).CreateCell(2).SetCellValue("5")
        S1.GetRow(0).CreateCell(4).SetCellValue("2")
        S2.CreateRow(3).CreateCell(42).SetCellValue("山田先生")
        ' These are the columns of each subject's first mark: 国 2 to 6, 社 7 to 10, 算 11 to 14, 理
        ' 15 to 18, then 音 22, 図 26, 家 30 and 体 34, four each.
        Dim Starts() As Integer = {2, 7, 11, 15, 22, 26, 30, 34}
        For i As Integer = 0 To Pupils.Length - 1
            ' Pupils start on row 4 (index 3), with the name in cell 1 and the sex in cell 80.
            Dim R = S1.CreateRow(3 + i)
            R.CreateCell(1).SetCellValue(Pupils(i)(0))
            R.CreateCell(80).SetCellValue(Pupils(i)(1))
            For s As Integer = 0 To 7
                Dim Marks As String = Pupils(i)(2 + s)
                ' Each mark is written as a one-letter text cell, one cell per letter, so a short
                ' string such as BBXX under 国 leaves the last cells empty.
                For m As Integer = 0 To Marks.Length - 1
                    R.CreateCell(Starts(s) + m).SetCellValue(Marks(m).ToString())
                Next
            Next
        Next
        Dim P As String = Path.Combine(Application.StartupPath, "book.xls")
        Using St As New FileStream(P, FileMode.Create)
            Wb.Write(St)
        End Using
        Return P
    End Function

    Private Function Pupil(ByVal Name As String, ByVal Sex As String, Optional ByVal Koku As String = "BBBBB",
                           Optional ByVal Sya As String = "BBBB", Optional ByVal Rest As String = "BBBB") As String()
        ' Rest fills all six subjects after 社 alike: 算, 理, 音, 図, 家 and 体.
        Return {Name, Sex, Koku, Sya, Rest, Rest, Rest, Rest, Rest, Rest}
    End Function

    ' Opens the workbook through the file dialog and runs 評定作成; the answers for any prompts
    ' come first.
    Private Function Graded(ByVal BookPath As String, ByVal ParamArray Prompts() As DialogResult) As Form1
        Dim F As Form1 = NewForm()
        ' Answers are used in the order the boxes open: the file dialog, then the prompts raised
        ' by 評定作成, then the box that ends the run, which is either the completion message or an
        ' error box. The count must match, or Run fails the test.
        Answer(DialogResult.OK, BookPath)
        F.Btn_Open.PerformClick()
        For Each A As DialogResult In Prompts
            Answer(A)
        Next
        Answer(DialogResult.OK)
        F.Btn_Hyotei.PerformClick()
        Return F
    End Function

    Private Function Grade(ByVal F As Form1, ByVal Row As Integer, ByVal Cell As Integer) As String
        ' In the grid, cell 1 is the name, 2 the sex, 3 評定計 and 4 国語評価; from cell 5, every second
        ' cell is a subject's grade, with 社会 at 7.
        Return CStr(F.DataGridView1.Rows(Row).Cells(Cell).Value)
    End Function

    Sub Start()
        Dim F As Form1 = NewForm()
        Same(Title & " Ver 1.00", F.Text, "title")
        Same(Title, F.Lbl_Title.Text, "Lbl_Title")
        Same("Ver 1.00", F.Lbl_Ver.Text, "Lbl_Ver")
        Same("Last Update : 2011/01/23  Created By Selladex System Planning", F.ToolStripStatusLabel2.Text, "status")
    End Sub

    Sub Open()
        Dim P As String = Book(Pupil("一郎", "男"))
        Dim F As Form1 = NewForm()
        Answer(DialogResult.OK, P)
        F.Btn_Open.PerformClick()
        Same(P, F.Lbl_FilePath.Text, "Lbl_FilePath")
        Check(F.Btn_Hyotei.Enabled AndAlso F.Btn_Class.Enabled, "評定 and 個票 buttons enabled")
    End Sub

    Sub Hyotei()
        Dim Xls As String = Path.Combine(Application.StartupPath, "評定.xls")
        File.Delete(Xls)
        ' 社会 A,A,B,B sums to 10 without C: the prompt's Yes gives 3.
        Dim F As Form1 = Graded(Book({"花子", "女", "AAAAA", "CCCC", "BBBB", "AAAA", "CCCC", "BBBB", "AAAA", "CCCC"},
                                    Pupil("一郎", "男", "BBBBB", "AABB")), DialogResult.Yes)
        Check(Saw("社会の評定をつけてください") AndAlso Saw("一郎"), "prompt for 一郎's 社会")
        ' Grid rows keep the workbook's order, so 花子 is row 0. 一郎 gets 2 from his B marks
        ' everywhere except 社会, where the Yes answer gives 3.
        Same(2, F.DataGridView1.RowCount, "rows")
        Dim Want()() As String = {New String() {"3", "1", "2", "3", "1", "2", "3", "1"}, New String() {"2", "3", "2", "2", "2", "2", "2", "2"}}
        Same("花子", Grade(F, 0, 1), "name") : Same("女", Grade(F, 0, 2), "sex") : Same(25, Grade(F, 0, 3), "評定計")
        Same("A,A,A,A,A", Grade(F, 0, 4), "国語評価")
        Using St As New FileStream(Xls, FileMode.Open, FileAccess.Read)
            Dim S = New HSSFWorkbook(St).GetSheetAt(0)
            Same("平成　23　年度", S.GetRow(2).GetCell(0).StringCellValue, "A3")
            Same("第　5学年　2組", S.GetRow(4).GetCell(8).StringCellValue, "I5")
            Same("前期", S.GetRow(7).GetCell(4).StringCellValue, "E8")
            Same("山田先生", S.GetRow(4).GetCell(12).StringCellValue, "M5")
            For r As Integer = 0 To 1
                ' Pupils start at row 13, with a running number in A, the name in B and the eight
                ' grades in E to L, matching grid cells 5 to 19.
                Same(r + 1, S.GetRow(12 + r).GetCell(0).NumericCellValue, "A" & 13 + r)
                Same(Grade(F, r, 1), S.GetRow(12 + r).GetCell(1).StringCellValue, "B" & 13 + r)
                For c As Integer = 0 To 7
                    Same(Want(r)(c), Grade(F, r, 5 + 2 * c), "grid row " & r & " cell " & 5 + 2 * c)
                    Same(Want(r)(c), S.GetRow(12 + r).GetCell(4 + c).ToString(), "xls row " & 13 + r & " col " & 4 + c)
                Next
            Next
        End Using
    End Sub

    Sub BadRowStopsRead()
        Dim Xls As String = Path.Combine(Application.StartupPath, "評定.xls")
        File.Delete(Xls)
        ' 二郎's 国 marks, BBXX, hold a letter that is not a grade and only four marks. No prompts
        ' are planned, so the one remaining OK answers the error box.
        Dim F As Form1 = Graded(Book(Pupil("一郎", "男"), Pupil("二郎", "男", "BBXX"), Pupil("三郎", "男")))
        Check(Saw("読み込みエラー|Error!　国語の評定値異常"), "国語 error box")
        Check(Not Saw(Done) AndAlso Not File.Exists(Xls), "no 評定.xls written after a stopped read")
        Same(1, F.DataGridView1.RowCount, "rows kept")
        Same("一郎", Grade(F, 0, 1), "row before the bad one")
    End Sub

    Sub KokugoBands()
        Dim Marks() As String = {"AAAAB", "AAABB", "AAAAC", "BBBBB", "ABBBC", "CCCBB", "CCCCB", "CCCCC"}
        ' Each pupil is named after its 国語 marks, so a failure names its case. AAAAC lands below
        ' AAABB, and ABBBC below BBBBB: a single C pulls the band down even beside more A marks.
        Dim Want() As String = {"3", "3", "2", "2", "1", "1", "1", "1"}
        Dim Rows As New List(Of String())
        For Each M As String In Marks
            Rows.Add(Pupil(M, "女", M))
        Next
        Dim F As Form1 = Graded(Book(Rows.ToArray()))
        For i As Integer = 0 To Marks.Length - 1
            Same(Want(i), Grade(F, i, 5), "国語 " & Marks(i))
        Next
    End Sub

    Sub FourMarkBands()
        ' The asking sums come in the order AABB (Yes, No) then CCBB (Yes, No); CCC stops the read.
        Dim Marks() As String = {"AAAB", "AAAA", "AAAC", "AABB", "ABAB", "BBBC", "BBCA", "CCBB", "CBCB", "CCCB", "CCCC", "CCC"}
        ' Want is one entry shorter than Marks because CCC has only three marks. It raises the 社会
        ' error and stops the read, so only the eleven rows before it stay.
        Dim Want() As String = {"3", "3", "2", "3", "2", "2", "2", "2", "1", "1", "1"}
        Dim Rows As New List(Of String())
        For Each M As String In Marks
            Rows.Add(Pupil(M, "男", , M))
        Next
        ' Yes makes AABB 3 and No leaves ABAB at 2; Yes makes CCBB 2 and No leaves CBCB at 1, as
        ' Want shows.
        Dim F As Form1 = Graded(Book(Rows.ToArray()), DialogResult.Yes, DialogResult.No, DialogResult.Yes, DialogResult.No)
        Check(Saw("Error!　社会の評定値異常"), "社会 error box")
        Same(Want.Length, F.DataGridView1.RowCount, "rows kept")
        For i As Integer = 0 To Want.Length - 1
            Same(Want(i), Grade(F, i, 7), "社会 " & Marks(i))
        Next
    End Sub

    Sub PrintCards()
        ' 4 女 and 5 男 make three pages; the ranks after each page are 4, 4 (男 restarted at 1), 0.
        Dim F As Form1 = Graded(Book(Pupil("男A", "男", "CCCBB"), Pupil("女A", "女"), Pupil("男B", "男", "AAAAA"),
                                     Pupil("女B", "女", "AAAAA"), Pupil("女C", "女"), Pupil("男C", "男"), Pupil("男D", "男"),
                                     Pupil("女D", "女", "CCCBB"), Pupil("男E", "男", "AAAAA")))
        ' JyunDanJyo is private, so it is read by reflection. Its value after each page is what
        ' the job entries record.
        Dim Rank As FieldInfo = GetType(Form1).GetField("JyunDanJyo", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim Jobs As New List(Of String)
        ' Each job opens its own entry, tagged print: under a StandardPrintController and preview:
        ' otherwise. Every page then appends the rank to the newest entry.
        AddHandler F.PrintDocument1.BeginPrint, Sub(s, e) Jobs.Add(If(TypeOf F.PrintDocument1.PrintController Is StandardPrintController, "print:", "preview:"))
        AddHandler F.PrintDocument1.PrintPage, Sub(s, e) Jobs(Jobs.Count - 1) &= Rank.GetValue(F) & " "
        Answer(DialogResult.OK) : Answer(DialogResult.Cancel) : Answer(DialogResult.OK)
        F.Btn_Class.PerformClick()
        Dim Order As String = ""
        For Each R As DataGridViewRow In F.DataGridView1.Rows
            Order &= R.Cells(1).Value & " "
        Next
        ' Rows are sorted by descending 評定計 within each sex, 女 first, with ties broken by ID. 女A
        ' and 女C, both all B, keep their workbook order, and 男A with CCCBB comes last.
        Same("女B 女A 女C 女D 男B 男E 男C 男D 男A ", Order, "card order")
        Check(Saw("印刷プレビュー表示後に印刷を開始します") AndAlso Boxes(Boxes.Count - 1).StartsWith("Print|"), "print dialog after the preview")
        Same("preview:4 4 0 ", Jobs(0), "preview ranks")
        Same("print:4 4 0 ", Jobs(Jobs.Count - 1), "print ranks")
    End Sub
End Module
