Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the template at xlFilePath and saves it over itself. TeiChuKouHantei (1, 2 or 3) picks
    ''' the set of named ranges used on the per-student sheets. P gets fixed progress steps from 12
    ''' to 100. The method also reads ZenkiKouki, Exl_Visible and the form controls, and may change
    ''' the term radio buttons.
    ''' </summary>
    Private Sub Btn_Setting_ExcelSave(ByVal xlFilePath As String, ByVal TeiChuKouHantei As Integer, ByVal P As ProgressBar)
        'エクセルシートを開く処理
        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        ' The Workbooks, Workbook, Worksheet and Cells objects each sit in their own variable so
        ' each can be handed to MRComObject by name. Finally reads xlBook and xlBooks, which are
        ' still Nothing if the Try fails before they are assigned. Only xlBook's Nothing case is
        ' tested before Close.
        Dim xlBooks As Microsoft.Office.Interop.Excel.Workbooks
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim xlCells As Microsoft.Office.Interop.Excel.Range
        ' This one local is reused for every single-cell and named-range access in the method. It
        ' shares its name with its type, but every declaration spells the type out in full, so
        ' inside the method the bare name only ever means this variable.
        Dim Range As Microsoft.Office.Interop.Excel.Range

        ' GakNenStr is filled and used only for the grade label on sheet 2. Sheet 1 and the
        ' student sheets write the Tag directly instead.
        Dim GakNenStr As String
        ' Controls are looked up below by names built as strings, so the compiler does not catch a
        ' renamed Txt_NameN or Com_DanJyo_NN control.
        Dim MyControlCollection = CreateControlCollection(Me)

        ' The Excel instance is created before the Try. If it cannot be created, the exception
        ' goes straight to the caller and Finally, with its Close and Quit, never runs.
        xlApp = New Microsoft.Office.Interop.Excel.Application()
        Try
        ' Workbooks is kept in its own variable instead of being chained into Open. That variable
        ' is the one Finally hands to MRComObject after the book is closed.
        xlBooks = xlApp.Workbooks
        ' Open takes the path exactly as given. If Excel cannot open it, the exception is thrown
        ' here and xlBook stays Nothing, so Finally skips Close but still calls Quit on the
        ' instance started above.
        xlBook = xlBooks.Open(xlFilePath)
        ' Worksheets(1) means the first tab in the workbook's order, not a sheet chosen by name.
        ' Moving tabs in the template changes which sheet this index and every later numeric index
        ' reaches.
        xlSheet = xlBook.Worksheets(1)
        ' Visibility is set only after the workbook is open, so with Exl_Visible on the user
        ' watches the cells being filled.
        xlApp.Visible = Exl_Visible

        ' xlCells(row, column) counts from 1 in both places, so xlCells(1, 1) is A1, xlCells(1, 2)
        ' is B1 and xlCells(4, 2) is B4.
        xlCells = xlSheet.Cells
        ' The progress steps are fixed at 12, 26, 37, 50, 75 and 100. Keep them increasing if
        ' steps are added.
        P.Value = 12
        '年度
        Range = xlCells(1, 1)
        ' A1 gets the year exactly as typed. Only the sheets from 3 on wrap it as 平成…年度.
        Range.Value = Txt_Heisei.Text
        ' Each Range goes to MRComObject right after its write and before the variable is reused.
        ' New cell writes should keep that pairing.
        MRComObject(Range, False)

        'シートに前期後期を復活をさせる
        If Rad_Zenki.Checked = True Then
            ' B1 gets the term word. The later If chains test Rad_Zenki first, then Rad_Kouki,
            ' then Rad_Kimatsu, so the button that wins this chain also wins theirs.
            Range = xlCells(1, 2)
            Range.Value = "前期"
            MRComObject(Range, False)
            ' Setting Checked from code raises the radio button's CheckedChanged event whenever
            ' the value really changes. Any handler the form has for it therefore runs in the
            ' middle of this method, while the workbook is open.
            Rad_Kouki.Checked = False
        ElseIf Rad_Kouki.Checked = True Then
            Range = xlCells(1, 2)
            Range.Value = "後期"
            MRComObject(Range, False)
            Rad_Zenki.Checked = False
        ElseIf Rad_Kimatsu.Checked = True Then
            ' For 学年末 the first two term buttons are cleared and Rad_Kimatsu is left as it was.
            Range = xlCells(1, 2)
            Range.Value = "学年末"
            MRComObject(Range, False)
            Rad_Zenki.Checked = False
            Rad_Kouki.Checked = False
        Else
            ' With no term button checked, 前期 is chosen both on the sheet and on the form. Every
            ' later test of Rad_Zenki in this call then sees True.
            Range = xlCells(1, 2)
            Range.Value = "前期"
            MRComObject(Range, False)
            Rad_Zenki.Checked = True
            Rad_Kouki.Checked = False
            Rad_Kimatsu.Checked = False
        End If
        P.Value = 26
        ' C1 gets the grade Tag converted with CStr. This is the only place on sheet 1 where the
        ' grade is written.
        Range = xlCells(1, 3)
        ' GrRad_Gaknen.Tag is read as the grade here, again for the label on sheet 2, and on every
        ' student sheet.
        Range.Value = CStr(GrRad_Gaknen.Tag)
        MRComObject(Range, False)

        ' E1 gets the class number from Num_Kumi as text. D1 is not written and keeps whatever the
        ' template holds.
        Range = xlCells(1, 5)
        Range.Value = CStr(Num_Kumi.Value)
        MRComObject(Range, False)

        Dim Txtcount As Integer
        ' All 40 rows are written even when a name box is blank, so an empty Txt_Name overwrites
        ' the matching cell with empty text. Student n goes to row n + 3: Txt_Name1 lands in B4
        ' and Txt_Name40 in B43.
        For Txtcount = 1 To 40
            Dim xcel_row As Integer = Txtcount + 3
            Dim TxtStr As String

            ' For a loop value of 7 the key is Txt_Name7. The number is not zero-padded, so the
            ' controls for every number from 1 to 40 must be named in that form.
            TxtStr = "Txt_Name" & CStr(Txtcount)
            TxtStr = "Txt_Name" & CStr(Txtcount)

            Range = xlCells(xcel_row, 2)
            Range.Value = MyControlCollection(TxtStr).Text
            MRComObject(Range, False)
        Next Txtcount

        Dim ComboCount As Integer
        ' This loop is separate from the name loop but walks the same 40 rows. Row n therefore
        ' ends up holding both Txt_Name n in column B and Com_DanJyo_N n in column CC.
        For ComboCount = 1 To 40
            Dim xcel_row As Integer = ComboCount + 3
            Dim ComboCountStr As String

            ' For 12 the key is Com_DanJyo_N12, again with no padding, so a box named with a
            ' leading zero would not match.
            ComboCountStr = "Com_DanJyo_N" & CStr(ComboCount)

            ' Column 81 is CC on the same rows 4 to 43. When no item is selected, SelectedItem is
            ' Nothing and no value is written to the cell.
            Range = xlCells(xcel_row, 81)
            Range.Value = MyControlCollection(ComboCountStr).SelectedItem
            MRComObject(Range, False)
        Next ComboCount

        ' Sheet 1's Cells and Worksheet are handed to MRComObject before xlSheet is reassigned to
        ' sheet 2.
        MRComObject(xlCells, False)
        MRComObject(xlSheet, False)

        P.Value = 37
        ' Sheet 2 is also chosen by position. Sheet 1's Cells and Worksheet were handed over just
        ' above, so xlSheet and xlCells now refer only to sheet 2.
        xlSheet = xlBook.Worksheets(2)
        xlCells = xlSheet.Cells
        Dim NameCount As Integer
        ' Only the names are copied to sheet 2. The combo box selections are written to column CC
        ' of sheet 1 and nowhere else.
        For NameCount = 1 To 40
            ' On sheet 2 the list starts six rows lower. Student n goes to row n + 9, so Txt_Name1
            ' lands in B10 and Txt_Name40 in B49.
            Dim xcel_row As Integer = NameCount + 9
            Dim TxtStr As String

            Range = xlCells(xcel_row, 2)
            TxtStr = "Txt_Name" & CStr(NameCount)
            Range.Value = MyControlCollection(TxtStr).Text
            MRComObject(Range, False)

        Next NameCount
        ' In the sheet 2 header, F1 gets the year text as typed and F4 gets the term word.
        Range = xlCells(1, 6)

        ' Here the year text goes in bare, without the 平成…年度 wrapping used on the student sheets.
        Range.Value = Txt_Heisei.Text
        MRComObject(Range, False)

        '２シートクラス
        Range = xlCells(4, 6)
        ' The block for sheet 1 already checks Rad_Zenki when nothing was chosen, so this chain
        ' sees the same term and writes the same word to F4 as to B1.
        If Rad_Zenki.Checked = True Then
            Range.Value = "前期"
            Rad_Kouki.Checked = False
        ElseIf Rad_Kouki.Checked = True Then
            Range.Value = "後期"
            Rad_Zenki.Checked = False
        ElseIf Rad_Kimatsu.Checked = True Then
            Range.Value = "学年末"
        Else
            Range.Value = "前期"
            Rad_Zenki.Checked = True
            Rad_Kouki.Checked = False
            Rad_Kimatsu.Checked = False
        End If

        ' The F4 Range is handed over once after the chain, not inside each branch as in the B1
        ' chain, because all four branches write to the same Range.
        MRComObject(Range, False)

        ' ProgressBar.Value throws ArgumentOutOfRangeException for a value outside Minimum to
        ' Maximum. The bar passed in must therefore allow every step from 12 up to 100.
        P.Value = 50

        ' For example, a Tag of 2 gives 第2学年 in AG4.
        GakNenStr = "第" & CStr(GrRad_Gaknen.Tag) & "学年"

        ' Column 33 is AG.
        Range = xlCells(4, 33)
        Range.Value = GakNenStr
        MRComObject(Range, False)

        Range = xlCells(4, 36)
        ' For example, Num_Kumi at 3 gives 3組 in AJ4. AQ4 then gets TxtTannin.Text as typed.
        Range.Value = Num_Kumi.Value & "組"
        MRComObject(Range, False)

        Range = xlCells(4, 43)
        Range.Value = TxtTannin.Text
        MRComObject(Range, False)
        ' Sheet 2's Cells go to MRComObject here, but xlSheet still holds sheet 2. It is handed
        ' over at the start of the first student-sheet pass, or after the Select when
        ' TeiChuKouHantei is outside 1 to 3, or near the end when ZenkiKouki is 3.
        MRComObject(xlCells, False)


        '2シートまで保存
        '中高判定
        '中高混合クラス用
        If Not ZenkiKouki = 3 Then
            ' 1 uses the Teig_ range constants, 2 uses Chug_ and 3 uses Koug_. Any other value
            ' writes nothing to sheets 3 to 42 here. The Select in the count copy uses the same
            ' mapping, so the two must change together.
            Select Case TeiChuKouHantei
                Case 1
                    '3シート以降
                    Dim TeiCount As Integer
                    ' Each pass opens one student sheet and, if ChBox_PageSet is checked, resets
                    ' its page setup. It then writes six values through named-range constants: the
                    ' wrapped year, the term, the grade, the class, the student number and the
                    ' name.
                    For TeiCount = 1 To 40
                        '3シート以降
                        Dim TeiSheetNo As Integer = TeiCount + 2
                        ' Student n is on sheet n + 2, so student 1 is sheet 3 and student 40 is
                        ' sheet 42. The workbook needs at least 42 sheets whenever this branch
                        ' runs.
                        MRComObject(xlSheet, False)
                        xlSheet = xlBook.Worksheets(TeiSheetNo)
                        ' On the student sheets every write goes through xlSheet.Range with a
                        ' named constant. xlCells is only fetched here and handed back at the end
                        ' of the pass.
                        xlCells = xlSheet.Cells
                        ' The check box is read again on every pass, so all 40 student sheets get
                        ' the same setup. Sheets 1 and 2 never get this page setup change.
                        If ChBox_PageSet.Checked = True Then
                            ' Zoom = False makes Excel scale by the FitToPages settings in the
                            ' template instead of a percentage. All four page margins become 1 cm
                            ' (about 28.35 points), and the header and footer margins become 0.
                            ' Without ChBox_PageSet, the template's page setup is left as it is.
                            xlSheet.PageSetup.Zoom = False
                            xlSheet.PageSetup.TopMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.BottomMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.LeftMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.RightMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.HeaderMargin = 0
                            xlSheet.PageSetup.FooterMargin = 0
                        End If
                        '年
                        Range = xlSheet.Range(Teig_NenCell_Range)
                        ' For example, Txt_Heisei holding 30 gives 平成30年度.
                        Range.Value = "平成" & Txt_Heisei.Text & "年度"
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Teig_GakkiCell_Range)
                        ' With Rad_Kimatsu checked, neither branch runs and the term cell on each
                        ' student sheet keeps whatever the template holds. 学年末 is written only on
                        ' sheets 1 and 2.
                        If Rad_Zenki.Checked = True Then
                            Range.Value = "前期"
                        ElseIf Rad_Kouki.Checked = True Then
                            Range.Value = "後期"
                        End If
                        MRComObject(Range, False)

                        ' The Tag goes in as it stands, without the CStr used for C1 on sheet 1.
                        ' The cell receives whatever type the Tag holds.
                        Range = xlSheet.Range(Teig_GaknenCell_Range)
                        Range.Value = GrRad_Gaknen.Tag
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Teig_KumiCell_Range)
                        Range.Value = CStr(Num_Kumi.Value)
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Teig_SyubanCell_Range)
                        ' The number written is the loop index, so it always equals the sheet
                        ' index minus 2 and follows the order of the name boxes.
                        Range.Value = CStr(TeiCount)
                        MRComObject(Range, False)

                        Dim TeiTxtNameStr As String
                        ' This uses the same unpadded key form as sheets 1 and 2. Student 40 reads
                        ' Txt_Name40, and that name lands on sheet 42.
                        TeiTxtNameStr = "Txt_Name" & CStr(TeiCount)
                        ' The name comes from the same Txt_NameN box used for row n + 3 on sheet 1
                        ' and row n + 9 on sheet 2, so all three places stay in step.
                        Range = xlSheet.Range(Teig_NameCell_Range)
                        Range.Value = MyControlCollection(TeiTxtNameStr).Text
                        MRComObject(Range, False)
                        ' Cells go to MRComObject at the end of the pass. The Worksheet goes at
                        ' the start of the next pass, before xlSheet is reassigned. The last
                        ' sheet's Worksheet is handed over after End Select.
                        MRComObject(xlCells, False)
                        '定時制別シート
                    Next TeiCount
                ' Case 2 repeats Case 1 step for step with the Chug_ constants. Only the named
                ' ranges differ, so any change to the header steps has to be made in all three
                ' cases to keep the sheets alike.
                Case 2
                    Dim ChugkCount As Integer
                    ' Same 1 to 40 loop and same sheet n + 2 mapping as Case 1, so this branch
                    ' also needs sheets 3 to 42.
                    For ChugkCount = 1 To 40
                        Dim ChugSheetNo As Integer = ChugkCount + 2
                        MRComObject(xlSheet, False)
                        xlSheet = xlBook.Worksheets(ChugSheetNo)
                        xlCells = xlSheet.Cells

                        ' Same page setup as in Case 1: FitToPages scaling, 1 cm page margins, and
                        ' zero header and footer margins.
                        If ChBox_PageSet.Checked = True Then
                            xlSheet.PageSetup.Zoom = False
                            xlSheet.PageSetup.TopMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.BottomMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.LeftMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.RightMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.HeaderMargin = 0
                            xlSheet.PageSetup.FooterMargin = 0
                        End If
                        '年
                        Range = xlSheet.Range(Chug_NenCell_Range)
                        ' Same year wrapping as Case 1: 30 gives 平成30年度 in Chug_NenCell_Range.
                        Range.Value = "平成" & Txt_Heisei.Text & "年度"
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Chug_GakkiCell_Range)
                        ' As with the Teig_ sheets, the term cell is left untouched when
                        ' Rad_Kimatsu is checked.
                        If Rad_Zenki.Checked = True Then
                            Range.Value = "前期"
                        ElseIf Rad_Kouki.Checked = True Then
                            Range.Value = "後期"
                        End If
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Chug_GaknenCell_Range)
                        ' As in Case 1, the Tag is written without CStr.
                        Range.Value = GrRad_Gaknen.Tag
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Chug_KumiCell_Range)
                        Range.Value = CStr(Num_Kumi.Value)
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Chug_SyubanCell_Range)
                        ' The student number is the loop index, so sheet 5 gets 3 and sheet 42
                        ' gets 40.
                        Range.Value = CStr(ChugkCount)
                        MRComObject(Range, False)

                        Dim ChugGTxtNameStr As String
                        ChugGTxtNameStr = "Txt_Name" & CStr(ChugkCount)
                        Range = xlSheet.Range(Chug_NameCell_Range)
                        ' The name is read from the same Txt_NameN box that fills row n + 3 on
                        ' sheet 1 and row n + 9 on sheet 2.
                        Range.Value = MyControlCollection(ChugGTxtNameStr).Text
                        MRComObject(Range, False)
                        MRComObject(xlCells, False)
                    Next ChugkCount
                ' Case 3 runs the same steps as the other two cases against the Koug_ constants.
                Case 3
                    Dim KuogkCount As Integer
                    For KuogkCount = 1 To 40
                        Dim KougSheetNo As Integer = KuogkCount + 2
                        MRComObject(xlSheet, False)
                        ' Sheet KuogkCount + 2, so the first pass hands over sheet 2 just above
                        ' and then opens sheet 3.
                        xlSheet = xlBook.Worksheets(KougSheetNo)
                        xlCells = xlSheet.Cells
                        If ChBox_PageSet.Checked = True Then
                            xlSheet.PageSetup.Zoom = False
                            xlSheet.PageSetup.TopMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.BottomMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.LeftMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.RightMargin = xlApp.CentimetersToPoints(1)
                            xlSheet.PageSetup.HeaderMargin = 0
                            xlSheet.PageSetup.FooterMargin = 0
                        End If
                        '年
                        Range = xlSheet.Range(Koug_NenCell_Range)
                        ' Same wrapping as the other cases, written to Koug_NenCell_Range.
                        Range.Value = "平成" & Txt_Heisei.Text & "年度"
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Koug_GakkiCell_Range)
                        ' As with the Teig_ sheets, the term cell is left untouched when
                        ' Rad_Kimatsu is checked.
                        If Rad_Zenki.Checked = True Then
                            Range.Value = "前期"
                        ElseIf Rad_Kouki.Checked = True Then
                            Range.Value = "後期"
                        End If
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Koug_GaknenCell_Range)
                        ' The Tag is again written without CStr.
                        Range.Value = GrRad_Gaknen.Tag
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Koug_KumiCell_Range)
                        Range.Value = CStr(Num_Kumi.Value)
                        MRComObject(Range, False)

                        Range = xlSheet.Range(Koug_SyubanCell_Range)
                        ' The loop index becomes the student number, matching the sheet index
                        ' minus 2.
                        Range.Value = CStr(KuogkCount)
                        MRComObject(Range, False)

                        Dim KoubGTxtNameStr As String
                        KoubGTxtNameStr = "Txt_Name" & CStr(KuogkCount)
                        Range = xlSheet.Range(Koug_NameCell_Range)
                        ' The name comes from the same Txt_NameN box as in the other cases.
                        Range.Value = MyControlCollection(KoubGTxtNameStr).Text
                        MRComObject(Range, False)
                        MRComObject(xlCells, False)
                    Next KuogkCount
            End Select
            ' After a Case has run, xlSheet here is sheet 42, and its Cells were handed over on
            ' the last pass. With TeiChuKouHantei outside 1 to 3, xlSheet is still sheet 2.
            MRComObject(xlSheet, False)

            'セキチュクラス
            P.Value = 75
            ' CheckBox1 controls only the copy of monthly counts. Names and headers on sheets 3 to
            ' 42 are written whether or not it is checked.
            If CheckBox1.Checked Then
                ' Each of the 40 passes reads one row of sheet 1 and writes it to one student
                ' sheet. Sheet 1 is fetched again on every pass, 40 times in all.
                Dim Sekichuk As Integer
                ' The student numbering matches the header loops above, so pass n reads the row
                ' that holds Txt_Name n and writes to the sheet that got that name.
                For Sekichuk = 1 To 40
                    ' Sheet 1 holds 24 values per student, read in column order. Column 57 (BE)
                    ' goes into NissyyTeiStart, 58 to 62 into NissJyugyo5 to 9, 63 to 68 into
                    ' NissSyutei4 to 9, 69 to 74 into NissKesseki4 to 9, and 75 to 80 (CB) into
                    ' NissSyusseki4 to 9.
                    Dim NissyyTeiStart, NissJyugyo5, NissJyugyo6, NissJyugyo7, NissJyugyo8, NissJyugyo9, NissSyutei4, NissSyutei5, NissSyutei6, NissSyutei7, NissSyutei8, NissSyutei9, NissKesseki4, NissKesseki5, NissKesseki6, NissKesseki7, NissKesseki8, NissKesseki9 As String
                    Dim NissSyusseki4 As String
                    Dim NissSyusseki5, NissSyusseki6, NissSyusseki7, NissSyusseki8, NissSyusseki9 As String

                    ' All 24 values are read from sheet 1 before xlSheet switches to the student
                    ' sheet, because the same xlSheet and xlCells variables are reused for the
                    ' writes. This method never writes columns 57 to 80, so they come from the
                    ' workbook as it was opened.
                    xlSheet = xlBook.Worksheets(1)
                    xlCells = xlSheet.Cells
                    ' This is the same row as the student's name on sheet 1: student 1 reads row 4
                    ' and student 40 reads row 43.
                    Dim I As Integer = Sekichuk + 3

                    Range = xlCells(I, 57)
                    ' The values are kept in String variables, so a number read from a cell is
                    ' converted to text before it is written to the student sheet.
                    NissyyTeiStart = Range.Value
                    MRComObject(Range, False)

                    ' Column 58 is BF, the first of the five values that follow the starting value
                    ' in this group.
                    Range = xlCells(I, 58)

                    NissJyugyo5 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 59)
                    NissJyugyo6 = Range.Value
                    MRComObject(Range, False)


                    Range = xlCells(I, 60)
                    NissJyugyo7 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 61)
                    NissJyugyo8 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 62)
                    NissJyugyo9 = Range.Value
                    MRComObject(Range, False)

                    ' Column 63 (BK) starts the second group of six. The groups are read in the
                    ' same order in which they are written below.
                    Range = xlCells(I, 63)
                    NissSyutei4 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 64)
                    NissSyutei5 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 65)
                    NissSyutei6 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 66)
                    NissSyutei7 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 67)
                    NissSyutei8 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 68)
                    NissSyutei9 = Range.Value
                    MRComObject(Range, False)

                    ' Column 69 (BQ) starts the third group of six.
                    Range = xlCells(I, 69)
                    NissKesseki4 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 70)
                    NissKesseki5 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 71)
                    NissKesseki6 = Range.Value
                    MRComObject(Range, False)


                    Range = xlCells(I, 72)
                    NissKesseki7 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 73)
                    NissKesseki8 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 74)
                    NissKesseki9 = Range.Value
                    MRComObject(Range, False)

                    ' Column 75 (BW) starts the last group of six, which ends at CB.
                    Range = xlCells(I, 75)
                    NissSyusseki4 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 76)
                    NissSyusseki5 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 77)
                    NissSyusseki6 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 78)
                    NissSyusseki7 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 79)
                    NissSyusseki8 = Range.Value
                    MRComObject(Range, False)

                    Range = xlCells(I, 80)
                    NissSyusseki9 = Range.Value
                    MRComObject(Range, False)

                    ' After the reads, sheet 1's Cells and Worksheet go to MRComObject, and the
                    ' same variables then take the student sheet. Sheet 1 is fetched again on the
                    ' next pass.
                    MRComObject(xlCells, False)

                    ' Sheet 1's Worksheet goes here, so xlSheet is free for the student sheet
                    ' fetched below.
                    MRComObject(xlSheet, False)


                    ' SheetNo uses the same n + 2 mapping as the header loops, so student 1's
                    ' counts land on sheet 3, the sheet that got Txt_Name1.
                    Dim SheetNo As Integer = Sekichuk + 2
                    ' The student sheet is fetched even when TeiChuKouHantei is outside 1 to 3 and
                    ' nothing is written to it, so sheets 3 to 42 must still exist.
                    xlSheet = xlBook.Worksheets(SheetNo)
                    ' As in the header loops, xlCells for the student sheet is fetched only so it
                    ' can be handed over at the end of the pass. The writes use named ranges.
                    xlCells = xlSheet.Cells
                    ' This Select uses the same case-to-prefix mapping as the header Select: 1 for
                    ' Teig_, 2 for Chug_ and 3 for Koug_.
                    Select Case TeiChuKouHantei
                        Case 1
                            ' Only ZenkiKouki = 1 fills the month 4 to 9 ranges. Every other value
                            ' that reaches here fills the month 10 to 3 ranges. The term radio
                            ' buttons do not choose this branch.
                            If ZenkiKouki = 1 Then

                                '1学期
                                Range = xlSheet.Range(Teig_NissJyugyo4_Range)
                                ' Under ZenkiKouki 1, the six columns of each group map in order
                                ' to months 4 to 9. Column 57 goes to the month 4 range, 58 to
                                ' month 5, and so on up to 62 for month 9.
                                Range.Value = NissyyTeiStart
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Teig_NissJyugyo5_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo6_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Teig_NissJyugyo7_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo8_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo9_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                ' The second group, columns 63 to 68, fills the Syutei ranges for
                                ' months 4 to 9 in the same order.
                                Range = xlSheet.Range(Teig_NissSyutei4_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Teig_NissSyutei5_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei6_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei7_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei8_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei9_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)

                                ' The third group, columns 69 to 74, fills the Kesseki ranges for
                                ' months 4 to 9.
                                Range = xlSheet.Range(Teig_NissKesseki4_Range)
                                Range.Value = NissKesseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki5_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki6_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki7_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki8_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki9_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)


                                ' The last group, columns 75 to 80, fills the Syusseki ranges for
                                ' months 4 to 9.
                                Range = xlSheet.Range(Teig_NissSyusseki4_Range)
                                Range.Value = NissSyusseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki5_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki6_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki7_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki8_Range)
                                Range.Value = NissSyusseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki9_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)

                            Else
                                '学期＆表敷ページ
                                '2学期
                                Range = xlSheet.Range(Teig_NissJyugyo10_Range)
                                ' Otherwise the same six columns fill months 10, 11, 12, 1, 2 and
                                ' 3 in that order. For example, the value read from BH (column 60)
                                ' goes to Teig_NissJyugyo1_Range, not to a month 7 range.
                                Range.Value = NissyyTeiStart
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo11_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo12_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo1_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo2_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissJyugyo3_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                ' The second group maps the same way: column 63 goes to month 10,
                                ' and column 68 goes to month 3.
                                Range = xlSheet.Range(Teig_NissSyutei10_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei11_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei12_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei1_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei2_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyutei3_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)

                                ' The third group: column 69 goes to month 10, and column 74 goes
                                ' to month 3.
                                Range = xlSheet.Range(Teig_NissKesseki10_Range)
                                Range.Value = NissKesseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki11_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki12_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki1_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki2_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissKesseki3_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)

                                ' The last group: column 75 goes to month 10, and column 80 goes
                                ' to month 3.
                                Range = xlSheet.Range(Teig_NissSyusseki10_Range)
                                Range.Value = NissSyusseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki11_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki12_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki1_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki2_Range)
                                Range.Value = NissSyusseki8

                                MRComObject(Range, False)

                                Range = xlSheet.Range(Teig_NissSyusseki3_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)

                            End If
                        Case 2
                            ' The same ZenkiKouki test as in Case 1 picks the month set for the
                            ' Chug_ sheets. Only 1 selects months 4 to 9.
                            If ZenkiKouki = 1 Then
                                '1学期
                                Range = xlSheet.Range(Chug_NissJyugyo4_Range)
                                ' Column 57's value goes to the month 4 range, as in Case 1.
                                Range.Value = NissyyTeiStart

                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo5_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo6_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo7_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo8_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo9_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei4_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei5_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei6_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei7_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei8_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei9_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki4_Range)
                                Range.Value = NissKesseki4

                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki5_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki6_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki7_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki8_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki9_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki4_Range)
                                Range.Value = NissSyusseki4

                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki5_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki6_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki7_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki8_Range)
                                Range.Value = NissSyusseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki9_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)
                            Else
                                '学期＆表敷ページ
                                '2学期
                                Range = xlSheet.Range(Chug_NissJyugyo10_Range)
                                ' As in Case 1, column 57 goes to month 10, and column 60 goes to
                                ' the month 1 range.
                                Range.Value = NissyyTeiStart
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo11_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo12_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo1_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo2_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissJyugyo3_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei10_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei11_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei12_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei1_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei2_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyutei3_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki10_Range)
                                Range.Value = NissKesseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki11_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki12_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki1_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki2_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissKesseki3_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki10_Range)
                                Range.Value = NissSyusseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki11_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki12_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki1_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki2_Range)
                                Range.Value = NissSyusseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Chug_NissSyusseki3_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)

                            End If
                        Case 3
                            ' The same ZenkiKouki test picks the month set for the Koug_ sheets.
                            If ZenkiKouki = 1 Then
                                '1学期
                                Range = xlSheet.Range(Koug_NissJyugyo4_Range)
                                Range.Value = NissyyTeiStart
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo5_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo6_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo7_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo8_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo9_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei4_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Koug_NissSyutei5_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei6_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei7_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei8_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei9_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Koug_NissKesseki4_Range)
                                Range.Value = NissKesseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki5_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki6_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Koug_NissKesseki7_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki8_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki9_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)


                                Range = xlSheet.Range(Koug_NissSyusseki4_Range)
                                Range.Value = NissSyusseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki5_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki6_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki7_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki8_Range)
                                Range.Value = NissSyusseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki9_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)
                            Else
                                '学期＆表敷ページ
                                '2学期
                                Range = xlSheet.Range(Koug_NissJyugyo10_Range)
                                ' Column 57 goes to month 10 here as well, and the remaining
                                ' columns follow the order 11, 12, 1, 2, 3.
                                Range.Value = NissyyTeiStart
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo11_Range)
                                Range.Value = NissJyugyo5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo12_Range)
                                Range.Value = NissJyugyo6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo1_Range)
                                Range.Value = NissJyugyo7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo2_Range)
                                Range.Value = NissJyugyo8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissJyugyo3_Range)
                                Range.Value = NissJyugyo9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei10_Range)
                                Range.Value = NissSyutei4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei11_Range)
                                Range.Value = NissSyutei5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei12_Range)
                                Range.Value = NissSyutei6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei1_Range)
                                Range.Value = NissSyutei7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei2_Range)
                                Range.Value = NissSyutei8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyutei3_Range)
                                Range.Value = NissSyutei9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki10_Range)
                                Range.Value = NissKesseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki11_Range)
                                Range.Value = NissKesseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki12_Range)
                                Range.Value = NissKesseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki1_Range)
                                Range.Value = NissKesseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki2_Range)
                                Range.Value = NissKesseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissKesseki3_Range)
                                Range.Value = NissKesseki9
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki10_Range)
                                Range.Value = NissSyusseki4
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki11_Range)
                                Range.Value = NissSyusseki5
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki12_Range)
                                Range.Value = NissSyusseki6
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki1_Range)
                                Range.Value = NissSyusseki7
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki2_Range)
                                Range.Value = NissSyusseki8
                                MRComObject(Range, False)

                                Range = xlSheet.Range(Koug_NissSyusseki3_Range)
                                Range.Value = NissSyusseki9
                                MRComObject(Range, False)

                            End If

                    End Select

                    ' The student sheet's Cells and Worksheet are handed over at the end of every
                    ' pass, before the next pass fetches sheet 1 again.
                    MRComObject(xlCells, False)
                    ' After the 40th pass, xlSheet still names sheet 42, and that is the value the
                    ' statement after P.Refresh receives.
                    MRComObject(xlSheet, False)

                Next Sekichuk
            End If
        End If

        '後処理
        '保存される。
        P.Value = 100
        ' Refresh makes the bar repaint at 100 at once, because the UI thread is busy inside this
        ' method and would not redraw on its own.
        P.Refresh()
        ' When ZenkiKouki is 3, xlSheet still holds sheet 2 at this point, since the branches that
        ' hand it over were skipped. On the other paths it holds the last sheet the method
        ' reached.
        MRComObject(xlSheet, False)
        ' Alerts stay off only across Save and Close, so no prompt can stop the run while the user
        ' is not watching Excel. They are turned back on before the objects are handed to
        ' MRComObject.
        xlApp.DisplayAlerts = False

        ' Save writes back into the same file opened from xlFilePath, so the template passed in is
        ' overwritten in place rather than saved under a new name.
        xlBook.Save()

        Finally
        ' Close runs whether the Try finished or threw. After a failure before Save, nothing has
        ' been written to the file, because Close(False) drops every unsaved edit and leaves the
        ' template as it was on disk.
        If xlBook IsNot Nothing Then
            ' Alerts are switched off again here because a failure before the same setting in the
            ' Try would leave them on. This way Close runs with alerts off on every path.
            xlApp.DisplayAlerts = False
            xlBook.Close(False)
        End If

        ' This setting applies only to the instance started at the top, which quits a few
        ' statements later.
        xlApp.DisplayAlerts = True

        ' The Workbook and Workbooks objects go to MRComObject after Close and before Quit. The
        ' Application object goes last, after Quit.
        MRComObject(xlBook, False)
        ' The Workbooks collection is handed over after the Workbook it opened.
        MRComObject(xlBooks, False)

        ' Quit ends the instance created at the top. The book is already closed, so no save prompt
        ' is left to block it. With no Catch, an exception from the Try continues to the caller
        ' once this Finally has finished.
        xlApp.Quit()
        ' The Application object goes to MRComObject only after Quit, so xlApp is not used again
        ' after this call.
        MRComObject(xlApp, False)
        End Try

    End Sub

End Class
