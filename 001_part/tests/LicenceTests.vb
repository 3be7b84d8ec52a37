' 認証 and 書出セル番号変更 through 001's Form1. No test passes the check: the tests behind it
' start with My.Settings.PassN = True, the state a passed check leaves.
Imports System.IO
Imports 一覧表作成アプリケーション

Public Module LicenceTests
    ' The box shows the 登録ID from Setting\LocSet.seia; a wrong entry gets its error box, an
    ' empty one nothing, and neither changes the menus.
    Sub WrongOrEmptyPasswordLeavesMenus()
        Fresh()
        Dim F As Form1 = NewForm()
        Dim Id() As String = File.ReadAllLines(Path.Combine(Application.StartupPath, "Setting", "LocSet.seia"))
        Answer(DialogResult.OK, "wrong") : Answer(DialogResult.OK)
        F.認証ToolStripMenuItem.PerformClick()
        Check(Boxes(0).Contains("登録ID　[　" & Id(0) & Id(1) & "　]"), "登録ID in the box")
        Check(Saw("パスワードが違います"), "wrong-password box")
        Answer(DialogResult.OK, "")
        F.認証ToolStripMenuItem.PerformClick()
        Same(3, Boxes.Count, "boxes (the empty entry gets none)")
        Check(F.認証ToolStripMenuItem.Enabled AndAlso Not F.書出セル番号変更ToolStripMenuItem.Enabled, "menus unchanged")
        Check(Not 一覧表作成アプリケーション.My.Settings.PassN, "PassN still False")
    End Sub

    ' A fresh start behind the check, with a 1年 class set up through 設定.
    Private Function SetUpBehindCheck() As Form1
        Fresh()
        一覧表作成アプリケーション.My.Settings.PassN = True
        Dim F As Form1 = NewForm()
        F.Txt_Heisei.Text = "30" : F.Rad_1NEN.Checked = True : F.Txt_Name1.Text = "山田花子"
        Answer(DialogResult.OK)
        F.Btn_Setting.PerformClick()
        Return F
    End Function

    ' Plans the edit in the next RangeSetForm: each "Name=Cells" line sets its row. The form is left
    ' open (DialogResult.None) and 保存 is clicked from its own loop, so the kit can answer its box.
    Private Sub PlanEdit(ByVal ParamArray Lines() As String)
        Answer(DialogResult.None, Before:=Sub()
                                              Dim R As RangeSetForm = Application.OpenForms.OfType(Of RangeSetForm)().First()
                                              For Each Row As DataGridViewRow In R.DataGridView1.Rows
                                                  For Each Line As String In Lines
                                                      If Line.StartsWith(CStr(Row.Cells(0).Value) & "=") Then Row.Cells(1).Value = Line.Substring(Line.IndexOf("="c) + 1)
                                                  Next
                                              Next
                                              R.BeginInvoke(New Action(AddressOf R.Btn_Save.PerformClick))
                                          End Sub)
    End Sub

    ' Behind the check: 国語 1 moved from B3 to P3 in RangeSetForm reaches pupil 1's sheet at the
    ' next データ書出 and is loaded again by the next start (which, after 設定, asks to load: No).
    Sub ChangedCellReachesWorkbookAndSurvivesRestart()
        Dim Seia As String = Path.Combine(Application.StartupPath, "Setting", "CellSetting.seia")
        Dim Xls As String = Path.Combine(Application.StartupPath, "前期", "低学年", "低学年.xls")
        Try
            Dim F As Form1 = SetUpBehindCheck()
            Check(F.書出セル番号変更ToolStripMenuItem.Enabled AndAlso Not F.認証ToolStripMenuItem.Enabled, "menus behind the check")
            PlanEdit("Teig_KokuRange_Array=P3,C3,D3,E3,F3")
            Answer(DialogResult.OK)
            F.書出セル番号変更ToolStripMenuItem.PerformClick()
            Check(Saw("書出セル番号を保存しました"), "saved box")
            Check(File.ReadAllLines(Seia).Contains("Teig_KokuRange_Array=P3,C3,D3,E3,F3"), "CellSetting.seia line")
            F.Data_Save.PerformClick()
            Same(F.Lbl1Koku_1.Text, TermJobsTests.Cells(Xls, 3, "P3"), "sheet 3 P3")
            F.Dispose()
            ExcelCellsPathModule.Teig_KokuRange_Array(0) = "B"
            Answer(DialogResult.No)
            NewForm()
            Same("P", ExcelCellsPathModule.Teig_KokuRange_Array(0), "国語 1 column after a restart")
        Finally
            ExcelCellsPathModule.Teig_KokuRange_Array(0) = "B"
        End Try
    End Sub

    ' A save refused at a bad line (Teig_SanRange_Array emptied) keeps every address: the 国語 1
    ' moved to J3 on the line above it is not in force, and the next データ書出 writes to B3.
    Sub RefusedSaveChangesNothing()
        Dim Xls As String = Path.Combine(Application.StartupPath, "前期", "低学年", "低学年.xls")
        Dim F As Form1 = SetUpBehindCheck()
        PlanEdit("Teig_KokuRange_Array=J3,C3,D3,E3,F3", "Teig_SanRange_Array=")
        Answer(DialogResult.OK) : Answer(DialogResult.Cancel)
        F.書出セル番号変更ToolStripMenuItem.PerformClick()
        Check(Saw("セル番号が正しくありません：Teig_SanRange_Array="), "refused-save box")
        F.Data_Save.PerformClick()
        Same(F.Lbl1Koku_1.Text & "|", TermJobsTests.Cells(Xls, 3, "B3", "J3"), "sheet 3 B3 and J3")
    End Sub
End Module
