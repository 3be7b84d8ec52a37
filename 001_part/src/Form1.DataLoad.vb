' Fills the student-record form from one Excel workbook through Office automation. Excel_DataLoad
' opens the file in a hidden or visible Excel instance and reads header values from row 1 of the
' first sheet. It then reads one row per student for up to 40 students, covering names, gender,
' subject marks and activity marks, and reads one more value from the second sheet. Every cell,
' range, sheet, book and application object obtained along the way is passed to MRComObject in
' turn, on both the success and the error path. CellRead packages the per-subject column loop as a
' reusable step.
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copied to ExlApp.Visible once the workbook is open; its default False leaves the Excel
    ''' window hidden during the load.
    ''' </summary>
    Private Exl_Visible As Boolean   'Excelを表示するかどうか

    ''' <summary>
    ''' Copies LoopNum consecutive cells of row Range1, starting at column PNum+1, into labels named
    ''' "Lbl" &amp; S &amp; ContName &amp; i. For example, S=3, ContName="Koku_", PNum=2 and
    ''' LoopNum=5 read columns 3 to 7 into Lbl3Koku_1 to Lbl3Koku_5, the same mapping as the inline
    ''' subject loops below.
    ''' </summary>
    Private Sub CellRead(ByVal Sheet As Excel.Worksheet, ByVal Range1 As Integer, _
            ByVal ContName As String, ByVal MyControls As Hashtable, ByVal S As Integer, _
            ByVal LoopNum As Integer, ByVal PNum As Integer)
        Dim Range As Excel.Range
        Dim Cell As Excel.Range
        Dim i As Integer
        Dim ControlName As String
        Dim Col As Integer
        Range = Sheet.Cells
        For i = 1 To LoopNum
            Col = i + PNum  '列
            ControlName = "Lbl" & CStr(S) & ContName & CStr(i) '列毎にコントロール名を配列
            Cell = Range(Range1, Col)
            ' The Hashtable lookup is late-bound, so a missing control name fails here at run
            ' time.
            MyControls(ControlName).Text = CStr(Cell.Value)
            ' Each cell is handed to MRComObject as soon as it is read, before the next cell is
            ' fetched.
            MRComObject(Cell, False)
        Next i
    End Sub

    ''' <summary>
    ''' The file path is StartupPath\Gakki_Folde\FOLDE_Name\EXL_Name. The outer Finally resets the
    ''' cursor and progress bar whether or not loading succeeds.
    ''' </summary>
    Private Sub Excel_DataLoad(ByVal Gakki_Folde As String, ByVal FOLDE_Name As String, ByVal EXL_Name As String)
        Try
            Dim Range As Excel.Range = Nothing
            Dim Cell As Excel.Range = Nothing
            Dim ExlApp As Excel.Application = Nothing
            Dim ExlBooks As Excel.Workbooks = Nothing
            Dim ExlBook As Excel.Workbook = Nothing
            Dim ExlSheet As Excel.Worksheet = Nothing
            Dim MyControls As Hashtable
            Dim FName As String

            Try
                ' Controls are looked up by building their names as strings, so the form's control
                ' names must match every pattern used below.
                MyControls = CreateControlCollection(Me)
                Me.Cursor = Cursors.WaitCursor
                ExlApp = New Excel.Application
                FName = Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\" & EXL_Name
                ExlBooks = ExlApp.Workbooks
                ExlBook = ExlBooks.Open(FName)
                ExlSheet = ExlBook.Worksheets(1)
                ' Visibility is set after the workbook is opened.
                ExlApp.Visible = Exl_Visible   'Excel表面表示0 = Excel非表示
                '1ページ目-------------------------------
                Range = ExlSheet.Cells
                Cell = Range(1, 1)
                Txt_Heisei.Text = Cell.Value
                MRComObject(Cell, False)
                Cell = Range(1, 2)
                ' "前期" and "後期" pick the first or second term; any other value, including an empty
                ' cell, falls back to the first term with ZenkiKouki = 1.
                If Cell.Value = "前期" Then
                    Rad_Zenki.Checked = True
                    Rad_Kouki.Checked = False
                    ZenkiKouki = 1
                ElseIf Cell.Value = "後期" Then
                    Rad_Zenki.Checked = False
                    Rad_Kouki.Checked = True
                    ZenkiKouki = 2
                Else
                    Rad_Zenki.Checked = True
                    Rad_Kouki.Checked = False
                    ZenkiKouki = 1
                End If
                MRComObject(Cell, False)
                Cell = Range(1, 3)
                Call GakunenRadSet(CStr(Cell.Value))
                MRComObject(Cell, False)
                Cell = Range(1, 5)
                ' CDec throws on non-numeric text, and that jumps to the Catch block with the
                ' workbook still open.
                Num_Kumi.Value = CDec(Cell.Value)
                MRComObject(Cell, False)
                ' The 13 lines are shrunk to height 5 before the student loop, so their final
                ' height reflects only the names found in this file.
                For i As Integer = 1 To 13
                    Dim LineName As String = "Line" & CStr(i)
                    MyControls(LineName).size = New Size(5, 5)
                Next i
                Dim LineHeight As Integer = 5
                Dim Row As Integer
                Dim ControlName As String
                Dim ControlName_2 As String
                Dim ControlName_3 As String
                Dim P_ControlName As String
                Dim P_ControlName_2 As String
                ' Student S occupies sheet row S+3, so students 1 to 40 are read from rows 4 to
                ' 43.
                For S As Integer = 1 To 40
                    Row = S + 3     '行
                    Cell = Range(Row, 2)
                    ControlName = "Txt_Name" & CStr(S)
                    ControlName_2 = "Name" & CStr(S)
                    ControlName_3 = "Name" & CStr(S) & "_2"
                    P_ControlName = "P_Name" & CStr(S)
                    P_ControlName_2 = "P_Name" & CStr(S) & "_2"
                    ' Len returns 0 for an empty cell, and a one-character value also fails the >
                    ' 1 test, so such a row is shown as empty with its panels hidden.
                    If Len(Cell.Value) > 1 Then
                        MyControls(P_ControlName).visible = True
                        MyControls(P_ControlName_2).visible = True
                        MyControls(ControlName).Text = CStr(Cell.Value)
                        MyControls(ControlName_2).Text = MyControls(ControlName).Text
                        MyControls(ControlName_3).Text = MyControls(ControlName).Text
                        ' Each filled name adds 27 to the line height; with three names the lines
                        ' end at 5 + 3 × 27 = 86. Blank rows add nothing, so gaps between names
                        ' still shorten the lines.
                        LineHeight = LineHeight + 27
                        For i As Integer = 1 To 13
                            Dim LineName As String = "Line" & CStr(i)
                            MyControls(LineName).size = New Size(5, LineHeight)
                        Next i
                    Else
                        MyControls(P_ControlName).visible = False
                        MyControls(P_ControlName_2).visible = False
                        ' Clearing the texts removes names left on the form by a previously loaded
                        ' file.
                        MyControls(ControlName).Text = ""
                        MyControls(ControlName_2).Text = ""
                        MyControls(ControlName_3).Text = ""
                    End If
                    MRComObject(Cell, False)


                    Dim P_Col As Integer
                    Dim P_ConName As String
                    P_Col = S + 3     '行
                    P_ConName = "Com_DanJyo_N" & CStr(S)
                    ' Gender is read from column 81 of the same student row; anything other than
                    ' "女" selects "男".
                    Cell = Range(P_Col, 81)
                    Select Case Cell.Value
                        Case "男"
                            MyControls(P_ConName).SelectedItem = "男"
                        Case "女"
                            MyControls(P_ConName).SelectedItem = "女"
                        Case Else
                            MyControls(P_ConName).SelectedItem = "男"
                    End Select
                    MRComObject(Cell, False)

                    '国語
                    For i As Integer = 1 To 5
                        Dim Col As Integer = i + 2  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Koku_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        ' CStr turns an empty cell into an empty string, so unfilled marks appear
                        ' blank.
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '社会
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 7  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Sya_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '算数
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 11  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "San_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '理科
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 15  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Rika_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '生活
                    For i As Integer = 1 To 3
                        Dim Col As Integer = i + 19  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Sei_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '音楽
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 22  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "On_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '図画
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 26  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Zu_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '家庭科
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 30  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Kate_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '体育
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 34  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Tai_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        MyControls(ControlName2).Text = CStr(Cell.Value)
                        MRComObject(Cell, False)
                    Next i

                    '行動の記録
                    For i As Integer = 1 To 10
                        Dim Col As Integer = i + 38  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Kou_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        If Cell.Value = "○" Then
                            MyControls(ControlName2).Text = CStr(Cell.Value)
                        Else
                            MyControls(ControlName2).Text = "-"
                        End If
                        MRComObject(Cell, False)
                    Next i

                    '特別活動
                    For i As Integer = 1 To 4
                        Dim Col As Integer = i + 48  '列
                        Dim ControlName2 As String = "Lbl" & CStr(S) & "Toku_" & CStr(i)  '列毎にコントロール名を配列
                        Cell = Range(Row, Col)
                        If Cell.Value = "○" Then
                            MyControls(ControlName2).Text = CStr(Cell.Value)
                        Else
                            MyControls(ControlName2).Text = "-"
                        End If
                        MRComObject(Cell, False)
                    Next i
                Next S
                ' After the loop, Cell still refers to the last cell read, which was already
                ' passed to MRComObject inside the loop.
                MRComObject(Range, False)
                MRComObject(Cell, False)
                MRComObject(ExlSheet, False)

                '2ページ目-------------------------------
                ExlSheet = ExlBook.Worksheets(2)
                Range = ExlSheet.Cells
                ' The homeroom teacher text is read from row 4, column 43 of the second worksheet.
                Cell = Range(4, 43)
                TxtTannin.Text = Cell.Value
                MRComObject(Cell, False)
                MRComObject(Range, False)
                MRComObject(Cell, False)
                ' The Finally block sets the bar back to 0 straight after this.
                ProgressBar.Value = 100
                ' Alerts are turned off so closing the book cannot stop on a save prompt, and they
                ' are restored before Quit.
                ExlApp.DisplayAlerts = False
                MRComObject(ExlSheet, False)
                ' The objects are handled in a fixed order: sheet, then book closed and passed on,
                ' then the Workbooks collection, and the application last after Quit.
                ExlBook.Close()
                MRComObject(ExlBook, False)
                MRComObject(ExlBooks, False)
                ExlApp.DisplayAlerts = True
                ExlApp.Quit()
                MRComObject(ExlApp, False)
            Catch ex As Exception
                ' The error is shown to the user and also appended to Log.txt with the exception
                ' message.
                MsgBox("Error!" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Error!")
                Call WriteLog("Log.txt", "読込エラー" & ex.Message)
                ' Only objects that were actually obtained before the failure are passed to
                ' MRComObject, which is why every variable starts as Nothing.
                If Cell IsNot Nothing Then MRComObject(Cell, False)
                If Range IsNot Nothing Then MRComObject(Range, False)
                If ExlSheet IsNot Nothing Then MRComObject(ExlSheet, False)
                ' Close and Quit are each wrapped in their own empty Try, so a failure in one does
                ' not stop the remaining cleanup.
                Try
                    If ExlBook IsNot Nothing Then
                        ExlApp.DisplayAlerts = False
                        ExlBook.Close()
                    End If
                Catch
                End Try
                If ExlBook IsNot Nothing Then MRComObject(ExlBook, False)
                If ExlBooks IsNot Nothing Then MRComObject(ExlBooks, False)
                Try
                    If ExlApp IsNot Nothing Then ExlApp.Quit()
                Catch
                End Try
                If ExlApp IsNot Nothing Then MRComObject(ExlApp, False)
            End Try
        Finally
            ' This runs on both success and failure, so the progress bar and the wait cursor never
            ' outlast the load.
            ProgressBar.Value = 0
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
