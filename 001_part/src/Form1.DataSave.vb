Option Explicit On
Imports Microsoft.Office.Interop

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Excelにデータを移動するコード
    Public Sub Excel_DataSave(Gakki_Folde As String, FOLDE_Name As String, EXL_Name As String, TeiTyuKouHantei As Integer)
        ' The progress window is owned by this form and is closed in Finally, on success and on
        ' error alike.
        Dim Form As New ProgressWindow
        ' Setting Owner keeps the progress window in front of this form. Show returns at once, so
        ' the writes below run while the window is open.
        Form.Owner = Me
        Form.Show()
        Dim pb As System.Windows.Forms.ProgressBar
        ' pb is the progress window's own bar. Most loops advance it alongside this form's
        ' ProgressBar, with the same caps.
        pb = Form.ProgressBar1

        ' The default cursor is restored in Finally.
        Me.Cursor = Cursors.WaitCursor

        ' These are declared outside Try so the Catch can close the workbook and quit Excel for
        ' whatever was opened before the error. Each stays Nothing until it is assigned.
        Dim exlBooks As Excel.Workbooks = Nothing
        Dim exlBook As Excel.Workbook = Nothing
        Dim exlApp As Excel.Application = Nothing
        Try
            'オブジェクト作成
            Dim exlSheet As Excel.Worksheet
            ' xlSheet holds the Cells range of the current sheet, not a Worksheet. xlRange holds
            ' one cell at a time and is handed to MRComObject after each write.
            Dim xlSheet As Excel.Range
            Dim xlRange As Excel.Range

            'コントロールの収集
            Dim dic As Hashtable = CreateControlCollection(Me)

            'エクセルファイルをバックアップ
            CreateBackup(Gakki_Folde, FOLDE_Name, EXL_Name)


            ' Excel is started only after CreateBackup returns. An exception from the backup
            ' reaches the Catch before any workbook is opened.
            exlApp = New Excel.Application
            ' The path is built the same way as FName in Excel_DataLoad, so for the same three
            ' arguments both methods use the same workbook.
            Dim altFilePath As String
            ' The workbook path is relative to the application folder:
            ' StartupPath\Gakki_Folde\FOLDE_Name\EXL_Name.
            altFilePath = System.Windows.Forms.Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\" & EXL_Name

            ' The Workbooks collection is kept in its own variable so it can be handed to
            ' MRComObject after Close.
            exlBooks = exlApp.Workbooks
            exlBook = exlBooks.Open(altFilePath)
            ' Sheets are taken by position: 1 is the summary, 2 the remarks sheet, and 3 onward
            ' the pupil sheets. Reordering sheets in the workbook sends data to the wrong sheet.
            exlSheet = _
            CType(exlBook.Worksheets(1), Excel.Worksheet)
            'エクセルの表示
            exlApp.Visible = Exl_Visible

            '*****************ラベルの数だけ繰り返し*************************
            xlSheet = exlSheet.Cells
            ' Cell_I is the worksheet row, and Lbl_I is the label key looked up in dic.
            Dim Cell_I As Integer
            Dim Lbl_I As String

            ' The count is fixed at 40, so all 40 label sets are read and written whatever the
            ' class size.
            For i = 1 To 40

                ' Pupil i goes to row i + 3, so pupils 1 to 40 fill rows 4 to 43 of the first
                ' sheet.
                Cell_I = i + 3
                '１－４の表示粋の値を取得
                For k As Integer = 1 To 5
                    ' Summary columns follow one after another: Koku 3-7, Sya 8-11, San 12-15,
                    ' Rika 16-19, Sei 20-22, On 23-26, Zu 27-30, Kate 31-34, Tai 35-38, Kou 39-48,
                    ' Toku 49-52. Each offset is the previous offset plus the previous group's
                    ' count, so resizing one group shifts every group after it.
                    Dim Cell_k As Integer = k + 2
                    ' Keys are built as "Lbl", pupil, group, "_", index, so pupil 12 with k = 3
                    ' gives Lbl12Koku_3. Excel_DataLoad fills the same keys from the same columns,
                    ' so any change here must be matched there.
                    Lbl_I = "Lbl" & i & "Koku_" & k
                    ' Cells takes the row first, then the column. Pupil 12 with k = 3 writes
                    ' Cells(15, 5), which is cell E15.
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    ' Every key from Lbl1Koku_1 to Lbl40Toku_4 must be in dic. A missing key gives
                    ' Nothing, the .Text access throws, and the Catch below ends the run before
                    ' the workbook is saved.
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next


                '２－４の表示粋の値を取得
                For k As Integer = 1 To 4
                    ' On this first sheet, Sya, Rika, Sei, Kate and all four Tai values are
                    ' written for every band. The remarks sheet below blanks some of these by band
                    ' instead.
                    Dim Cell_k As Integer = k + 7
                    Lbl_I = "Lbl" & i & "Sya_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '３－４の表示粋の値を取得
                For k As Integer = 1 To 4
                    ' San fills columns 12 to 15. k = 4 lands on column 15, directly before Rika
                    ' starts at 16.
                    Dim Cell_k As Integer = k + 11
                    Lbl_I = "Lbl" & i & "San_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '理科（地学）の表示粋の値を取得
                For k As Integer = 1 To 4
                    ' Rika takes columns 16 to 19 for every band.
                    Dim Cell_k As Integer = k + 15
                    Lbl_I = "Lbl" & i & "Rika_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '生物　－　１（生命）
                For k As Integer = 1 To 3
                    ' Sei is the only three-value group on this sheet, columns 20 to 22, so On
                    ' starts at 23.
                    Dim Cell_k As Integer = k + 19
                    Lbl_I = "Lbl" & i & "Sei_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '音訓-表記４（音訓）
                For k As Integer = 1 To 4
                    ' On fills columns 23 to 26.
                    Dim Cell_k As Integer = k + 22
                    Lbl_I = "Lbl" & i & "On_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '図形－１（図形）
                For k As Integer = 1 To 4
                    ' Zu fills columns 27 to 30.
                    Dim Cell_k As Integer = k + 26
                    Lbl_I = "Lbl" & i & "Zu_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '性格　－　１（性格）
                For k As Integer = 1 To 4
                    ' Kate fills columns 31 to 34, for every band.
                    Dim Cell_k As Integer = k + 30
                    Lbl_I = "Lbl" & i & "Kate_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '体育　－　１（体力）
                For k As Integer = 1 To 4
                    ' Tai fills columns 35 to 38, with four values even for band 1.
                    Dim Cell_k As Integer = k + 34
                    Lbl_I = "Lbl" & i & "Tai_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    xlRange.Value = dic(Lbl_I).Text
                    MRComObject(xlRange, False)
                Next

                '総合　－　１（交流）
                For k As Integer = 1 To 10
                    ' Kou is the widest group, ten columns from 39 to 48.
                    Dim Cell_k As Integer = k + 38
                    Lbl_I = "Lbl" & i & "Kou_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    ' Only the text "○" is copied. Any other text, including an empty label,
                    ' writes an empty cell, so an earlier mark in that cell is cleared.
                    If dic(Lbl_I).Text = "○" Then
                        xlRange.Value = dic(Lbl_I).Text
                    Else
                        xlRange.Value = ""
                    End If
                    MRComObject(xlRange, False)
                Next

                '特別活動　－　１（特別）
                For k As Integer = 1 To 4
                    ' Toku fills columns 49 to 52 and closes the row. The same "○"-only rule as
                    ' Kou applies.
                    Dim Cell_k As Integer = k + 48
                    Lbl_I = "Lbl" & i & "Toku_" & k
                    xlRange = xlSheet.Cells(Cell_I, Cell_k)
                    If dic(Lbl_I).Text = "○" Then
                        xlRange.Value = dic(Lbl_I).Text
                    Else
                        xlRange.Value = ""
                    End If
                    MRComObject(xlRange, False)
                Next

                'プログレスバーの更新
                If ProgressBar.Value <= 40 Then
                    ' Each pupil adds 1 while the value is at most 40. Starting from 0, the bar
                    ' reaches 40 after pupil 40, and it never goes past 41.
                    ProgressBar.Value = ProgressBar.Value + 1
                    ProgressBar.Refresh()
                End If
                If pb.Value <= 40 Then
                    pb.Value = pb.Value + 1
                    pb.Refresh()
                End If
                'プログレスバー更新終
            Next
            '*************************************ラベル分繰り返し終***************************************************

            MRComObject(xlSheet, False)             'オブジェクトの開放
            ' Both first-sheet objects go to MRComObject before the variables are reused for sheet
            ' 2.
            MRComObject(exlSheet, False)             'オブジェクトの開放

            '２枚目シート（備考シートの書込）
            exlSheet = _
            CType(exlBook.Worksheets(2), Excel.Worksheet)
            ' From here on, xlSheet is the Cells range of the remarks sheet.
            xlSheet = exlSheet.Cells

            ' Cell_ibi is the remarks-sheet row for the current pupil.
            Dim Cell_ibi As Integer

            '*****************備考欄１－４の表示粋の値を取得*************************
            For Ibi_No As Integer = 1 To 40
                ' Remarks rows start at 10: pupil 1 is row 10 and pupil 40 is row 49.
                Cell_ibi = Ibi_No + 9
                'ラベルの値が空白の場合は空白として移動[チェックボックスの文字列表示]
                xlRange = xlSheet.Cells(Cell_ibi, 2)
                ' Column B of the remarks row decides whether the pupil is written at all. When it
                ' is empty, columns 4 to 53 are blanked and none of that pupil's labels are read.
                If xlRange.Value = "" Then                                     '空白の場合の処理
                    ' The column B cell is handed to MRComObject before xlRange is reused for the
                    ' blanking loop.
                    MRComObject(xlRange, False)                                                                          'オブジェクトの開放
                    ' k = 1 to 50 blanks columns 4 to 53, the full span of the groups written for
                    ' a filled row.
                    For k As Integer = 1 To 50                                          '備考のセル分繰り返し
                        Dim Cell_k As Integer = k + 3
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = ""                                                  '空白の書込み
                        MRComObject(xlRange, False)                                            'オブジェクトの開放
                    Next
                    'プログレスバーの更新
                    If ProgressBar.Value <= 50 Then
                        ' Empty rows add 2 to this form's bar only, while it is at most 50, and pb
                        ' is not advanced. Starting from 40 with every row empty, the bar goes 42,
                        ' 44 and so on to 52, then stops.
                        ProgressBar.Value = ProgressBar.Value + 2
                        ProgressBar.Refresh()
                    End If
                Else
                    ' A filled row hands its column B cell to MRComObject before writing its
                    ' groups.
                    MRComObject(xlRange, False)                                              'オブジェクトの開放

                    '１－４の表示粋の値を取得
                    For k As Integer = 1 To 5
                        ' Remarks columns sit one to the right of the summary sheet, and the last
                        ' two groups are swapped: Koku 4-8, Sya 9-12, San 13-16, Rika 17-20, Sei
                        ' 21-23, On 24-27, Zu 28-31, Kate 32-35, Tai 36-39, Toku 40-43, Kou 44-53.
                        ' The blanking loop above covers exactly 4 to 53, so a change here must
                        ' change that loop too.
                        Dim Cell_k As Integer = k + 3
                        Lbl_I = "Lbl" & Ibi_No & "Koku_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = dic(Lbl_I).Text
                        MRComObject(xlRange, False)
                    Next

                    '２－１の表示粋の値を取得
                    If TeiTyuKouHantei <> 1 Then
                        ' Any band other than 1 writes Sya to columns 9 to 12. Band 1 blanks them,
                        ' so values left by a save under another band are cleared.
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 8
                            Lbl_I = "Lbl" & Ibi_No & "Sya_" & k
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = dic(Lbl_I).Text
                            MRComObject(xlRange, False)
                        Next
                    Else
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 8
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    End If

                    '３－４の表示粋の値を取得
                    For k As Integer = 1 To 4
                        ' San, columns 13 to 16, is written for every band.
                        Dim Cell_k As Integer = k + 12
                        Lbl_I = "Lbl" & Ibi_No & "San_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = dic(Lbl_I).Text
                        MRComObject(xlRange, False)
                    Next

                    '理科（地学）３－４の表示粋の値を取得
                    If TeiTyuKouHantei <> 1 Then
                        ' Rika goes to columns 17 to 20 for every band except 1, and band 1 blanks
                        ' the same columns.
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 16
                            Lbl_I = "Lbl" & Ibi_No & "Rika_" & k
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = dic(Lbl_I).Text
                            MRComObject(xlRange, False)
                        Next
                    Else
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 16
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    End If

                    ' 理科（生物１）３－４の表示粋の値を取得
                    If TeiTyuKouHantei = 1 Then
                        ' Sei, columns 21 to 23, works the other way round: it is written only for
                        ' band 1 and blanked for every other value.
                        For k As Integer = 1 To 3
                            Dim Cell_k As Integer = k + 20
                            Lbl_I = "Lbl" & Ibi_No & "Sei_" & k
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = dic(Lbl_I).Text
                            MRComObject(xlRange, False)
                        Next
                    Else
                        For k As Integer = 1 To 3
                            Dim Cell_k As Integer = k + 20
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    End If

                    '音訓-表記４（音訓）
                    For k As Integer = 1 To 4
                        ' On, columns 24 to 27, is written for every band.
                        Dim Cell_k As Integer = k + 23
                        Lbl_I = "Lbl" & Ibi_No & "On_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = dic(Lbl_I).Text
                        MRComObject(xlRange, False)
                    Next

                    '図形（図形認識）３－４の表示粋の値を取得
                    For k As Integer = 1 To 4
                        ' Zu, columns 28 to 31, is written for every band.
                        Dim Cell_k As Integer = k + 27
                        Lbl_I = "Lbl" & Ibi_No & "Zu_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = dic(Lbl_I).Text
                        MRComObject(xlRange, False)
                    Next

                    '数量　－　１（数量）
                    If TeiTyuKouHantei = 3 Then
                        ' Kate, columns 32 to 35, is written only for band 3. Bands 1 and 2, and
                        ' any other value, blank it.
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 31
                            Lbl_I = "Lbl" & Ibi_No & "Kate_" & k
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = dic(Lbl_I).Text
                            MRComObject(xlRange, False)
                        Next
                    Else
                        For k As Integer = 1 To 4
                            Dim Cell_k As Integer = k + 31
                            xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    End If

                    ' 体育　－　１（体力）
                    Dim j As Integer = 4
                    ' Band 1 has three Tai values: columns 36-38 are written and column 39 is
                    ' blanked. Bands 2 and 3 write 36-39.
                    If TeiTyuKouHantei <> 1 Then
                        j = 4
                    ElseIf TeiTyuKouHantei = 1 Then
                        j = 3
                        xlRange = xlSheet.Cells(Cell_ibi, 39)
                        xlRange.Value = ""
                        MRComObject(xlRange, False)
                    End If
                    ' For band 1 the loop stops at k = 3, so the key Lbl{n}Tai_4 is never read for
                    ' that band.
                    For k As Integer = 1 To j
                        Dim Cell_k As Integer = k + 35
                        Lbl_I = "Lbl" & Ibi_No & "Tai_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        xlRange.Value = dic(Lbl_I).Text
                        MRComObject(xlRange, False)
                    Next

                    '特別活動　－　１（教科判断）
                    For k As Integer = 1 To 4
                        ' On this sheet Toku, columns 40 to 43, comes before Kou. Only a "○" label
                        ' is copied, and anything else writes an empty cell.
                        Dim Cell_k As Integer = k + 39
                        Lbl_I = "Lbl" & Ibi_No & "Toku_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        If dic(Lbl_I).Text = "○" Then
                            xlRange.Value = dic(Lbl_I).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    '総合　－　１（交流）
                    For k As Integer = 1 To 10
                        ' Kou fills columns 44 to 53, the last of the 50 columns the blanking loop
                        ' covers.
                        Dim Cell_k As Integer = k + 43
                        Lbl_I = "Lbl" & Ibi_No & "Kou_" & k
                        xlRange = xlSheet.Cells(Cell_ibi, Cell_k)
                        If dic(Lbl_I).Text = "○" Then
                            xlRange.Value = dic(Lbl_I).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    'プログレスバーの更新
                    If ProgressBar.Value <= 60 Then
                        ' A filled row adds 1 to each bar while that bar is at most 60. Starting
                        ' from 40 after the first sheet, 21 filled rows bring this form's bar to
                        ' 61, and later rows leave it there.
                        ProgressBar.Value = ProgressBar.Value + 1
                        ProgressBar.Refresh()
                    End If
                    If pb.Value <= 60 Then
                        pb.Value = pb.Value + 1
                        pb.Refresh()
                    End If
                    'プログレスバー更新終
                End If
            Next
            '*************************************ラベル分繰り返し終***************************************************

            Select Case TeiTyuKouHantei
                ' After the pupil rows, band 1 also blanks rows 52 to 54 in the same column groups
                ' it blanks per pupil: Sya 9 to 12, Rika 17 to 20 and Kate 32 to 35. These rows
                ' lie below the last pupil row, 49.
                Case 1
                    For RowMei_1 As Integer = 0 To 2
                        ' Column_Ib holds the row and RowCol_Ib the column of Cells(row, column),
                        ' whatever their names say.
                        Dim Column_Ib As Integer = 52 + RowMei_1
                        For ColumnMei_1 As Integer = 0 To 3
                            ' For RowMei_1 = 1 and ColumnMei_1 = 2, this gives Cells(53, 11),
                            ' which is row 53, column K.
                            Dim RowCol_Ib As Integer = 9 + ColumnMei_1
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next
                    For RowMei_2 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + RowMei_2
                        For ColumnMei_2 As Integer = 0 To 3
                            Dim RowCol_Ib As Integer = 17 + ColumnMei_2
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next
                    For RowMei_3 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + RowMei_3
                        For ColumnMei_3 As Integer = 0 To 3
                            Dim RowCol_Ib As Integer = 32 + ColumnMei_3
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next
                    ' Column 35, the last Kate column, is blanked in rows 52 to 54 here as well.
                    For ColumnMei_4 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + ColumnMei_4
                        xlRange = xlSheet.Cells(Column_Ib, 35)
                        xlRange.Value = ""
                        MRComObject(xlRange, False)
                    Next
                    ' This is row 56, column 42, and column 42 holds the third Toku value in the
                    ' remarks layout.
                    xlRange = xlSheet.Cells(56, 42)
                    xlRange.Value = ""
                    MRComObject(xlRange, False)
                ' Band 2 blanks Sei (21 to 23) and Kate (32 to 35) in rows 52 to 54, matching the
                ' groups it blanks per pupil.
                Case 2
                    For RowMei_1 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + RowMei_1
                        For ColumnMei_1 As Integer = 0 To 2
                            Dim RowCol_Ib As Integer = 21 + ColumnMei_1
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next
                    For RowMei_3 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + RowMei_3
                        For ColumnMei_3 As Integer = 0 To 3
                            Dim RowCol_Ib As Integer = 32 + ColumnMei_3
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next

                    ' The exact text "3年生用" in Gak_Nin also blanks the third Toku value on each
                    ' band 2 pupil sheet.
                    If Gak_Nin.Text = "3年生用" Then
                        xlRange = xlSheet.Cells(56, 42)
                        xlRange.Value = ""
                        MRComObject(xlRange, False)
                    End If
                ' Band 3 blanks only Sei, columns 21 to 23, in rows 52 to 54. A band outside 1 to
                ' 3 matches no Case and blanks nothing here.
                Case 3
                    For RowMei_1 As Integer = 0 To 2
                        Dim Column_Ib As Integer = 52 + RowMei_1
                        For ColumnMei_1 As Integer = 0 To 2
                            Dim RowCol_Ib As Integer = 21 + ColumnMei_1
                            xlRange = xlSheet.Cells(Column_Ib, RowCol_Ib)
                            xlRange.Value = ""
                            MRComObject(xlRange, False)
                        Next
                    Next
            End Select

            'オブジェクトの開放
            MRComObject(xlSheet, False)
            MRComObject(exlSheet, False)

            ' Cell is reused below as a worksheet index. Only bands 1, 2 and 3 have a pupil-sheet
            ' branch, so any other value goes straight to the save and leaves the pupil sheets
            ' untouched.
            Dim Cell As Integer

            '以下、ラベルを1つずつ移動
            '***************************追加ファイル作成*****************************************************
            If TeiTyuKouHantei = 1 Then
                '３－４の表示粋の値を取得
                For Ibi_No As Integer = 1 To 40
                    ' Pupil n uses worksheet n + 2 by position, so pupils 1 to 40 need sheets 3 to
                    ' 42. A workbook with fewer sheets throws here and the save is abandoned.
                    Cell = Ibi_No + 2

                    ' Worksheets is indexed by position here, so sheet 3 is used whatever its
                    ' name.
                    exlSheet = _
                    CType(exlBook.Worksheets(Cell), Excel.Worksheet)
                    xlSheet = exlSheet.Cells


                    'シートにフィットさせる
                    If ChBox_PageSet.Checked Then

                        ' Page setup is changed only on pupil sheets 3 to 42, never on the first
                        ' two sheets.
                        With exlSheet.PageSetup
                            ' With Zoom set to False, Excel scales by the sheet's FitToPagesWide
                            ' and FitToPagesTall, which are left as the workbook has them. All
                            ' four margins are 1 cm (about 28.35 points), and header and footer
                            ' margins are 0. When ChBox_PageSet is unchecked, page setup is not
                            ' touched.
                            .Zoom = False
                            .TopMargin = exlApp.CentimetersToPoints(1)
                            .BottomMargin = exlApp.CentimetersToPoints(1)
                            .LeftMargin = exlApp.CentimetersToPoints(1)
                            .RightMargin = exlApp.CentimetersToPoints(1)
                            .HeaderMargin = 0
                            .FooterMargin = 0
                        End With
                    End If

                    ' num1 counts the cells within a group, and num2 is the index of that cell's
                    ' column entry in the array.
                    Dim num1 As Integer
                    Dim Lbl_o, CellName As String

                    '国語・-表記１３（特別活動）
                    For num1 = 1 To 10
                        Dim num2 As Integer
                        ' Each address is built from two consecutive array entries, 2*num1-2 and
                        ' 2*num1-1; for num1 = 3 that is entries 4 and 5. Each array therefore
                        ' needs twice as many entries as its loop count, e.g. 20 for the ten Kou
                        ' cells.
                        num2 = num1 * 2 - 2
                        ' With the default array, num1 = 10 takes entries 18 and 19, "K" and "12",
                        ' which gives K12.
                        CellName = ExcelCellsPathModule.Teig_KouRange_Array(num2) & ExcelCellsPathModule.Teig_KouRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Kou_" & num1
                        ' Range takes the A1-style address built above. Any value loaded by
                        ' CellSetting_Apply is letters followed by digits, so it names one cell.
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        ' dic(...).text is late bound, so the lower-case spelling reaches the same
                        ' Text property.
                        If dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１４（特別の教科 道徳）
                    For num1 = 1 To 2
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Teig_TokuRange_Array has four entries, so this loop stops at num1 = 2,
                        ' writing B13 and C13 by default.
                        CellName = ExcelCellsPathModule.Teig_TokuRange_Array(num2) & ExcelCellsPathModule.Teig_TokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Toku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        If dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next


                    '国語・-表記１５－１１（総合　給食の好き嫌い）
                    Dim Lbl_bi As String
                    ' Toku_4 goes to the single address Teig_Toku3_Range, not to a pair taken from
                    ' an array.
                    Lbl_bi = "Lbl" & Ibi_No & "Toku_4"
                    ' By default this address is D13, directly to the right of the two Toku array
                    ' cells.
                    xlRange = exlSheet.Range(ExcelCellsPathModule.Teig_Toku3_Range)   'セルだけ使う
                    If dic(Lbl_bi).text = "○" Then
                        xlRange.Value = dic(Lbl_bi).Text
                    Else
                        xlRange.Value = ""
                    End If
                    MRComObject(xlRange, False)

                    '５－４の表示粋の値を取得
                    For num1 = 1 To 5
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Koku writes five cells, B3 to F3 by default, with no "○" check, so any
                        ' label text is copied.
                        CellName = ExcelCellsPathModule.Teig_KokuRange_Array(num2) & ExcelCellsPathModule.Teig_KokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Koku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next


                    '国語・-表記１６（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' San goes to row 5 by default, B5 to E5. Band 1 writes no Sya or Rika on
                        ' its pupil sheets.
                        CellName = ExcelCellsPathModule.Teig_SanRange_Array(num2) & ExcelCellsPathModule.Teig_SanRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "San_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１７（プカザット）
                    Dim Lbl_sei As String
                    Dim num6 As Integer
                    ' Sei, three cells from B7 to D7 by default, is written only in this band 1
                    ' branch.
                    For num1 = 1 To 3
                        num6 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Teig_SeiRange_Array(num6) & ExcelCellsPathModule.Teig_SeiRange_Array(num6 + 1)
                        Lbl_sei = "Lbl" & Ibi_No & "Sei_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_sei).Text
                        MRComObject(xlRange, False)
                    Next


                    '国語・-表記１８（ラベル番号4～1まで）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' On goes to row 8 by default.
                        CellName = ExcelCellsPathModule.Teig_OnRange_Array(num2) & ExcelCellsPathModule.Teig_OnRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "On_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    'ラベルの文字をセルに移す
                    '図形１９－１１（内容の備考）
                    Dim Lbl_zu As String
                    Dim num1_1, num3_1 As Integer
                    ' Zu goes to row 9 by default. The counters num1_1 and num3_1 follow the same
                    ' 2*n-2 rule under other names.
                    For num1_1 = 1 To 4
                        num3_1 = num1_1 * 2 - 2
                        CellName = ExcelCellsPathModule.Teig_ZuRange_Array(num3_1) & ExcelCellsPathModule.Teig_ZuRange_Array(num3_1 + 1)
                        Lbl_zu = "Lbl" & Ibi_No & "Zu_" & num1_1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_zu).Text
                        MRComObject(xlRange, False)
                    Next

                    '図形２０－４（理科２－１４）
                    Dim Lbl_Tai As String
                    Dim num1_2, num3_2 As Integer
                    ' Band 1 pupil sheets take three Tai values, matching the three Tai columns it
                    ' writes on the remarks sheet.
                    For num1_2 = 1 To 3
                        num3_2 = num1_2 * 2 - 2
                        CellName = ExcelCellsPathModule.Teig_TaiRange_Array(num3_2) & ExcelCellsPathModule.Teig_TaiRange_Array(num3_2 + 1)
                        Lbl_Tai = "Lbl" & Ibi_No & "Tai_" & num1_2
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_Tai).Text
                        MRComObject(xlRange, False)
                    Next

                    ' The sheet objects go to MRComObject on every pass, because the next pass
                    ' assigns new ones.
                    MRComObject(xlSheet, False)
                    MRComObject(exlSheet, False)
                    'プログレスバーの更新
                    If ProgressBar.Value <= 90 Then
                        ' Each pupil sheet adds 1 while the bar is at most 90. Starting from 61,
                        ' the bar reaches 91 after 30 sheets and stays there until it is set to
                        ' 100.
                        ProgressBar.Value = ProgressBar.Value + 1
                        ProgressBar.Refresh()
                    End If
                    If pb.Value <= 90 Then
                        pb.Value = pb.Value + 1
                        pb.Refresh()
                    End If
                    'プログレスバー更新終
                Next
            ElseIf TeiTyuKouHantei = 2 Then
                '３－４の表示粋の値を取得
                For Ibi_No As Integer = 1 To 40
                    ' Band 2 uses the Chug_ arrays. Unlike band 1, it writes Sya, Rika, four Toku
                    ' and four Tai values, but no Sei or Kate.
                    Cell = Ibi_No + 2

                    ' The sheet lookup is the same as in band 1: pupil n is on worksheet n + 2.
                    exlSheet = _
                    CType(exlBook.Worksheets(Cell), Excel.Worksheet)
                    xlSheet = exlSheet.Cells

                    'シートにフィットさせる
                    If ChBox_PageSet.Checked Then

                        With exlSheet.PageSetup
                            .Zoom = False
                            .TopMargin = exlApp.CentimetersToPoints(1)
                            .BottomMargin = exlApp.CentimetersToPoints(1)
                            .LeftMargin = exlApp.CentimetersToPoints(1)
                            .RightMargin = exlApp.CentimetersToPoints(1)
                            .HeaderMargin = 0
                            .FooterMargin = 0
                        End With
                    End If

                    Dim num1 As Integer
                    Dim Lbl_o, CellName As String


                    '国語・-表記１３（特別活動）
                    For num1 = 1 To 10
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' The Chug_KouRange_Array defaults match the Teig_ ones, B12 to K12.
                        CellName = ExcelCellsPathModule.Chug_KouRange_Array(num2) & ExcelCellsPathModule.Chug_KouRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Kou_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        If dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１４（特別の教科 道徳）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' There are four Toku cells here, B13 to E13 by default, where band 1 has
                        ' two plus D13.
                        CellName = ExcelCellsPathModule.Chug_TokuRange_Array(num2) & ExcelCellsPathModule.Chug_TokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Toku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        ' For "3年生用" the third Toku cell is always blanked, whatever its label
                        ' holds.
                        If num1 = 3 And Gak_Nin.Text = "3年生用" Then
                            xlRange.Value = ""
                        ElseIf dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１５－５（総合　給食の好き嫌い）
                    For num1 = 1 To 5
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Koku writes five cells, B3 to F3 by default.
                        CellName = ExcelCellsPathModule.Chug_KokuRange_Array(num2) & ExcelCellsPathModule.Chug_KokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Koku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１６（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Sya, row 4 by default, is written only by bands 2 and 3.
                        CellName = ExcelCellsPathModule.Chug_SyaRange_Array(num2) & ExcelCellsPathModule.Chug_SyaRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Sya_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１７
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Chug_SanRange_Array(num2) & ExcelCellsPathModule.Chug_SanRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "San_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next


                    '国語・-表記１５－１（総合　給食の好き嫌い）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Rika goes to row 6 by default.
                        CellName = ExcelCellsPathModule.Chug_RikaRange_Array(num2) & ExcelCellsPathModule.Chug_RikaRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Rika_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１８（ラベル番号4～1まで）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' On goes to row 8 by default.
                        CellName = ExcelCellsPathModule.Chug_OnRange_Array(num2) & ExcelCellsPathModule.Chug_OnRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "On_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '図形２０－４（理科２－１４）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Zu goes to row 9 by default.
                        CellName = ExcelCellsPathModule.Chug_ZuRange_Array(num2) & ExcelCellsPathModule.Chug_ZuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Zu_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '総合・-表記１８（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Tai writes four cells, B11 to E11 by default, where band 1 writes only
                        ' three.
                        CellName = ExcelCellsPathModule.Chug_TaiRange_Array(num2) & ExcelCellsPathModule.Chug_TaiRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Tai_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next


                    ' Both sheet objects go to MRComObject before the next pass opens the next
                    ' sheet.
                    MRComObject(xlSheet, False)
                    MRComObject(exlSheet, False)
                    'プログレスバーの更新
                    If ProgressBar.Value <= 90 Then
                        ProgressBar.Value = ProgressBar.Value + 1
                        ProgressBar.Refresh()
                    End If
                    If pb.Value <= 90 Then
                        pb.Value = pb.Value + 1
                        pb.Refresh()
                    End If
                    'プログレスバー更新終
                Next
            ElseIf TeiTyuKouHantei = 3 Then
                ' 備考欄'３－４の表示粋の値を取得
                For Ibi_No As Integer = 1 To 40
                    ' Band 3 uses the Koug_ arrays and is the only band that writes Kate on the
                    ' pupil sheets; it writes no Sei.
                    Cell = Ibi_No + 2

                    ' The lookup is the same as in the other bands: pupil n is on worksheet n + 2.
                    exlSheet = _
                    CType(exlBook.Worksheets(Cell), Excel.Worksheet)
                    xlSheet = exlSheet.Cells

                    'シートにフィットさせる
                    If ChBox_PageSet.Checked Then

                        With exlSheet.PageSetup
                            .Zoom = False
                            .TopMargin = exlApp.CentimetersToPoints(1)
                            .BottomMargin = exlApp.CentimetersToPoints(1)
                            .LeftMargin = exlApp.CentimetersToPoints(1)
                            .RightMargin = exlApp.CentimetersToPoints(1)
                            .HeaderMargin = 0
                            .FooterMargin = 0
                        End With
                    End If

                    Dim num1 As Integer
                    Dim Lbl_o, CellName As String


                    '国語・-表記１３（特別活動）
                    For num1 = 1 To 10
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' The Koug_ defaults use the same rows as the Chug_ ones for Kou, Toku,
                        ' Koku, Sya, San, Rika, On, Zu and Tai.
                        CellName = ExcelCellsPathModule.Koug_KouRange_Array(num2) & ExcelCellsPathModule.Koug_KouRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Kou_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        If dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１４（特別の教科 道徳）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_TokuRange_Array(num2) & ExcelCellsPathModule.Koug_TokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Toku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        If dic(Lbl_o).text = "○" Then
                            xlRange.Value = dic(Lbl_o).Text
                        Else
                            xlRange.Value = ""
                        End If
                        MRComObject(xlRange, False)
                    Next

                    ''国語・-表記１５－５（総合　給食の好き嫌い）
                    For num1 = 1 To 5
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_KokuRange_Array(num2) & ExcelCellsPathModule.Koug_KokuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Koku_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    ''国語・-表記１６（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_SyaRange_Array(num2) & ExcelCellsPathModule.Koug_SyaRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Sya_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '国語・-表記１７
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_SanRange_Array(num2) & ExcelCellsPathModule.Koug_SanRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "San_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next


                    '国語・-表記１５－１（総合　給食の好き嫌い）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_RikaRange_Array(num2) & ExcelCellsPathModule.Koug_RikaRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Rika_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    ''国語・-表記１８（ラベル番号4～1まで）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_OnRange_Array(num2) & ExcelCellsPathModule.Koug_OnRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "On_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '図形２０－４（理科２－１４）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        CellName = ExcelCellsPathModule.Koug_ZuRange_Array(num2) & ExcelCellsPathModule.Koug_ZuRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Zu_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う

                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '数量・-表記１９－１８（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Kate, row 10 by default, appears only in this band 3 branch.
                        CellName = ExcelCellsPathModule.Koug_KateRange_Array(num2) & ExcelCellsPathModule.Koug_KateRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Kate_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    '総合・-表記１８（内容の備考）
                    For num1 = 1 To 4
                        Dim num2 As Integer
                        num2 = num1 * 2 - 2
                        ' Tai goes to row 11 by default, four cells.
                        CellName = ExcelCellsPathModule.Koug_TaiRange_Array(num2) & ExcelCellsPathModule.Koug_TaiRange_Array(num2 + 1)
                        Lbl_o = "Lbl" & Ibi_No & "Tai_" & num1
                        xlRange = exlSheet.Range(CellName)   'セルだけ使う
                        xlRange.Value = dic(Lbl_o).Text
                        MRComObject(xlRange, False)
                    Next

                    MRComObject(xlSheet, False)
                    MRComObject(exlSheet, False)

                    'プログレスバーの更新
                    If ProgressBar.Value <= 90 Then
                        ProgressBar.Value = ProgressBar.Value + 1
                        ProgressBar.Refresh()
                    End If
                    If pb.Value <= 90 Then
                        pb.Value = pb.Value + 1
                        pb.Refresh()
                    End If
                    'プログレスバー更新終

                Next
            End If
            '***************************追加ファイル作成終*******************************************************
            ProgressBar.Value = 100
            ' Both bars are set to 100 here, whatever value the loops reached.
            ProgressBar.Refresh()

            pb.Value = 100
            pb.Refresh()
            ' Alerts are off only around Save and Close, so Excel does not stop on a dialog box.
            ' They are turned back on before Quit.
            exlApp.DisplayAlerts = False

            MRComObject(exlSheet, False)

            ' The workbook is overwritten in place, so the copy made by CreateBackup is the only
            ' earlier state.
            exlBook.Save()
            ' Close follows Save, so there are no unsaved changes left to prompt about.
            exlBook.Close()              'ブックを閉じる
            ' Book and Books go to MRComObject before Quit, and the application object goes last.
            MRComObject(exlBook, False)
            MRComObject(exlBooks, False)
            exlApp.DisplayAlerts = True  'アラート表示を復活
            exlApp.Quit()                'Excelの終了
            MRComObject(exlApp, False)

        Catch ex As Exception   '例外処理
            ' Chr(13) & Chr(10) puts the exception text on its own line, and the same text is
            ' written to Log.txt.
            MsgBox("Error!" & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Exclamation, "Error!")
            ' WriteLog receives the file name and the message with 書込エラー in front of it.
            WriteLog("Log.txt", "書込エラー" & ex.Message)
            Try
                If exlBook IsNot Nothing Then
                    ' Close(False) closes without saving, so cells written before the error are
                    ' discarded and the file keeps whatever was last saved to disk.
                    exlBook.Close(False)
                    MRComObject(exlBook, False)
                End If
            Catch
            End Try
            ' Quit sits in its own Try, so a failed Close still lets Excel be quit.
            Try
                If exlApp IsNot Nothing Then
                    exlApp.Quit()
                    MRComObject(exlApp, False)
                End If
            Catch
            End Try
        Finally
            ' The form's bar is reset to 0 in every case; pb closes with its window.
            ProgressBar.Value = 0
            Me.Cursor = Cursors.Default
            ' The progress window is closed last, so it stays visible until Excel has quit or the
            ' error message has been dismissed.
            Form.Close()
        End Try
    End Sub

End Class
