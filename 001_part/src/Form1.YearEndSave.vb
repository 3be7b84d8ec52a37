' Copies the grades and checkmarks shown on this form into an existing workbook next to the
' executable, then saves and closes it through Excel automation. Kimatsu_DataSave first gathers
' the form's controls into a table keyed by name. It writes all 40 student rows to the first
' worksheet, then writes a differently laid-out copy to the second worksheet, where
' TeiTyuKouHantei decides which subject blocks are copied and which are blanked. Each Range taken
' from Excel is passed to MRComObject right after use, and the workbook, the Workbooks collection
' and the application follow in that order at the end. On an exception the workbook is closed
' without saving, and a Finally block resets the cursor, the progress bar and the progress window.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO

Partial Public Class Form1

    '------------------------------------------------------------
    '　メソッド　Kimatsu_DataSave
    '　機能　：　学年末データを更新する。
    '　機能計算方法　1：定期考査、2：通知表記載、3：定期考査以外
    '------------------------------------------------------------
    Private Sub Kimatsu_DataSave(ByVal TeiTyuKouHantei As Integer)
        ' The progress window is shown for the whole run, and its bar is stepped together with the
        ' form's own ProgressBar.
        Dim ProgressWindow As ProgressWindow
        Dim PrgBar As System.Windows.Forms.ProgressBar

        ' Lookups below build keys such as "Lbl12San_3" and read .Text and .ForeColor late-bound,
        ' so a key with no matching control makes the Hashtable return Nothing and the member
        ' access throws into Catch.
        Dim ControlCollection As Hashtable
        ' Both start as Nothing before Try so the Catch block can tell whether Excel and the
        ' workbook were actually created before it tries to close them.
        Dim objExcel As Excel.Application = Nothing
        Dim objWorkbook As Excel.Workbook = Nothing

        '処理中の表示
        ProgressWindow = New ProgressWindow
        ProgressWindow.Owner = Me
        ProgressWindow.Show()
        PrgBar = ProgressWindow.ProgressBar1

        ' Exit Sub inside this Try still passes through Finally, so the progress window closes and
        ' the cursor is restored even when the file is missing.
        Try

            'コントロールを取得
            ControlCollection = CreateControlCollection(Me)

            Me.Cursor = Cursors.WaitCursor
            ' The workbook must already exist in the startup folder; this code only opens and
            ' saves it and never creates one.
            Dim FSPath As String = Application.StartupPath + "\学年末データ.xls"

            If File.Exists(FSPath) = False Then
                MsgBox("Error!　学年末データが見つかりません。")
                Call WriteLog("Log.txt", "学年末データが見つかりません。")
                Exit Sub
            End If

            'Excel COMオブジェクトの生成
            objExcel = New Excel.Application

            ' The Workbooks collection is kept in its own variable so it can be handed to
            ' MRComObject separately once the workbook is closed.
            Dim objWorkbooks As Excel.Workbooks = objExcel.Workbooks
            objWorkbook = objWorkbooks.Open(FSPath)
            ' Worksheets is indexed from 1, so this is the first sheet in the workbook.
            Dim objWorksheet As Excel.Worksheet = CType(objWorkbook.Worksheets(1), Excel.Worksheet)

            'エクセルを表示する
            objExcel.Visible = Exl_Visible

            Dim objRange As Excel.Range = objWorksheet.Cells

            ' These counters are shared by the loops; k and col are recomputed on each pass to
            ' turn a student index and an item number into cell coordinates.
            Dim i, k, p, r, u, y, aa, col As Integer
            Dim txt As String
            Dim RangeVal As Excel.Range

            '1画面目
            For i = 1 To 40
                ' Student i goes to row i+3, so students 1 to 40 fill rows 4 to 43, with the name
                ' in column 2.
                k = i + 3

                'Txt_Name
                txt = "Txt_Name" & i
                RangeVal = objRange(k, 2)
                RangeVal.Value = ControlCollection(txt).Text
                MRComObject(RangeVal, False)

                '国語
                For p = 1 To 5
                    ' The subject blocks sit in consecutive columns: Koku 3–7, Sya 8–11, San
                    ' 12–15, Rika 16–19, Sei 20–22, On 23–26, Zu 27–30, Kate 31–34, Tai 35–38, Kou
                    ' 39–48 and Toku 49–52, so column 52 is the last one written on this sheet.
                    col = p + 2
                    txt = "Lbl" & i & "Koku_" & p
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ' Once its value is written, each label's text colour is set to black; the
                    ' pass over the second sheet does not change colours.
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '社会
                For r = 1 To 4
                    col = r + 7
                    txt = "Lbl" & i & "Sya_" & r
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '数学
                For u = 1 To 4
                    col = u + 11
                    txt = "Lbl" & i & "San_" & u
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '理科
                For y = 1 To 4
                    col = y + 15
                    txt = "Lbl" & i & "Rika_" & y
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '生活
                For aa = 1 To 3
                    col = aa + 19
                    txt = "Lbl" & i & "Sei_" & aa
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '音楽
                For ab As Integer = 1 To 4
                    col = ab + 22
                    txt = "Lbl" & i & "On_" & ab
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '図工
                For ac As Integer = 1 To 4
                    col = ac + 26
                    txt = "Lbl" & i & "Zu_" & ac
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '家庭
                For ad As Integer = 1 To 4
                    col = ad + 30
                    txt = "Lbl" & i & "Kate_" & ad
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '体育
                For ae As Integer = 1 To 4
                    col = ae + 34
                    txt = "Lbl" & i & "Tai_" & ae
                    RangeVal = objRange(k, col)
                    RangeVal.Value = ControlCollection(txt).Text
                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '行動の記録
                For af As Integer = 1 To 10
                    col = af + 38
                    txt = "Lbl" & i & "Kou_" & af
                    RangeVal = objRange(k, col)

                    ' Only an exact "○" is copied. Any other text, including an empty label, is
                    ' written as an empty cell.
                    If ControlCollection(txt).Text = "○" Then
                        RangeVal.Value = ControlCollection(txt).Text
                    Else
                        RangeVal.Value = ""
                    End If

                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                '特別活動
                For ag As Integer = 1 To 4
                    col = ag + 48
                    txt = "Lbl" & i & "Toku_" & ag
                    RangeVal = objRange(k, col)

                    If ControlCollection(txt).Text = "○" Then
                        RangeVal.Value = ControlCollection(txt).Text
                    Else
                        RangeVal.Value = ""
                    End If

                    MRComObject(RangeVal, False)
                    ControlCollection(txt).ForeColor = Color.Black
                Next

                'プログレスバー
                If ProgressBar.Value <= 100 Then
                    ' The guard checks only the form's ProgressBar; PrgBar is stepped with it, one
                    ' unit per student on this sheet.
                    ProgressBar.Value = ProgressBar.Value + 1
                    ProgressBar.Refresh()
                    PrgBar.Value = PrgBar.Value + 1
                    PrgBar.Refresh()
                End If

            Next

            ' objRange and objWorksheet are reused for the second sheet, so the first sheet's
            ' objects are handed to MRComObject here, before the variables are overwritten.
            MRComObject(objRange, False)
            MRComObject(objWorksheet, False)

            '2画面目
            objWorksheet = CType(objWorkbook.Worksheets(2), Excel.Worksheet)
            objRange = objWorksheet.Cells

            Dim j, s, x As Integer

            For s = 1 To 40
                ' Student s maps to row s+9, so students 1 to 40 fill rows 10 to 49. Up to Tai the
                ' columns sit one to the right of sheet 1; for example, Koku starts at 4 instead
                ' of 3.
                j = s + 9

                RangeVal = objRange(j, 2)

                ' Column 2 decides whether the row holds data. An untouched cell reads as Nothing,
                ' which compares equal to "" under VB's Object comparison, so such a row also
                ' takes this branch.
                If RangeVal.Value = "" Then
                    'データ無し
                    MRComObject(RangeVal, False)

                    ' This clears columns 4 to 53 (x+3 for x = 1 to 50), the same span the data
                    ' branch writes, so nothing from before remains in a row without data.
                    For x = 1 To 50
                        RangeVal = objRange(j, (x + 3))
                        RangeVal.Value = ""
                        MRComObject(RangeVal, False)
                    Next

                    'プログレスバー
                    If ProgressBar.Value <= 100 Then
                        ' Rows without data step both bars by one, while rows with data step only
                        ' the form's bar, by two; PrgBar is set to 100 after the loop in either
                        ' case.
                        ProgressBar.Value = ProgressBar.Value + 1
                        ProgressBar.Refresh()
                        PrgBar.Value = PrgBar.Value + 1
                        PrgBar.Refresh()
                    End If

                Else
                    'データ有り
                    MRComObject(RangeVal, False)

                    '国語
                    For o As Integer = 1 To 5
                        txt = "Lbl" & s & "Koku_" & o
                        RangeVal = objRange(j, (o + 3))
                        RangeVal.Value = ControlCollection(txt).Text
                        MRComObject(RangeVal, False)
                    Next

                    '社会
                    Select Case TeiTyuKouHantei
                        Case 1
                            For t As Integer = 1 To 4
                                RangeVal = objRange(j, (t + 8))
                                RangeVal.Value = ""
                                MRComObject(RangeVal, False)
                            Next
                        Case Else
                            For t As Integer = 1 To 4
                                col = t + 8
                                txt = "Lbl" & s & "Sya_" & t
                                RangeVal = objRange(j, col)
                                RangeVal.Value = ControlCollection(txt).Text
                                MRComObject(RangeVal, False)
                            Next
                    End Select

                    '数学
                    For t As Integer = 1 To 4
                        col = t + 12
                        txt = "Lbl" & s & "San_" & t
                        RangeVal = objRange(j, col)
                        RangeVal.Value = ControlCollection(txt).Text
                        MRComObject(RangeVal, False)
                    Next

                    '理科
                    Select Case TeiTyuKouHantei
                        Case 1
                            For t As Integer = 1 To 4
                                RangeVal = objRange(j, (t + 16))
                                RangeVal.Value = ""
                                MRComObject(RangeVal, False)
                            Next
                        Case Else
                            For t As Integer = 1 To 4
                                col = t + 16
                                txt = "Lbl" & s & "Rika_" & t
                                RangeVal = objRange(j, col)
                                RangeVal.Value = ControlCollection(txt).Text
                                MRComObject(RangeVal, False)
                            Next
                    End Select

                    '生活
                    Select Case TeiTyuKouHantei
                        ' Sei is handled the opposite way to Sya and Rika: its labels are copied
                        ' into columns 21–23 only in mode 1 and blanked otherwise.
                        Case 1
                            For t As Integer = 1 To 3
                                col = t + 20
                                txt = "Lbl" & s & "Sei_" & t
                                RangeVal = objRange(j, col)
                                RangeVal.Value = ControlCollection(txt).Text
                                MRComObject(RangeVal, False)
                            Next
                        Case Else
                            For t As Integer = 1 To 3
                                RangeVal = objRange(j, (t + 20))
                                RangeVal.Value = ""
                                MRComObject(RangeVal, False)
                            Next
                    End Select


                    '音楽
                    For t As Integer = 1 To 4
                        col = t + 23
                        txt = "Lbl" & s & "On_" & t
                        RangeVal = objRange(j, col)
                        RangeVal.Value = ControlCollection(txt).Text
                        MRComObject(RangeVal, False)
                    Next

                    '図工
                    For t As Integer = 1 To 4
                        col = t + 27
                        txt = "Lbl" & s & "Zu_" & t
                        RangeVal = objRange(j, col)
                        RangeVal.Value = ControlCollection(txt).Text
                        MRComObject(RangeVal, False)
                    Next

                    '家庭
                    Select Case TeiTyuKouHantei
                        Case 3
                            For t As Integer = 1 To 4
                                col = t + 31
                                txt = "Lbl" & s & "Kate_" & t
                                RangeVal = objRange(j, col)
                                RangeVal.Value = ControlCollection(txt).Text
                                MRComObject(RangeVal, False)
                            Next
                        Case Else
                            For t As Integer = 1 To 4
                                RangeVal = objRange(j, (t + 31))
                                RangeVal.Value = ""
                                MRComObject(RangeVal, False)
                            Next
                    End Select

                    '体育
                    Dim ends As Integer = 4
                    If TeiTyuKouHantei <> 1 Then
                        ends = 4
                    ElseIf TeiTyuKouHantei = 1 Then
                        ends = 3
                        '3年用の記録は最後に入れ込む
                        RangeVal = objRange(j, 39)
                        RangeVal.Value = ""
                        MRComObject(RangeVal, False)
                    End If

                    For t As Integer = 1 To ends
                        col = t + 35
                        txt = "Lbl" & s & "Tai_" & t
                        RangeVal = objRange(j, col)
                        RangeVal.Value = ControlCollection(txt).Text
                        MRComObject(RangeVal, False)
                    Next

                    '特別活動
                    For t As Integer = 1 To 4
                        col = t + 39
                        txt = "Lbl" & s & "Toku_" & t
                        RangeVal = objRange(j, col)

                        If ControlCollection(txt).Text = "○" Then
                            RangeVal.Value = ControlCollection(txt).Text
                        Else
                            RangeVal.Value = ""
                        End If

                        MRComObject(RangeVal, False)
                    Next

                    '行動の記録
                    For t As Integer = 1 To 10
                        col = t + 43
                        txt = "Lbl" & s & "Kou_" & t
                        RangeVal = objRange(j, col)

                        If ControlCollection(txt).Text = "○" Then
                            RangeVal.Value = ControlCollection(txt).Text
                        Else
                            RangeVal.Value = ""
                        End If

                        MRComObject(RangeVal, False)
                    Next

                    'プログレスバー
                    If ProgressBar.Value <= 50 Then
                        ProgressBar.Value = ProgressBar.Value + 2
                        ProgressBar.Refresh()
                    End If

                End If
            Next

            ' After the student rows, fixed cells below them are blanked according to the mode:
            ' rows 52–54 and, in some cases, the cell at row 56, column 42. Values other than 1, 2
            ' or 3 skip this step entirely.
            Select Case TeiTyuKouHantei
                Case 1
                    '3年の定期考査記録は削除
                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 3
                            RangeVal = objRange(52 + m, (9 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next

                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 3
                            'Rika_
                            RangeVal = objRange(52 + m, (17 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next

                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 3
                            RangeVal = objRange(52 + m, (32 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next
                    For z As Integer = 0 To 2
                        RangeVal = objRange(52 + z, 35)
                        RangeVal.Value = ""
                        MRComObject(RangeVal, False)
                    Next
                    RangeVal = objRange(56, 42)
                    RangeVal.Value = ""
                    MRComObject(RangeVal, False)
                Case 2
                    '3年の記録は削除
                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 2
                            RangeVal = objRange(52 + m, (21 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next

                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 3
                            RangeVal = objRange(52 + m, (32 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next

                    ' Cell (56, 42) is cleared in mode 2 only when Gak_Nin shows exactly "3年生用".
                    ' Mode 1 clears it unconditionally and mode 3 never does.
                    If Gak_Nin.Text = "3年生用" Then
                        '総合は削除
                        RangeVal = objRange(56, 42)
                        RangeVal.Value = ""
                        MRComObject(RangeVal, False)
                    End If
                Case 3
                    '3年の記録は削除
                    For m As Integer = 0 To 2
                        For z As Integer = 0 To 2
                            RangeVal = objRange(52 + m, (21 + z))
                            RangeVal.Value = ""
                            MRComObject(RangeVal, False)
                        Next
                    Next

            End Select

            ' This fills the window's bar completely, however far the per-row steps got.
            PrgBar.Value = 100
            PrgBar.Refresh()

            MRComObject(objRange, False)
            MRComObject(objWorksheet, False)

            ' With alerts off, Save and Close run without an Excel dialog waiting for an answer;
            ' alerts are switched back on before Quit.
            objExcel.DisplayAlerts = False

            MRComObject(objWorksheet, False)

            'ブック保存
            objWorkbook.Save()

            'エクセルを閉じる
            objWorkbook.Close()
            ' The objects are handed over from the workbook down to the application, after Close,
            ' so the application is the last one passed to MRComObject.
            MRComObject(objWorkbook, False)
            MRComObject(objWorkbooks, False)
            objExcel.DisplayAlerts = True
            objExcel.Quit()
            MRComObject(objExcel, False)
            ' The completion message uses Setting.App_Ver as its title.
            MsgBox("学年末データ書き込みが完了しました。" & vbCrLf & _
                   "学年末データは必要がなくなったら削除してください。", , Setting.App_Ver)

        Catch ex As Exception
            ' The error is shown and logged first. The cleanup below runs in its own Try with an
            ' empty Catch, so a failure while closing Excel cannot replace the original error.
            MsgBox("Error!" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error!")
            Call WriteLog("Log.txt", "学年末データ書込エラー" & ex.Message)
            'エクセルを保存せずに閉じる
            Try
                ' Close(False) discards the cells written in this run, so if the error came before
                ' Save, the file on disk is unchanged. objExcel is already set at this point,
                ' because the workbook was opened through it.
                If objWorkbook IsNot Nothing Then
                    objExcel.DisplayAlerts = False
                    objWorkbook.Close(False)
                End If
                If objExcel IsNot Nothing Then
                    objExcel.Quit()
                    MRComObject(objExcel, False)
                End If
            Catch
            End Try
            Exit Sub
        Finally
            ' Finally runs on success, on the missing-file exit and on the error path alike, so
            ' the form's bar is reset to zero and the cursor restored every time.
            ProgressBar.Value = 0
            Me.Cursor = Cursors.Default

            '処理中の表示
            ProgressWindow.Close()

        End Try
    End Sub


End Class
