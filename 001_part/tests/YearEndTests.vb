' Tests of 一覧表作成's 学年末 (year-end) setup, compare and save, through Form1 and its buttons.
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports 一覧表作成アプリケーション

Public Module YearEndTests
    Private ReadOnly Zenki As String = Path.Combine(Application.StartupPath, "前期\低学年\低学年.xls")
    Private ReadOnly Nenmatsu As String = Path.Combine(Application.StartupPath, "学年末データ.xls")

    Private Function Lbl(ByVal F As Form1, ByVal Name As String) As Label
        Return CType(F.Controls.Find(Name, True)(0), Label)
    End Function

    ' A 2nd-grade class of three, set up and written for 前期 and then 後期 through 設定 and 書出.
    ' 前期: 青木 国語1 A, 井上 算数2 C, 青木 行動1 ○. 後期: 国語1 A, 算数2 B, 行動1 -, 上田 生活1 A.
    ' Then 学年末 設定 loads 前期 and compares it with 後期.
    Private Function YearEnd() As Form1
        Fresh()
        Dim F As Form1 = NewForm()
        F.Txt_Heisei.Text = "23" : F.TxtTannin.Text = "山田" : F.Rad_2NEN.Checked = True
        F.Txt_Name1.Text = "青木一郎" : F.Txt_Name2.Text = "井上花子" : F.Txt_Name3.Text = "上田次郎"
        F.Rad_Zenki.Checked = True
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Dbl(F.Lbl1Koku_1) : Dbl(F.Lbl2San_2) : Dbl(F.Lbl2San_2) : Dbl(F.Lbl1Kou_1)
        F.Data_Save.PerformClick()
        F.Rad_Kouki.Checked = True
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Dbl(F.Lbl2San_2) : Dbl(F.Lbl1Kou_1) : Dbl(F.Lbl3Sei_1)
        F.Data_Save.PerformClick()
        F.Rad_Kimatsu.Checked = True
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Return F
    End Function

    ' The template copy leaves no file in the temp folder. Equal marks are disabled; differing ones
    ' are red and show 前期 with 後期 in Tag, and a double-click swaps the two.
    Sub YearEndCompare()
        Dim Temps As Func(Of String()) = Function() Directory.GetFiles(Path.GetTempPath(), "tmp*.tmp*")
        Dim Before As String() = Temps()
        Dim F As Form1 = YearEnd()
        Check(Not Temps().Except(Before).Any(), "no template copy left in the temp folder")
        Check(Not Lbl(F, "Lbl1Koku_1").Enabled, "equal mark disabled")
        For Each Shown As String() In {New String() {"Lbl2San_2", "C", "B"}, New String() {"Lbl1Kou_1", "○", "-"}, New String() {"Lbl3Sei_1", "B", "A"}}
            Dim L As Label = Lbl(F, Shown(0))
            Check(L.Enabled AndAlso L.ForeColor = Color.Red, Shown(0) & " red")
            Same(Shown(1) & "/" & Shown(2), L.Text & "/" & CStr(L.Tag), Shown(0) & " Text/Tag")
        Next
        Dbl(F.Lbl2San_2)
        Same("B/C", Lbl(F, "Lbl2San_2").Text & "/" & CStr(Lbl(F, "Lbl2San_2").Tag), "after double-click")
        Same("学年末", Cells(Nenmatsu, 1, "B1"), "学年末データ B1")
    End Sub

    ' 読込 in year-end mode keeps the mode: 書出 writes the chosen marks into 学年末データ.xls and
    ' leaves the 前期 workbook as it was.
    Sub YearEndSaveAfterLoad()
        Dim F As Form1 = YearEnd()
        Dim Before As Byte() = File.ReadAllBytes(Zenki)
        F.Data_Load.PerformClick()
        Dbl(F.Lbl3Sei_1)
        Answer(DialogResult.OK)
        F.Data_Save.PerformClick()
        Check(Saw("学年末データ書き込みが完了しました"), "year-end save done")
        Same("A C A", Cells(Nenmatsu, 1, "C4") & " " & Cells(Nenmatsu, 1, "M5") & " " & Cells(Nenmatsu, 1, "T6"), "学年末データ 国語1, 算数2, 生活1")
        Check(Before.SequenceEqual(File.ReadAllBytes(Zenki)), "前期 workbook unchanged")
    End Sub
End Module
