' Compares the form's grade and mark labels against the first worksheet of an Excel workbook and
' flags every label whose value differs from its cell. The workbook is opened through Excel
' automation, and cells are read row by row. Each cell is matched to a label found by a composed
' name in the control table from CreateControlCollection. Labels that agree are disabled. Labels
' that disagree turn red and get the sheet's value in Tag, while their Text stays unchanged. A
' ProgressWindow owned by the form shows progress, and the Finally block always closes it and
' restores the cursor.
Option Explicit On

Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' FOLDE_Name and EXL_Name are joined under the application's startup folder, inside the "後期"
    ''' subfolder, to form the workbook path. The sub returns nothing. Its results are the Enabled,
    ''' Tag and ForeColor changes made on the labels.
    ''' </summary>
    Private Sub Kimatsu(ByVal FOLDE_Name As String, ByVal EXL_Name As String)

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Dim ProgressBar1 As System.Windows.Forms.ProgressBar
        ' The progress window is modeless (Show, not ShowDialog), so the loop below calls Refresh
        ' after each change or the bar would not repaint while this method runs on the UI thread.
        Dim PW As New ProgressWindow
        PW.Owner = Me
        PW.Show()
        ProgressBar1 = PW.ProgressBar1
        ProgressBar1.Value = 5
        ProgressBar1.Refresh()

        ' All COM references start as Nothing so that the Catch block can tell which of them were
        ' actually obtained before a failure and pass only those on for cleanup.
        Dim ExcelApp As Excel.Application = Nothing
        Dim ExcelBooks As Excel.Workbooks = Nothing
        Dim ExcelBook As Excel.Workbook = Nothing
        Dim ExcelSheet As Excel.Worksheet = Nothing
        Dim DataRange As Excel.Range = Nothing
        Dim CellRange As Excel.Range = Nothing

        Try

            ' Dic is looked up with names such as "Lbl12Koku_3". A missing name gives Nothing, and
            ' reading .Text on Nothing through late binding throws, which sends control to the
            ' Catch block.
            Dim Dic As Hashtable = CreateControlCollection(Me)
            Dim offset As Integer

            Dim FIL_Name As String

            Dim CheckRow As Integer

            Dim LblName_Koku As String
            Dim Cell_Column_Koku As Integer
            Dim CheckColumn_Koku As Integer

            Dim LblName_Sya As String
            Dim Cell_Column_Sya As Integer
            Dim CheckColumn_Sya As Integer

            Dim LblName_San As String
            Dim Cell_Column_San As Integer
            Dim CheckColumn_San As Integer

            Dim LblName_Rika As String
            Dim Cell_Column_Rika As Integer
            Dim CheckColumn_Rika As Integer

            Dim LblName_Sei As String
            Dim Cell_Column_Sei As Integer
            Dim CheckColumn_Sei As Integer

            Dim LblName_On As String
            Dim Cell_Column_On As Integer
            Dim CheckColumn_On As Integer

            Dim LblName_Zu As String
            Dim Cell_Column_Zu As Integer
            Dim CheckColumn_Zu As Integer

            Dim LblName_Kate As String
            Dim Cell_Column_Kate As Integer
            Dim CheckColumn_Kate As Integer

            Dim LblName_Tai As String
            Dim Cell_Column_Tai As Integer
            Dim CheckColumn_Tai As Integer

            Dim LblName_Kou As String
            Dim Cell_Column_Kou As Integer
            Dim CheckColumn_Kou As Integer

            Dim LblName_Toku As String
            Dim Cell_Column_Toku As Integer
            Dim CheckColumn_Toku As Integer

            ' EXCEL開く
            ExcelApp = New Excel.Application
            ' Example: FOLDE_Name "X" and EXL_Name "y.xlsx" give StartupPath & "\後期\X\y.xlsx".
            FIL_Name = Application.StartupPath & "\後期\" & FOLDE_Name & "\" & EXL_Name
            ExcelBooks = ExcelApp.Workbooks
            ExcelBook = ExcelBooks.Open(FIL_Name)
            ' Only the first worksheet of the workbook is read, whatever its name.
            ExcelSheet = CType(ExcelBook.Worksheets(1), Excel.Worksheet)
            ' Whether the Excel window appears depends on Exl_Visible. The comparison works the
            ' same either way.
            ExcelApp.Visible = Exl_Visible

            ProgressBar1.Value = 10
            ProgressBar1.Refresh()
            ' DataRange.Item(row, column) below uses 1-based sheet coordinates, so (4, 3) is cell
            ' C4.
            DataRange = ExcelSheet.Cells
            ProgressBar1.Value = 12
            ProgressBar1.Refresh()

            ' Bar arithmetic: it starts at 12 and each of the 40 rows adds 2, one here and one
            ' before the Kou group, reaching 92. It is then set straight to 100 after the loop.
            For CheckRow = 1 To 40

                ' Label row N maps to sheet row N + 3, so label rows 1 to 40 read sheet rows 4 to
                ' 43 and rows 1 to 3 are never read.
                offset = CheckRow + 3
                ProgressBar1.Value += 1
                ProgressBar1.Refresh()
                ' The subject groups sit side by side in fixed column blocks: Koku 3–7, Sya 8–11,
                ' San 12–15, Rika 16–19, Sei 20–22, On 23–26, Zu 27–30, Kate 31–34, Tai 35–38, Kou
                ' 39–48 and Toku 49–52. Changing a group's count means shifting every offset after
                ' it.
                For CheckColumn_Koku = 1 To 5
                    ' The +2 puts Koku item 1 in column 3 (C), so columns A and B are never read.
                    Cell_Column_Koku = CheckColumn_Koku + 2

                    ' Worked trace: CheckRow 12 and item 3 give "Lbl12Koku_3", which is compared
                    ' with cell (15, 5), that is E15.
                    LblName_Koku = "Lbl" & CheckRow & "Koku_" & CheckColumn_Koku

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Koku), Excel.Range)
                    ' An empty cell gives Nothing, which VB's string comparison treats as "". A
                    ' label with empty Text therefore matches an empty cell and is disabled.
                    If Dic(LblName_Koku).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Koku).Enabled = False
                    Else
                        ' This branch runs only on a mismatch. Every branch turns the label red,
                        ' and the cases differ only in the Tag they store.
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Koku).Tag = "A"
                                Dic(LblName_Koku).ForeColor = Color.Red
                            Case Is = "B"
                                Dic(LblName_Koku).Tag = "B"
                                Dic(LblName_Koku).ForeColor = Color.Red
                            Case Is = "C"
                                Dic(LblName_Koku).Tag = "C"
                                Dic(LblName_Koku).ForeColor = Color.Red
                            ' Any other cell content, including an empty cell when the label is
                            ' not empty, is stored as an empty Tag.
                            Case Else
                                Dic(LblName_Koku).Tag = ""
                                Dic(LblName_Koku).ForeColor = Color.Red
                        End Select
                    End If
                    ' Each per-cell Range is handed to MRComObject before CellRange is reassigned
                    ' on the next pass.
                    Call MRComObject(CellRange, False)
                Next

                ' Same compare-then-flag pattern as Koku, with four items in columns 8 to 11.
                ' Example: Sya item 1 reads column H.
                For CheckColumn_Sya = 1 To 4
                    Cell_Column_Sya = CheckColumn_Sya + 7

                    LblName_Sya = "Lbl" & CheckRow & "Sya_" & CheckColumn_Sya

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Sya), Excel.Range)
                    If Dic(LblName_Sya).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Sya).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Sya).Tag = "A"
                                Dic(LblName_Sya).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Sya).Tag = "B"
                                Dic(LblName_Sya).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Sya).Tag = "C"
                                Dic(LblName_Sya).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Sya).Tag = ""
                                Dic(LblName_Sya).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                ' Same pattern with four items in columns 12 to 15.
                For CheckColumn_San = 1 To 4
                    Cell_Column_San = CheckColumn_San + 11

                    LblName_San = "Lbl" & CheckRow & "San_" & CheckColumn_San

                    CellRange = CType(DataRange.Item(offset, Cell_Column_San), Excel.Range)
                    If Dic(LblName_San).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_San).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_San).Tag = "A"
                                Dic(LblName_San).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_San).Tag = "B"
                                Dic(LblName_San).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_San).Tag = "C"
                                Dic(LblName_San).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_San).Tag = ""
                                Dic(LblName_San).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                For CheckColumn_Rika = 1 To 4
                    Cell_Column_Rika = CheckColumn_Rika + 15

                    LblName_Rika = "Lbl" & CheckRow & "Rika_" & CheckColumn_Rika

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Rika), Excel.Range)
                    If Dic(LblName_Rika).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Rika).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Rika).Tag = "A"
                                Dic(LblName_Rika).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Rika).Tag = "B"
                                Dic(LblName_Rika).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Rika).Tag = "C"
                                Dic(LblName_Rika).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Rika).Tag = ""
                                Dic(LblName_Rika).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                ' Sei has only three items, in columns 20 to 22, which is why the On block starts
                ' at +22 rather than +23.
                For CheckColumn_Sei = 1 To 3
                    Cell_Column_Sei = CheckColumn_Sei + 19

                    LblName_Sei = "Lbl" & CheckRow & "Sei_" & CheckColumn_Sei

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Sei), Excel.Range)
                    If Dic(LblName_Sei).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Sei).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Sei).Tag = "A"
                                Dic(LblName_Sei).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Sei).Tag = "B"
                                Dic(LblName_Sei).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Sei).Tag = "C"
                                Dic(LblName_Sei).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Sei).Tag = ""
                                Dic(LblName_Sei).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                For CheckColumn_On = 1 To 4
                    Cell_Column_On = CheckColumn_On + 22

                    LblName_On = "Lbl" & CheckRow & "On_" & CheckColumn_On

                    CellRange = CType(DataRange.Item(offset, Cell_Column_On), Excel.Range)
                    If Dic(LblName_On).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_On).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_On).Tag = "A"
                                Dic(LblName_On).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_On).Tag = "B"
                                Dic(LblName_On).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_On).Tag = "C"
                                Dic(LblName_On).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_On).Tag = ""
                                Dic(LblName_On).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                For CheckColumn_Zu = 1 To 4
                    Cell_Column_Zu = CheckColumn_Zu + 26

                    LblName_Zu = "Lbl" & CheckRow & "Zu_" & CheckColumn_Zu

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Zu), Excel.Range)
                    If Dic(LblName_Zu).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Zu).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Zu).Tag = "A"
                                Dic(LblName_Zu).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Zu).Tag = "B"
                                Dic(LblName_Zu).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Zu).Tag = "C"
                                Dic(LblName_Zu).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Zu).Tag = ""
                                Dic(LblName_Zu).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                For CheckColumn_Kate = 1 To 4
                    Cell_Column_Kate = CheckColumn_Kate + 30

                    LblName_Kate = "Lbl" & CheckRow & "Kate_" & CheckColumn_Kate

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Kate), Excel.Range)
                    If Dic(LblName_Kate).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Kate).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Kate).Tag = "A"
                                Dic(LblName_Kate).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Kate).Tag = "B"
                                Dic(LblName_Kate).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Kate).Tag = "C"
                                Dic(LblName_Kate).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Kate).Tag = ""
                                Dic(LblName_Kate).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                ' The last A/B/C-graded block, covering columns 35 to 38. The two blocks after it
                ' hold marks rather than grades.
                For CheckColumn_Tai = 1 To 4
                    Cell_Column_Tai = CheckColumn_Tai + 34

                    LblName_Tai = "Lbl" & CheckRow & "Tai_" & CheckColumn_Tai

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Tai), Excel.Range)
                    If Dic(LblName_Tai).Text = CType(CellRange.Value, String) Then
                        Dic(LblName_Tai).Enabled = False
                    Else
                        Select Case CellRange.Value
                            Case Is = "A"
                                Dic(LblName_Tai).Tag = "A"
                                Dic(LblName_Tai).ForeColor = Color.Red

                            Case Is = "B"
                                Dic(LblName_Tai).Tag = "B"
                                Dic(LblName_Tai).ForeColor = Color.Red

                            Case Is = "C"
                                Dic(LblName_Tai).Tag = "C"
                                Dic(LblName_Tai).ForeColor = Color.Red

                            Case Else
                                Dic(LblName_Tai).Tag = ""
                                Dic(LblName_Tai).ForeColor = Color.Red

                        End Select

                    End If
                    Call MRComObject(CellRange, False)
                Next

                ' This is the second progress step for the row, placed before the two mark groups.
                ProgressBar1.Value += 1
                ProgressBar1.Refresh()
                ' Ten Kou items fill columns 39 to 48. Example: item 10 reads column AV.
                For CheckColumn_Kou = 1 To 10
                    Cell_Column_Kou = CheckColumn_Kou + 38

                    LblName_Kou = "Lbl" & CheckRow & "Kou_" & CheckColumn_Kou

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Kou), Excel.Range)
                    ' Here a cell may hold "○" or nothing. An empty cell is expected to show as
                    ' "-" on the label, so the two values are checked separately rather than
                    ' compared directly.
                    Select Case CellRange.Value
                        ' A "○" cell matches only a label whose Text is exactly "○".
                        Case Is = "○"
                            If Dic(LblName_Kou).Text = CType(CellRange.Value, String) Then
                                Dic(LblName_Kou).Enabled = False
                            Else
                                Dic(LblName_Kou).Tag = "○"
                                Dic(LblName_Kou).ForeColor = Color.Red
                            End If
                        ' An empty cell falls into this case because Nothing compares equal to "".
                        ' It matches a label showing "-".
                        Case Is = ""
                            If Dic(LblName_Kou).Text = "-" Then
                                Dic(LblName_Kou).Enabled = False
                            Else
                                Dic(LblName_Kou).Tag = "-"
                                Dic(LblName_Kou).ForeColor = Color.Red
                            End If
                        ' Any other cell content is treated as no mark, so Tag becomes "-" and the
                        ' label turns red with no text check.
                        Case Else
                            Dic(LblName_Kou).Tag = "-"
                            Dic(LblName_Kou).ForeColor = Color.Red
                    End Select
                    Call MRComObject(CellRange, False)
                Next

                ' Same mark rules as Kou, with four Toku items in columns 49 to 52, the last
                ' column read.
                For CheckColumn_Toku = 1 To 4
                    Cell_Column_Toku = CheckColumn_Toku + 48

                    LblName_Toku = "Lbl" & CheckRow & "Toku_" & CheckColumn_Toku

                    CellRange = CType(DataRange.Item(offset, Cell_Column_Toku), Excel.Range)
                    Select Case CellRange.Value
                        Case Is = "○"
                            If Dic(LblName_Toku).Text = CType(CellRange.Value, String) Then
                                Dic(LblName_Toku).Enabled = False
                            Else
                                Dic(LblName_Toku).Tag = "○"
                                Dic(LblName_Toku).ForeColor = Color.Red
                            End If
                        Case Is = ""
                            If Dic(LblName_Toku).Text = "-" Then
                                Dic(LblName_Toku).Enabled = False
                            Else
                                Dic(LblName_Toku).Tag = "-"
                                Dic(LblName_Toku).ForeColor = Color.Red
                            End If
                        Case Else
                            Dic(LblName_Toku).Tag = "-"
                            Dic(LblName_Toku).ForeColor = Color.Red
                    End Select
                    Call MRComObject(CellRange, False)
                Next

            Next

            ' On success, the shared range and sheet references are passed to MRComObject before
            ' the workbook and application are closed.
            Call MRComObject(DataRange, False)
            Call MRComObject(ExcelSheet, False)
            ' Both the form's ProgressBar and the window's bar are set to 100. The form's bar is
            ' set back to 0 in Finally either way.
            ProgressBar.Value = 100
            ProgressBar1.Value = 100
            ProgressBar1.Refresh()
            ' EXCELを閉じる
            ExcelApp.DisplayAlerts = False
            Call MRComObject(ExcelSheet, False)

            ' DisplayAlerts is already False here, so Close does not stop on a prompt. It is
            ' turned back on before Quit.
            ExcelBook.Close()
            Call MRComObject(ExcelBook, False)
            Call MRComObject(ExcelBooks, False)
            ExcelApp.DisplayAlerts = True
            ExcelApp.Quit()
            Call MRComObject(ExcelApp, False)

        Catch ex As Exception
            ' The failure path closes the workbook with SaveChanges False, so nothing read-only is
            ' written back. Each step has its own empty Catch so a second COM error cannot hide
            ' the original one.
            Try
                If ExcelApp IsNot Nothing Then ExcelApp.DisplayAlerts = False
                If ExcelBook IsNot Nothing Then ExcelBook.Close(False)
            Catch
            End Try
            ' Quit is kept in a separate Try so that it still runs when closing the workbook
            ' fails.
            Try
                If ExcelApp IsNot Nothing Then ExcelApp.Quit()
            Catch
            End Try
            ' Listed from innermost to outermost. Nothing entries are skipped, and each release is
            ' guarded so one failure does not stop the rest.
            For Each ComObj As Object In New Object() {CellRange, DataRange, ExcelSheet, ExcelBook, ExcelBooks, ExcelApp}
                Try
                    If ComObj IsNot Nothing Then Call MRComObject(ComObj, False)
                Catch
                End Try
            Next
            ' The user sees the exception message, and the same message is appended to Log.txt
            ' with the prefix "読込エラー".
            MsgBox("Error!" & vbCrLf & ex.Message, vbExclamation, "Error!")
            Call WriteLog("Log.txt", "読込エラー" & ex.Message)

        Finally
            ' Finally runs on both paths, so the progress window is always closed and the wait
            ' cursor set at entry is always restored.
            ProgressBar.Value = 0
            PW.Close()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub
End Class
