' Turns a class's per-subject A/B/C marks from an Excel workbook into 1–3 bands and a weighted
' total, writes the bands into a grade workbook, and prints ranking cards for class grouping.
' Opening a file only records its path in Lbl_FilePath and enables the two action buttons.
' Btn_Hyotei_Click then reads that workbook through Excel interop into DataGridView1 and the
' header fields, and, once every row has been read, calls Hyoutei_Exl_Save to copy them into
' 評定.xls beside the executable. Btn_Class_Click sorts the same grid and drives PrintDocument1,
' whose PrintPage handler lays out four cards per landscape page and keeps its place in the
' CurrentPage, SeitoNum and JyunDanJyo fields between calls. The grid's column order, fixed by the
' array each read adds, is what the read, write-out and print steps share; the workbook, sheet,
' collection and application objects are released through MRComObject after each read or write.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Ex = Microsoft.Office.Interop.Excel

Public Class Form1

#Region "宣言部"
#Region "定数"
    ''' <summary>
    ''' Titles the form, its status bar, most dialogs and the print job's document name; Form1_Load
    ''' appends App_Ver to it for the caption.
    ''' </summary>
    Const App_Name As String = "評定作成＆クラス分け補助"
    Const App_Ver As String = "Ver 1.00"
    Const CREATOR As String = "Selladex System Planning"
    Const LAST_UPDATE As String = "2011/01/23"
    ''' <summary>
    ''' Workbook name looked up in the application's startup folder. Hyoutei_Exl_Save rebuilds it
    ''' from the embedded 評定 resource when it is missing and otherwise saves into the existing file,
    ''' so each write-out overwrites the same cells the previous one filled.
    ''' </summary>
    Const HYOUTEI_EXL_FILE As String = "評定.xls"
#End Region

#Region "変数"
    ''' <summary>
    ''' Nendo, Gakki, Gakunen and Kumi are set from cells A1, B1, C1 and E1 of the read workbook's
    ''' first sheet, and Tannin from AQ4 of its second. Hyoutei_Exl_Save writes them back into the
    ''' output header, so it has to run after a read. Gakunen also decides whether 家庭科 counts toward
    ''' the total.
    ''' </summary>
    Private Nendo As String = "" '年度
    Private Gakki As String = "" '学期
    Private Gakunen As String = "" '学年
    Private Kumi As String = "" '組
    Private Tannin As String = "" '担任の先生
    '印刷関連
    Private CurrentPage As Integer = 0 'Page
    ''' <summary>
    ''' SeitoNum is the 1-based grid row of the card being drawn. PrintPage advances it once per
    ''' card, not once per page, and it returns to 0 with CurrentPage when the last row is drawn, so
    ''' the next job starts again from the first row.
    ''' </summary>
    Private SeitoNum As Integer = 0 '生徒人数
    ''' <summary>
    ''' Rank printed on the cards; PrintPage restarts it at 1 on a 女 to 男 change, and it is reset with
    ''' CurrentPage and SeitoNum at each job's start and end.
    ''' </summary>
    Private JyunDanJyo As Integer = 0 '順位
#End Region
#End Region

#Region "関数領域"

#Region "ファイルを開く"
    ''' <summary>
    ''' Only records the chosen path in Lbl_FilePath, which is where Btn_Hyotei_Click later reads it
    ''' from; the file itself is not opened here. Cancelling leaves the previous path and button
    ''' state as they were.
    ''' </summary>
    Private Sub Btn_Open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Open.Click
        With OpenFileDialog1
            '初期表示フォルダを設定
            .InitialDirectory = Application.StartupPath
            'ダイアログを表示する
            If .ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                'OKボタンがクリックされたとき、選択されたファイル名を表示する
                Lbl_FilePath.Text = .FileName
                ' Both actions unlock together, so Btn_Class can be pressed before any read has
                ' filled the grid. With an empty grid, PrintPage draws nothing and the job ends
                ' after a single blank page.
                Btn_Hyotei.Enabled = True
                Btn_Class.Enabled = True
            End If
        End With
    End Sub
#End Region

#Region "評定データ書出"
    ''' <summary>
    ''' Releases the runtime wrapper of a COM object and clears the caller's variable. Because
    ''' objCom is ByRef, the Finally sets the caller's own variable to Nothing even when the release
    ''' throws, and the IsNot Nothing checks in the callers' cleanup rely on that to skip objects
    ''' already released. Nothing returns at once, and a non-COM object is only cleared. Every call
    ''' in this class uses the default force value, so each call drops one reference.
    ''' </summary>
    Public Shared Sub MRComObject(Of T As Class)(ByRef objCom As T, Optional ByVal force As Boolean = False)
        If objCom Is Nothing Then
            Return
        End If

        Try
            If Marshal.IsComObject(objCom) Then
                '強制解放
                If (force) Then
                    ' FinalReleaseComObject drops the wrapper's reference count to zero at once,
                    ' whereas the Else branch decrements it by one and returns the count that
                    ' remains.
                    Marshal.FinalReleaseComObject(objCom)
                Else
                    '参照が０になったら解放
                    Dim refCount As Integer = Marshal.ReleaseComObject(objCom)
                End If
            End If
        Finally
            objCom = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Writes the header fields and, for each grid row, the name and eight subject bands into
    ''' 評定.xls, then saves, closes and quits Excel. It reads only DataGridView1 and the shared
    ''' header fields, so it relies on a completed Btn_Hyotei_Click read. It shows no error dialog
    ''' itself: an exception propagates to the caller after the Finally has closed the workbook
    ''' unsaved and quit Excel.
    ''' </summary>
    Private Sub Hyoutei_Exl_Save()
        With ProgressBar1
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            '進行状況表示ラベルの表示
            Lbl_Prog.Text = "進行状況：評定データ書出中…"
            'Excelファイル読み込み
            Dim Excel_Path As String = Application.StartupPath & "\" & HYOUTEI_EXL_FILE '読み込むデータファイル名
            Dim TempPath As String
            ' A missing output workbook is rebuilt from the embedded resource bytes by writing
            ' them to a temporary .xls and copying that into the startup folder. An existing file
            ' is reused with whatever it already holds.
            If Not File.Exists(Excel_Path) Then
                TempPath = Path.GetTempFileName & ".xls"
                File.WriteAllBytes(TempPath, My.Resources.評定)
                File.Copy(TempPath, Excel_Path)
                File.Delete(TempPath)
                ' GetTempFileName already created an empty file under the name without the
                ' appended .xls. ChangeExtension with Nothing strips the .xls again, so this call
                ' deletes that empty placeholder, while the call before it deletes the written
                ' copy.
                File.Delete(Path.ChangeExtension(TempPath, Nothing))
            End If
            .Value = 3
            .Refresh()
            'オブジェクト変数宣言
            Dim oApp As New Ex.Application
            Dim oBooks As Ex.Workbooks
            Dim oBook As Ex.Workbook = Nothing
            Dim oSheet As Ex.Worksheet
            Dim i As Integer
            Dim Row As Integer

            ' oApp is created by its declaration, before this Try, so the Finally also covers a
            ' failure in Open or in any cell write and quits the Excel instance that was started.
            Try
            oBooks = oApp.Workbooks

            oBook = oBooks.Open(Excel_Path)

            ' Only the first worksheet of the output workbook is filled: the header goes into A3,
            ' I5, E8 and M5, and the pupil rows start at row 13.
            oSheet = oBook.Worksheets(1)
            oApp.Visible = False

            ' The header text is built around Nendo, Gakunen and Kumi exactly as they were read
            ' from A1, C1 and E1 of the source. Gakki and Tannin are written as they are.
            .Value = 10
            .Refresh()

            '年度書込
            oSheet.Range("A3").Value = "平成　" & Nendo & "　年度"

            '学年・組
            oSheet.Range("I5").Value = "第　" & Gakunen & "学年　" & Kumi & "組"

            '学期
            oSheet.Range("E8").Value = Gakki

            '担任
            oSheet.Range("M5").Value = Tannin

            .Value = 5
            .Refresh()

            'DataGridViewよりデータ取得
            For i = 1 To DataGridView1.RowCount
                ' Sheet rows start at 13, so the first grid row (i = 1) goes to row 13 and a
                ' 35-row grid ends at row 47. Rows below the last one written keep whatever the
                ' file already had.
                Row = 12 + i

                ' Column A is numbered 1, 2, 3 from the loop rather than copied from grid column
                ' 0, which keeps the source sheet position. A source whose third row had no name
                ' gives grid numbers 1, 2, 4 but sheet numbers 1, 2, 3.
                oSheet.Range("A" & Row).Value = i        '出席番号
                oSheet.Range("B" & Row).Value = DataGridView1.Rows(i - 1).Cells(1).Value  '名前
                ' Grid columns 5, 7, … 19 hold the 1–3 bands, and 家庭科 may be 0. The even columns
                ' with the raw comma-joined marks are not written to the output.
                oSheet.Range("E" & Row).Value = DataGridView1.Rows(i - 1).Cells(5).Value  '国語
                oSheet.Range("F" & Row).Value = DataGridView1.Rows(i - 1).Cells(7).Value  '社会
                oSheet.Range("G" & Row).Value = DataGridView1.Rows(i - 1).Cells(9).Value  '算数
                oSheet.Range("H" & Row).Value = DataGridView1.Rows(i - 1).Cells(11).Value '理科
                oSheet.Range("I" & Row).Value = DataGridView1.Rows(i - 1).Cells(13).Value '音楽
                oSheet.Range("J" & Row).Value = DataGridView1.Rows(i - 1).Cells(15).Value '図画工作
                oSheet.Range("K" & Row).Value = DataGridView1.Rows(i - 1).Cells(17).Value '家庭科
                oSheet.Range("L" & Row).Value = DataGridView1.Rows(i - 1).Cells(19).Value '体育

                ' The bar enters this loop at 5 and gains 3 per row until it passes 90 (5, 8, …
                ' 89, 92). After that it stays put for the remaining rows.
                If .Value < 90 Then
                    .Value += 3
                    .Refresh()
                End If
            Next

            .Value = 100
            .Refresh()

            ' Alerts are off around Save and Close so that the hidden Excel instance raises no
            ' prompt that would wait for an answer. They are switched back on before Quit.
            oApp.DisplayAlerts = False

            'Excelファイルのセーブ
            oBook.Save()

            'ExcelオブジェクトをRelease
            MRComObject(oSheet)

            ' The workbook is closed before its wrapper is released, and the Workbooks collection
            ' and the Application follow in that order, so each object is still valid when it is
            ' used. Quit runs on the live Application before its last release.
            oBook.Close()
            MRComObject(oBook)

            MRComObject(oBooks)

            oApp.DisplayAlerts = True

            oApp.Quit()
            MRComObject(oApp)
            Finally
            ' After an error the workbook is closed unsaved and Excel quits; the caller shows the
            ' message. On success both were already released and set to Nothing above.
            If oBook IsNot Nothing Then oBook.Close(False)
            If oApp IsNot Nothing Then oApp.Quit()
            End Try

            '進行状況表示ラベルの更新
            Lbl_Prog.Text = "進行状況：評定データ書出完了！"
            .Value = 0
            .Refresh()
            Cursor = System.Windows.Forms.Cursors.Default
        End With

    End Sub
#End Region

#Region "評定作成"
    ''' <summary>
    ''' Reads the evaluation workbook, bands each subject, fills the grid, and then, once every row
    ''' has been read, offers to write the grades. The grid is cleared first, so a second read
    ''' replaces rows instead of adding to them. Dialogs for borderline cases appear during the read.
    ''' </summary>
    Private Sub Btn_Hyotei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Hyotei.Click
        'エクセルファイルの読み取り
        Dim oApp As Ex.Application = Nothing
        ' Declared outside the Try so that the Catch can close the workbook and quit Excel.
        ' MRComObject sets them to Nothing once they are released, so the Catch skips objects
        ' already handled.
        Dim oBook As Ex.Workbook = Nothing
        ' Set only after the loop and the teacher read finish. Every GoTo Error_Exit_Read skips
        ' it, so an aborted read still shuts Excel down and puts the completion text on the label,
        ' but it never leads to Hyoutei_Exl_Save.
        Dim Yomikomi_OK As Boolean = False '全行読込済
        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor '読み込み処理中はマウスカーソルをビジー表示にします。
            '進行状況表示ラベルの表示
            Lbl_Prog.Text = "進行状況：学年末データ読込中…"
            'DATAGRIGVIEWの初期化
            DataGridView1.Rows.Clear()
            ProgressBar1.Value = 3
            ProgressBar1.Refresh()

            ' A new hidden Excel instance is started for each read. It is quit at Error_Exit_Read
            ' on success or abort, or in the Catch on an exception.
            oApp = New Ex.Application

            Dim Excel_Path As String '読み込むデータファイル名
            ' The path comes from the label set by Btn_Open_Click, and this button is enabled only
            ' after a file was chosen there.
            Excel_Path = Lbl_FilePath.Text
            '実行
            Dim oBooks As Ex.Workbooks
            Dim oSheet As Ex.Worksheet

            oBooks = oApp.Workbooks

            oBook = oBooks.Open(Excel_Path)

            ' Pupil rows and header cells come from the first worksheet; the teacher name is read
            ' from the second one after the loop.
            oSheet = oBook.Worksheets(1)
            oApp.Visible = False

            ProgressBar1.Value = 7
            ProgressBar1.Refresh()

            Dim String_Data As String
            Dim Cir As Integer
            Dim Seibetsu As String
            Dim KokugoGet_hyouka1, KokugoGet_hyouka2, KokugoGet_hyouka3, KokugoGet_hyouka4, KokugoGet_hyouka5 As String '国語
            Dim SyakaiGet_hyouka1, SyakaiGet_hyouka2, SyakaiGet_hyouka3, SyakaiGet_hyouka4 As String '社会
            Dim SansuGet_hyouka1, SansuGet_hyouka2, SansuGet_hyouka3, SansuGet_hyouka4 As String '算数
            Dim RikaGet_hyouka1, RikaGet_hyouka2, RikaGet_hyouka3, RikaGet_hyouka4 As String '理科
            Dim OngakuGet_hyouka1, OngakuGet_hyouka2, OngakuGet_hyouka3, OngakuGet_hyouka4 As String '音楽
            Dim ZugaKousakuGet_hyouka1, ZugaKousakuGet_hyouka2, ZugaKousakuGet_hyouka3, ZugaKousakuGet_hyouka4 As String '図画工作
            Dim KateiGet_hyouka1, KateiGet_hyouka2, KateiGet_hyouka3, KateiGet_hyouka4 As String '家庭科
            Dim TaiikuGet_hyouka1, TaiikuGet_hyouka2, TaiikuGet_hyouka3, TaiikuGet_hyouka4 As String '体育
            Dim Total As Integer '評定合計
            Dim LineData() As String
            'データを取得していく
            Nendo = oSheet.Range("A1").Value
            ' Together with A1, these cells fill the shared header fields that Hyoutei_Exl_Save
            ' later writes out. They are replaced on every read, even one that aborts later in the
            ' loop.
            Gakki = oSheet.Range("B1").Value
            Gakunen = oSheet.Range("C1").Value
            Kumi = oSheet.Range("E1").Value

            ProgressBar1.Value = 10

            ' At most 40 pupils are read. The bar starts at 10 and gains 2 per row, reaching 90
            ' after the last one, then 95 and 100 further down.
            For i As Integer = 1 To 40
                ProgressBar1.Value += 2
                ProgressBar1.Refresh()

                ' Cir is the sheet row: i = 1 reads row 4 and i = 40 reads row 43.
                Cir = i + 3
                '必要なデータかを見分ける
                String_Data = oSheet.Range("B" & Cir).Value
                ' A row with an empty name in column B gets no grid row, but i still advances, so
                ' grid column 0 keeps the sheet position (sheet row = i + 3).
                If Len(String_Data) > 0 Then
                    '性別
                    Seibetsu = oSheet.Range("CC" & Cir).Value
                    ' Only 男 or 女 reaches the grid. A blank or any other value in column CC is
                    ' stored as 男, which then decides the blue stripe and the rank restart when
                    ' the cards are printed.
                    Select Case Seibetsu
                        Case "男"
                            Seibetsu = "男"
                        Case "女"
                            Seibetsu = "女"
                        Case Else
                            Seibetsu = "男" '未設定なら男にしておく
                    End Select
                    ' 国語 has five marks, each scoring A=3, B=2, C=1, so the sum runs from 5 to 15.
                    ' The banding below works like this: 14–15 gives 3; 13 gives 3, or 2 if any
                    ' mark is C; 8–12 gives 2, or 1 if any mark is C; 5–7 gives 1; any other sum
                    ' stops the read. Example: A,B,B,B,C sums to 10 and contains a C, so it gives
                    ' 1, while B,B,B,B,B also sums to 10 and gives 2.
                    Dim Total_hyouka As Integer = 0
                    'TOTAL評価
                    '①国語
                    KokugoGet_hyouka1 = oSheet.Range("C" & Cir).Value
                    ' Marks other than A, B or C, blanks included, add nothing, so a partly blank
                    ' row can still land in a valid band: A,A,blank,blank,blank sums to 6 and
                    ' gives 1. Only a sum below 5 reaches the error branch.
                    Select Case KokugoGet_hyouka1
                        Case "A"
                            Total_hyouka += 3
                        Case "B"
                            Total_hyouka += 2
                        Case "C"
                            Total_hyouka += 1
                    End Select
                    KokugoGet_hyouka2 = oSheet.Range("D" & Cir).Value
                    Select Case KokugoGet_hyouka2
                        Case "A"
                            Total_hyouka += 3
                        Case "B"
                            Total_hyouka += 2
                        Case "C"
                            Total_hyouka += 1
                    End Select
                    KokugoGet_hyouka3 = oSheet.Range("E" & Cir).Value
                    Select Case KokugoGet_hyouka3
                        Case "A"
                            Total_hyouka += 3
                        Case "B"
                            Total_hyouka += 2
                        Case "C"
                            Total_hyouka += 1
                    End Select
                    KokugoGet_hyouka4 = oSheet.Range("F" & Cir).Value
                    Select Case KokugoGet_hyouka4
                        Case "A"
                            Total_hyouka += 3
                        Case "B"
                            Total_hyouka += 2
                        Case "C"
                            Total_hyouka += 1
                    End Select
                    KokugoGet_hyouka5 = oSheet.Range("G" & Cir).Value
                    Select Case KokugoGet_hyouka5
                        Case "A"
                            Total_hyouka += 3
                        Case "B"
                            Total_hyouka += 2
                        Case "C"
                            Total_hyouka += 1
                    End Select

                    '評定補正
                    If Total_hyouka > 13 Then
                        Total_hyouka = 3
                    ElseIf Total_hyouka = 13 Then
                        If KokugoGet_hyouka1 = "C" Or KokugoGet_hyouka2 = "C" Or KokugoGet_hyouka3 = "C" Or KokugoGet_hyouka4 = "C" Or KokugoGet_hyouka5 = "C" Then
                            Total_hyouka = 2
                        Else
                            Total_hyouka = 3
                        End If
                    ElseIf Total_hyouka < 13 And Total_hyouka > 7 Then
                        If KokugoGet_hyouka1 = "C" Or KokugoGet_hyouka2 = "C" Or KokugoGet_hyouka3 = "C" Or KokugoGet_hyouka4 = "C" Or KokugoGet_hyouka5 = "C" Then
                            Total_hyouka = 1
                        Else
                            Total_hyouka = 2
                        End If
                    ElseIf Total_hyouka > 4 And Total_hyouka < 8 Then
                        Total_hyouka = 1
                    Else
                        ' Reached only for sums outside 5–15. The jump skips the remaining pupils
                        ' and the teacher read, but rows already added stay in the grid.
                        MsgBox("Error!　国語の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If

                    '②社会
                    Dim Total_hyouka_syakai As Integer = 0
                    ' The next seven subjects each take four marks scored the same way, so their
                    ' sums run from 4 to 12. Banding: 11–12 gives 3; 10 gives 2 if any mark is C,
                    ' otherwise the teacher chooses 3 or 2; 7–9 gives 2; 6 leaves the teacher to
                    ' choose 2 or 1; 4–5 gives 1; anything else stops the read. Example: A,A,A,C
                    ' sums to 10 and gives 2, while A,A,B,B also sums to 10 and brings up the
                    ' dialog.
                    SyakaiGet_hyouka1 = oSheet.Range("H" & Cir).Value
                    Select Case SyakaiGet_hyouka1
                        Case "A"
                            Total_hyouka_syakai += 3
                        Case "B"
                            Total_hyouka_syakai += 2
                        Case "C"
                            Total_hyouka_syakai += 1
                    End Select
                    SyakaiGet_hyouka2 = oSheet.Range("I" & Cir).Value
                    Select Case SyakaiGet_hyouka2
                        Case "A"
                            Total_hyouka_syakai += 3
                        Case "B"
                            Total_hyouka_syakai += 2
                        Case "C"
                            Total_hyouka_syakai += 1
                    End Select
                    SyakaiGet_hyouka3 = oSheet.Range("J" & Cir).Value
                    Select Case SyakaiGet_hyouka3
                        Case "A"
                            Total_hyouka_syakai += 3
                        Case "B"
                            Total_hyouka_syakai += 2
                        Case "C"
                            Total_hyouka_syakai += 1
                    End Select
                    SyakaiGet_hyouka4 = oSheet.Range("K" & Cir).Value
                    Select Case SyakaiGet_hyouka4
                        Case "A"
                            Total_hyouka_syakai += 3
                        Case "B"
                            Total_hyouka_syakai += 2
                        Case "C"
                            Total_hyouka_syakai += 1
                    End Select
                    '評定補正
                    If Total_hyouka_syakai > 10 Then
                        Total_hyouka_syakai = 3
                    ElseIf Total_hyouka_syakai = 10 Then
                        ' With four marks, a sum of 10 that includes a C can only be A,A,A,C in
                        ' some order, so this check sets that mix apart from the A and B mixes
                        ' that also reach 10.
                        If SyakaiGet_hyouka1 = "C" Or SyakaiGet_hyouka2 = "C" Or SyakaiGet_hyouka3 = "C" Or SyakaiGet_hyouka4 = "C" Then
                            Total_hyouka_syakai = 2
                        Else
                            ' The dialog blocks the read until it is answered; Yes gives 3 and No
                            ' gives 2. It shows the pupil's name and the four marks, so the choice
                            ' can be made from the message alone.
                            If (MsgBox("以下の生徒の社会の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & SyakaiGet_hyouka1 & "," & SyakaiGet_hyouka2 & "," & SyakaiGet_hyouka3 & "," & SyakaiGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_syakai = 3
                            Else
                                Total_hyouka_syakai = 2
                            End If
                        End If
                    ElseIf Total_hyouka_syakai < 10 And Total_hyouka_syakai > 6 Then
                        ' Sums 7, 8 and 9 give 2 whether or not a C is present, unlike 国語, where a
                        ' C in the middle band lowers the result.
                        Total_hyouka_syakai = 2
                    ElseIf Total_hyouka_syakai = 6 Then
                        ' A sum of 6 can be A,C,C,C, B,B,C,C or A,A,blank,blank, among others; the
                        ' teacher decides between 2 and 1 for all of them.
                        If (MsgBox("以下の生徒の社会の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & SyakaiGet_hyouka1 & "," & SyakaiGet_hyouka2 & "," & SyakaiGet_hyouka3 & "," & SyakaiGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_syakai = 2
                        Else
                            Total_hyouka_syakai = 1
                        End If
                    ElseIf Total_hyouka_syakai = 4 Or Total_hyouka_syakai = 5 Then
                        ' A sum of 4 is C,C,C,C, and 5 is B,C,C,C or A,C,C with one blank.
                        Total_hyouka_syakai = 1
                    Else
                        ' Sums 0–3 land here, which means at least one mark was not A, B or C. The
                        ' message names the subject but not the pupil.
                        MsgBox("Error!　社会の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    '③算数
                    Dim Total_hyouka_sansu As Integer = 0
                    ' 算数 uses the same four-mark banding and dialogs as 社会, reading columns L to
                    ' O.
                    SansuGet_hyouka1 = oSheet.Range("L" & Cir).Value
                    Select Case SansuGet_hyouka1
                        Case "A"
                            Total_hyouka_sansu += 3
                        Case "B"
                            Total_hyouka_sansu += 2
                        Case "C"
                            Total_hyouka_sansu += 1
                    End Select
                    SansuGet_hyouka2 = oSheet.Range("M" & Cir).Value
                    Select Case SansuGet_hyouka2
                        Case "A"
                            Total_hyouka_sansu += 3
                        Case "B"
                            Total_hyouka_sansu += 2
                        Case "C"
                            Total_hyouka_sansu += 1
                    End Select
                    SansuGet_hyouka3 = oSheet.Range("N" & Cir).Value
                    Select Case SansuGet_hyouka3
                        Case "A"
                            Total_hyouka_sansu += 3
                        Case "B"
                            Total_hyouka_sansu += 2
                        Case "C"
                            Total_hyouka_sansu += 1
                    End Select
                    SansuGet_hyouka4 = oSheet.Range("O" & Cir).Value
                    Select Case SansuGet_hyouka4
                        Case "A"
                            Total_hyouka_sansu += 3
                        Case "B"
                            Total_hyouka_sansu += 2
                        Case "C"
                            Total_hyouka_sansu += 1
                    End Select
                    '評定補正
                    If Total_hyouka_sansu > 10 Then
                        Total_hyouka_sansu = 3
                    ElseIf Total_hyouka_sansu = 10 Then
                        If SansuGet_hyouka1 = "C" Or SansuGet_hyouka2 = "C" Or SansuGet_hyouka3 = "C" Or SansuGet_hyouka4 = "C" Then
                            Total_hyouka_sansu = 2
                        Else
                            If (MsgBox("以下の生徒の算数の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & SansuGet_hyouka1 & "," & SansuGet_hyouka2 & "," & SansuGet_hyouka3 & "," & SansuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_sansu = 3
                            Else
                                Total_hyouka_sansu = 2
                            End If
                        End If
                    ElseIf Total_hyouka_sansu < 10 And Total_hyouka_sansu > 6 Then
                        Total_hyouka_sansu = 2
                    ElseIf Total_hyouka_sansu = 6 Then
                        If (MsgBox("以下の生徒の算数の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & SansuGet_hyouka1 & "," & SansuGet_hyouka2 & "," & SansuGet_hyouka3 & "," & SansuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_sansu = 2
                        Else
                            Total_hyouka_sansu = 1
                        End If
                    ElseIf Total_hyouka_sansu = 4 Or Total_hyouka_sansu = 5 Then
                        Total_hyouka_sansu = 1
                    Else
                        MsgBox("Error!　算数の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    '④理科
                    Dim Total_hyouka_rika As Integer = 0
                    ' 理科 reads columns P to S. The next subject starts at W, so columns T to V are
                    ' not read.
                    RikaGet_hyouka1 = oSheet.Range("P" & Cir).Value
                    Select Case RikaGet_hyouka1
                        Case "A"
                            Total_hyouka_rika += 3
                        Case "B"
                            Total_hyouka_rika += 2
                        Case "C"
                            Total_hyouka_rika += 1
                    End Select
                    RikaGet_hyouka2 = oSheet.Range("Q" & Cir).Value
                    Select Case RikaGet_hyouka2
                        Case "A"
                            Total_hyouka_rika += 3
                        Case "B"
                            Total_hyouka_rika += 2
                        Case "C"
                            Total_hyouka_rika += 1
                    End Select
                    RikaGet_hyouka3 = oSheet.Range("R" & Cir).Value
                    Select Case RikaGet_hyouka3
                        Case "A"
                            Total_hyouka_rika += 3
                        Case "B"
                            Total_hyouka_rika += 2
                        Case "C"
                            Total_hyouka_rika += 1
                    End Select
                    RikaGet_hyouka4 = oSheet.Range("S" & Cir).Value
                    Select Case RikaGet_hyouka4
                        Case "A"
                            Total_hyouka_rika += 3
                        Case "B"
                            Total_hyouka_rika += 2
                        Case "C"
                            Total_hyouka_rika += 1
                    End Select
                    '評定補正
                    If Total_hyouka_rika > 10 Then
                        Total_hyouka_rika = 3
                    ElseIf Total_hyouka_rika = 10 Then
                        If RikaGet_hyouka1 = "C" Or RikaGet_hyouka2 = "C" Or RikaGet_hyouka3 = "C" Or RikaGet_hyouka4 = "C" Then
                            Total_hyouka_rika = 2
                        Else
                            If (MsgBox("以下の生徒の理科の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & RikaGet_hyouka1 & "," & RikaGet_hyouka2 & "," & RikaGet_hyouka3 & "," & RikaGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_rika = 3
                            Else
                                Total_hyouka_rika = 2
                            End If
                        End If
                    ElseIf Total_hyouka_rika < 10 And Total_hyouka_rika > 6 Then
                        Total_hyouka_rika = 2
                    ElseIf Total_hyouka_rika = 6 Then
                        If (MsgBox("以下の生徒の理科の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & RikaGet_hyouka1 & "," & RikaGet_hyouka2 & "," & RikaGet_hyouka3 & "," & RikaGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_rika = 2
                        Else
                            Total_hyouka_rika = 1
                        End If
                    ElseIf Total_hyouka_rika = 4 Or Total_hyouka_rika = 5 Then
                        Total_hyouka_rika = 1
                    Else
                        MsgBox("Error!　理科の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    '⑤音楽
                    Dim Total_hyouka_ongaku As Integer = 0
                    ' 音楽 reads columns W to Z and is banded like 社会.
                    OngakuGet_hyouka1 = oSheet.Range("W" & Cir).Value
                    Select Case OngakuGet_hyouka1
                        Case "A"
                            Total_hyouka_ongaku += 3
                        Case "B"
                            Total_hyouka_ongaku += 2
                        Case "C"
                            Total_hyouka_ongaku += 1
                    End Select
                    OngakuGet_hyouka2 = oSheet.Range("X" & Cir).Value
                    Select Case OngakuGet_hyouka2
                        Case "A"
                            Total_hyouka_ongaku += 3
                        Case "B"
                            Total_hyouka_ongaku += 2
                        Case "C"
                            Total_hyouka_ongaku += 1
                    End Select
                    OngakuGet_hyouka3 = oSheet.Range("Y" & Cir).Value
                    Select Case OngakuGet_hyouka3
                        Case "A"
                            Total_hyouka_ongaku += 3
                        Case "B"
                            Total_hyouka_ongaku += 2
                        Case "C"
                            Total_hyouka_ongaku += 1
                    End Select
                    OngakuGet_hyouka4 = oSheet.Range("Z" & Cir).Value
                    Select Case OngakuGet_hyouka4
                        Case "A"
                            Total_hyouka_ongaku += 3
                        Case "B"
                            Total_hyouka_ongaku += 2
                        Case "C"
                            Total_hyouka_ongaku += 1
                    End Select
                    '評定補正
                    If Total_hyouka_ongaku > 10 Then
                        Total_hyouka_ongaku = 3
                    ElseIf Total_hyouka_ongaku = 10 Then
                        If OngakuGet_hyouka1 = "C" Or OngakuGet_hyouka2 = "C" Or OngakuGet_hyouka3 = "C" Or OngakuGet_hyouka4 = "C" Then
                            Total_hyouka_ongaku = 2
                        Else
                            If (MsgBox("以下の生徒の音楽の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & OngakuGet_hyouka1 & "," & OngakuGet_hyouka2 & "," & OngakuGet_hyouka3 & "," & OngakuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_ongaku = 3
                            Else
                                Total_hyouka_ongaku = 2
                            End If
                        End If
                    ElseIf Total_hyouka_ongaku < 10 And Total_hyouka_ongaku > 6 Then
                        Total_hyouka_ongaku = 2
                    ElseIf Total_hyouka_ongaku = 6 Then
                        If (MsgBox("以下の生徒の音楽の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & OngakuGet_hyouka1 & "," & OngakuGet_hyouka2 & "," & OngakuGet_hyouka3 & "," & OngakuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_ongaku = 2
                        Else
                            Total_hyouka_ongaku = 1
                        End If
                    ElseIf Total_hyouka_ongaku = 4 Or Total_hyouka_ongaku = 5 Then
                        Total_hyouka_ongaku = 1
                    Else
                        MsgBox("Error!　音楽の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    '⑥図画工作
                    Dim Total_hyouka_zugakousaku As Integer = 0
                    ' 図画工作 reads columns AA to AD and is banded like 社会.
                    ZugaKousakuGet_hyouka1 = oSheet.Range("AA" & Cir).Value
                    Select Case ZugaKousakuGet_hyouka1
                        Case "A"
                            Total_hyouka_zugakousaku += 3
                        Case "B"
                            Total_hyouka_zugakousaku += 2
                        Case "C"
                            Total_hyouka_zugakousaku += 1
                    End Select
                    ZugaKousakuGet_hyouka2 = oSheet.Range("AB" & Cir).Value
                    Select Case ZugaKousakuGet_hyouka2
                        Case "A"
                            Total_hyouka_zugakousaku += 3
                        Case "B"
                            Total_hyouka_zugakousaku += 2
                        Case "C"
                            Total_hyouka_zugakousaku += 1
                    End Select
                    ZugaKousakuGet_hyouka3 = oSheet.Range("AC" & Cir).Value
                    Select Case ZugaKousakuGet_hyouka3
                        Case "A"
                            Total_hyouka_zugakousaku += 3
                        Case "B"
                            Total_hyouka_zugakousaku += 2
                        Case "C"
                            Total_hyouka_zugakousaku += 1
                    End Select
                    ZugaKousakuGet_hyouka4 = oSheet.Range("AD" & Cir).Value
                    Select Case ZugaKousakuGet_hyouka4
                        Case "A"
                            Total_hyouka_zugakousaku += 3
                        Case "B"
                            Total_hyouka_zugakousaku += 2
                        Case "C"
                            Total_hyouka_zugakousaku += 1
                    End Select
                    '評定補正
                    If Total_hyouka_zugakousaku > 10 Then
                        Total_hyouka_zugakousaku = 3
                    ElseIf Total_hyouka_zugakousaku = 10 Then
                        If ZugaKousakuGet_hyouka1 = "C" Or ZugaKousakuGet_hyouka2 = "C" Or ZugaKousakuGet_hyouka3 = "C" Or ZugaKousakuGet_hyouka4 = "C" Then
                            Total_hyouka_zugakousaku = 2
                        Else
                            If (MsgBox("以下の生徒の図画工作の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & ZugaKousakuGet_hyouka1 & "," & ZugaKousakuGet_hyouka2 & "," & ZugaKousakuGet_hyouka3 & "," & ZugaKousakuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_zugakousaku = 3
                            Else
                                Total_hyouka_zugakousaku = 2
                            End If
                        End If
                    ElseIf Total_hyouka_zugakousaku < 10 And Total_hyouka_zugakousaku > 6 Then
                        Total_hyouka_zugakousaku = 2
                    ElseIf Total_hyouka_zugakousaku = 6 Then
                        If (MsgBox("以下の生徒の図画工作の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & ZugaKousakuGet_hyouka1 & "," & ZugaKousakuGet_hyouka2 & "," & ZugaKousakuGet_hyouka3 & "," & ZugaKousakuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_zugakousaku = 2
                        Else
                            Total_hyouka_zugakousaku = 1
                        End If
                    ElseIf Total_hyouka_zugakousaku = 4 Or Total_hyouka_zugakousaku = 5 Then
                        Total_hyouka_zugakousaku = 1
                    Else
                        MsgBox("Error!　図画工作の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    '⑦家庭
                    Dim Total_hyouka_katei As Integer = 0
                    ' 家庭科 reads columns AE to AH and is read and banded, dialogs included, for
                    ' every grade; the grade check after the banding decides whether the result
                    ' counts. A row with no 家庭科 marks sums to 0 and stops the read here, before
                    ' that check.
                    KateiGet_hyouka1 = oSheet.Range("AE" & Cir).Value
                    Select Case KateiGet_hyouka1
                        Case "A"
                            Total_hyouka_katei += 3
                        Case "B"
                            Total_hyouka_katei += 2
                        Case "C"
                            Total_hyouka_katei += 1
                    End Select
                    KateiGet_hyouka2 = oSheet.Range("AF" & Cir).Value
                    Select Case KateiGet_hyouka2
                        Case "A"
                            Total_hyouka_katei += 3
                        Case "B"
                            Total_hyouka_katei += 2
                        Case "C"
                            Total_hyouka_katei += 1
                    End Select
                    KateiGet_hyouka3 = oSheet.Range("AG" & Cir).Value
                    Select Case KateiGet_hyouka3
                        Case "A"
                            Total_hyouka_katei += 3
                        Case "B"
                            Total_hyouka_katei += 2
                        Case "C"
                            Total_hyouka_katei += 1
                    End Select
                    KateiGet_hyouka4 = oSheet.Range("AH" & Cir).Value
                    Select Case KateiGet_hyouka4
                        Case "A"
                            Total_hyouka_katei += 3
                        Case "B"
                            Total_hyouka_katei += 2
                        Case "C"
                            Total_hyouka_katei += 1
                    End Select
                    '評定補正
                    If Total_hyouka_katei > 10 Then
                        Total_hyouka_katei = 3
                    ElseIf Total_hyouka_katei = 10 Then
                        If KateiGet_hyouka1 = "C" Or KateiGet_hyouka2 = "C" Or KateiGet_hyouka3 = "C" Or KateiGet_hyouka4 = "C" Then
                            Total_hyouka_katei = 2
                        Else
                            If (MsgBox("以下の生徒の家庭科の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & KateiGet_hyouka1 & "," & KateiGet_hyouka2 & "," & KateiGet_hyouka3 & "," & KateiGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_katei = 3
                            Else
                                Total_hyouka_katei = 2
                            End If
                        End If
                    ElseIf Total_hyouka_katei < 10 And Total_hyouka_katei > 6 Then
                        Total_hyouka_katei = 2
                    ElseIf Total_hyouka_katei = 6 Then
                        If (MsgBox("以下の生徒の家庭科の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & KateiGet_hyouka1 & "," & KateiGet_hyouka2 & "," & KateiGet_hyouka3 & "," & KateiGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_katei = 2
                        Else
                            Total_hyouka_katei = 1
                        End If
                    ElseIf Total_hyouka_katei = 4 Or Total_hyouka_katei = 5 Then
                        Total_hyouka_katei = 1
                    Else
                        MsgBox("Error!　家庭科の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If
                    ' Gakunen holds the text read from C1 and is converted for this numeric
                    ' comparison. For any grade other than 5 or 6 the band becomes 0, so the grid
                    ' shows 0 and the subject adds nothing to Total or to the printed 音/図/体/家 sum.
                    If Gakunen <> 5 And Gakunen <> 6 Then
                        '⑦家庭(3,4年生)
                        Total_hyouka_katei = 0
                    End If
                    '⑧体育
                    Dim Total_hyouka_taiiku As Integer = 0
                    ' 体育 reads columns AI to AL and is banded like 社会.
                    TaiikuGet_hyouka1 = oSheet.Range("AI" & Cir).Value
                    Select Case TaiikuGet_hyouka1
                        Case "A"
                            Total_hyouka_taiiku += 3
                        Case "B"
                            Total_hyouka_taiiku += 2
                        Case "C"
                            Total_hyouka_taiiku += 1
                    End Select
                    TaiikuGet_hyouka2 = oSheet.Range("AJ" & Cir).Value
                    Select Case TaiikuGet_hyouka2
                        Case "A"
                            Total_hyouka_taiiku += 3
                        Case "B"
                            Total_hyouka_taiiku += 2
                        Case "C"
                            Total_hyouka_taiiku += 1
                    End Select
                    TaiikuGet_hyouka3 = oSheet.Range("AK" & Cir).Value
                    Select Case TaiikuGet_hyouka3
                        Case "A"
                            Total_hyouka_taiiku += 3
                        Case "B"
                            Total_hyouka_taiiku += 2
                        Case "C"
                            Total_hyouka_taiiku += 1
                    End Select
                    TaiikuGet_hyouka4 = oSheet.Range("AL" & Cir).Value
                    Select Case TaiikuGet_hyouka4
                        Case "A"
                            Total_hyouka_taiiku += 3
                        Case "B"
                            Total_hyouka_taiiku += 2
                        Case "C"
                            Total_hyouka_taiiku += 1
                    End Select
                    '評定補正
                    If Total_hyouka_taiiku > 10 Then
                        Total_hyouka_taiiku = 3
                    ElseIf Total_hyouka_taiiku = 10 Then
                        If TaiikuGet_hyouka1 = "C" Or TaiikuGet_hyouka2 = "C" Or TaiikuGet_hyouka3 = "C" Or TaiikuGet_hyouka4 = "C" Then
                            Total_hyouka_taiiku = 2
                        Else
                            If (MsgBox("以下の生徒の体育の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & TaiikuGet_hyouka1 & "," & TaiikuGet_hyouka2 & "," & TaiikuGet_hyouka3 & "," & TaiikuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「3」を、いいえを選んだ場合「2」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                                Total_hyouka_taiiku = 3
                            Else
                                Total_hyouka_taiiku = 2
                            End If
                        End If
                    ElseIf Total_hyouka_taiiku < 10 And Total_hyouka_taiiku > 6 Then
                        Total_hyouka_taiiku = 2
                    ElseIf Total_hyouka_taiiku = 6 Then
                        If (MsgBox("以下の生徒の体育の評定をつけてください。" & Chr(13) & Chr(10) & "　名　前　：　" & String_Data & Chr(13) & Chr(10) & "　評　価　：　" & TaiikuGet_hyouka1 & "," & TaiikuGet_hyouka2 & "," & TaiikuGet_hyouka3 & "," & TaiikuGet_hyouka4 & Chr(13) & Chr(10) & "はいを選んだ場合「2」を、いいえを選んだ場合「1」をつけます。", MsgBoxStyle.YesNo, App_Name) = MsgBoxResult.Yes) Then
                            Total_hyouka_taiiku = 2
                        Else
                            Total_hyouka_taiiku = 1
                        End If
                    ElseIf Total_hyouka_taiiku = 4 Or Total_hyouka_taiiku = 5 Then
                        Total_hyouka_taiiku = 1
                    Else
                        MsgBox("Error!　体育の評定値異常", MsgBoxStyle.Critical, "読み込みエラー")
                        GoTo Error_Exit_Read
                    End If

                    ' The four core bands count double. 国語 3, 社会 2, 算数 2, 理科 3 give 10 × 2 = 20,
                    ' and 音楽 2, 家庭科 0, 図画工作 3, 体育 2 add 7, for a Total of 27. The range is 12 to
                    ' 36 with 家庭科 and 11 to 33 without it.
                    Total = (Total_hyouka + Total_hyouka_sansu + Total_hyouka_syakai + Total_hyouka_rika) * 2 + Total_hyouka_ongaku + Total_hyouka_katei + Total_hyouka_zugakousaku + Total_hyouka_taiiku

                    ' This is the column layout every later step relies on: 0 sheet position, 1
                    ' name, 2 sex, 3 Total. Then come 国語, 社会, 算数, 理科, 音楽, 図画工作, 家庭科 and 体育 in
                    ' turn, each as a comma-joined mark list followed by its band, so the bands
                    ' sit in columns 5, 7, … 19. Numbers are turned into strings here, and the
                    ' print code turns them back with CInt.
                    LineData = New String() {i, _
                                             String_Data, _
                                             Seibetsu, _
                                             Total, _
                                             KokugoGet_hyouka1 & "," & KokugoGet_hyouka2 & "," & KokugoGet_hyouka3 & "," & KokugoGet_hyouka4 & "," & KokugoGet_hyouka5, _
                                             Total_hyouka, _
                                             SyakaiGet_hyouka1 & "," & SyakaiGet_hyouka2 & "," & SyakaiGet_hyouka3 & "," & SyakaiGet_hyouka4, _
                                             Total_hyouka_syakai, _
                                             SansuGet_hyouka1 & "," & SansuGet_hyouka2 & "," & SansuGet_hyouka3 & "," & SansuGet_hyouka4, _
                                             Total_hyouka_sansu, _
                                             RikaGet_hyouka1 & "," & RikaGet_hyouka2 & "," & RikaGet_hyouka3 & "," & RikaGet_hyouka4, _
                                             Total_hyouka_rika, _
                                             OngakuGet_hyouka1 & "," & OngakuGet_hyouka2 & "," & OngakuGet_hyouka3 & "," & OngakuGet_hyouka4, _
                                             Total_hyouka_ongaku, _
                                             ZugaKousakuGet_hyouka1 & "," & ZugaKousakuGet_hyouka2 & "," & ZugaKousakuGet_hyouka3 & "," & ZugaKousakuGet_hyouka4, _
                                             Total_hyouka_zugakousaku, _
                                             KateiGet_hyouka1 & "," & KateiGet_hyouka2 & "," & KateiGet_hyouka3 & "," & KateiGet_hyouka4, _
                                             Total_hyouka_katei, _
                                             TaiikuGet_hyouka1 & "," & TaiikuGet_hyouka2 & "," & TaiikuGet_hyouka3 & "," & TaiikuGet_hyouka4, _
                                             Total_hyouka_taiiku}
                    DataGridView1.Rows.Add(LineData)
                End If
            Next

            ' Sheet 1 is released before oSheet is reused for sheet 2. On the GoTo path the
            ' variable still holds sheet 1, and the single release at Error_Exit_Read covers
            ' whichever sheet it holds.
            MRComObject(oSheet)

            ProgressBar1.Value = 95
            ProgressBar1.Refresh()

            '担任の読み込み
            oSheet = oBook.Worksheets(2)
            ' Only the teacher's name comes from the second worksheet, cell AQ4. It is kept in
            ' Tannin for cell M5 of the output.
            Tannin = oSheet.Range("AQ4").Value
            Yomikomi_OK = True
' The normal path and every validation abort both arrive here, so Excel is shut down the same way
' in both cases; only an exception skips this block and goes to the Catch.
Error_Exit_Read:
            ' Alerts are off so that Close and Quit do not stop on an Excel prompt. The source
            ' workbook is only read here, never written.
            oApp.DisplayAlerts = False

            'ExcelオブジェクトをRelease
            MRComObject(oSheet)

            ' The workbook is closed before its wrapper is released, and the Workbooks collection
            ' and the Application are released after it, in that order.
            oBook.Close()
            MRComObject(oBook)

            MRComObject(oBooks)

            oApp.DisplayAlerts = True

            oApp.Quit()
            MRComObject(oApp)
            ProgressBar1.Value = 100
            ProgressBar1.Refresh()

            '進行状況表示ラベルの更新
            Lbl_Prog.Text = "進行状況：学年末データ読込完了！"
        Catch ex As Exception
            ' An exception anywhere in the read, including a failure to open the file, lands here
            ' with its message. Yomikomi_OK stays False, so no write-out follows.
            MsgBox("読込エラー" & vbCrLf & ex.Message, MsgBoxStyle.Critical, "読み込みエラー")
            ' The workbook is closed unsaved and Excel quits, as the success path does above.
            If oBook IsNot Nothing Then oBook.Close(False)
            If oApp IsNot Nothing Then oApp.Quit()
        Finally
            ' Runs on every path, so the bar and cursor are reset after an abort or an exception
            ' too; the label keeps its last text.
            ProgressBar1.Value = 0
            ProgressBar1.Refresh()
            Cursor = System.Windows.Forms.Cursors.Default
        End Try
        ' OkOnly can only return Ok, so this message is a notice, and the write-out always follows
        ' a completed read. The real gate is Yomikomi_OK, which AndAlso checks first, so an
        ' aborted read shows no message at all.
        If Yomikomi_OK AndAlso MsgBox("エクセルデータの読み込みが完了しました。" & Chr(13) & Chr(10) & "続いて評定データの書き出しを開始します。" & Chr(13) & Chr(10) & "※この作業は少し時間がかかることがあります。", MsgBoxStyle.OkOnly, App_Name) = MsgBoxResult.Ok Then
            Try
                ' Hyoutei_Exl_Save shows no error of its own, so its exceptions are reported here
                ' after its Finally has closed the workbook and quit Excel.
                Hyoutei_Exl_Save()
            Catch ex As Exception
                MsgBox("Error!" & ex.Message, MsgBoxStyle.Critical, App_Name)
            End Try
        End If
    End Sub
#End Region

#Region "Formコントローラー"
    ''' <summary>
    ''' Fills the title labels, status bar and caption from the constants. Nothing else is prepared
    ''' at load, so the grid stays empty until a read.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Lbl_Title.Text = App_Name
        Lbl_Ver.Text = App_Ver
        ToolStripStatusLabel1.Text = App_Name & " " & App_Ver
        ToolStripStatusLabel2.Text = "Last Update : " & LAST_UPDATE & "  Created By " & CREATOR
        Me.Text = App_Name & " " & App_Ver
    End Sub
#End Region

#Region "個票印刷"
    ''' <summary>
    ''' PrintDocument1 calls this once per printed page. Each call draws up to four identical cards
    ''' side by side, 250 units apart, one per grid row in the grid's current order, and sets
    ''' HasMorePages while rows remain. Position and rank live in class fields, not in the event
    ''' arguments, so they carry over between calls and must be zero at the start of each job; the
    ''' handler zeroes them itself when the last row has been drawn.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
                ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                Handles PrintDocument1.PrintPage

        ' Each page starts with its first card here: the page count and row index move on, and the
        ' rank goes up by one unless the 女 to 男 check further down restarts it.
        CurrentPage += 1
        SeitoNum += 1
        JyunDanJyo += 1

        'フォントとブラシの指定
        Dim Font As New Font("ＭＳ 明朝", 15, FontStyle.Regular)
        ' Together with the 15-point label font above, these give 11 points for the subject group
        ' captions, 22 bold for rank, sex, name and subtotals, and 30 bold for the total.
        Dim Fontpoint As New Font("ＭＳ 明朝", 11, FontStyle.Regular)
        Dim Font_2_seitoname As New Font("ＭＳ 明朝", 22, FontStyle.Bold)
        Dim Fonttotal As New Font("ＭＳ 明朝", 30, FontStyle.Bold)

        ' 印刷領域の原点座標を取得 
        Dim marginX As Integer = e.MarginBounds.X
        ' All card coordinates are offsets from the top-left of the margin bounds, in the page
        ' graphics' default unit of hundredths of an inch, so each card is about 2.5 by 6 inches.
        Dim marginY As Integer = e.MarginBounds.Y
        Dim PrintableWidth As Integer = e.MarginBounds.Width
        Dim PrintableHeight As Integer = e.MarginBounds.Height
        Dim SeitoName As String
        ' An empty grid, or a call after the last row, skips all drawing: the page stays blank,
        ' HasMorePages is False and the counters are zeroed.
        If SeitoNum <= DataGridView1.Rows.Count Then
            ' skyblue draws the black 2-unit rules. bulu and pink draw the 10-unit stripe across
            ' the top of a card, blue for 男 and pink for anything else.
            Dim skyblue As Pen = New Pen(Color.Black, 2)
            Dim bulu As Pen = New Pen(Color.LightSkyBlue, 10)
            Dim pink As Pen = New Pen(Color.LightPink, 10)
            ' Column 3 holds Total, so SeitoName carries the pupil's total and is drawn large in
            ' the 合計 box; the name itself comes from column 1.
            SeitoName = DataGridView1.Rows.Item(SeitoNum - 1).Cells(3).Value
            ' From the second page on, this page's first row is compared with the last row of the
            ' previous page, so a 女 to 男 boundary at a page break still restarts the rank. On page
            ' 1 there is no previous row, and the rank stays at the 1 set above.
            If CurrentPage > 1 Then
                If DataGridView1.Rows.Item(SeitoNum - 2).Cells(2).Value = "女" Then
                    If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                        JyunDanJyo = 1
                    End If
                End If
            End If
            ' The outer frame is a box 251 units wide from y+10 to y+610; its vertical sides are
            ' drawn one unit inside and one unit longer so the corners close.
            e.Graphics.DrawLine(skyblue, marginX, marginY + 10, marginX + 251, marginY + 10)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 610, marginX + 251, marginY + 610)
            e.Graphics.DrawLine(skyblue, marginX + 1, marginY + 9, marginX + 1, marginY + 611)
            e.Graphics.DrawLine(skyblue, marginX + 250, marginY + 9, marginX + 250, marginY + 611)
            '縦罫線順位・名前
            e.Graphics.DrawString("順" + vbCrLf + "位", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 30)
            ' The rank is drawn at x+80 in the top row, left of the sex field at x+180, with the
            ' vertical rule at x+150 between them.
            e.Graphics.DrawString(JyunDanJyo, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 35)
            e.Graphics.DrawString("名" + vbCrLf + vbCrLf + "前", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 99)
            e.Graphics.DrawString("教" + vbCrLf + vbCrLf + vbCrLf + "科", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 240)
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 9, marginX + 41, marginY + 370)
            '縦線名前と性別
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 9, marginX + 150, marginY + 80)
            ' Column 2 is the sex shown in the top-right box; the same value picks the stripe
            ' colour further down.
            e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 180, marginY + 35)

            e.Graphics.DrawLine(skyblue, marginX, marginY + 80, marginX + 251, marginY + 80)
            ' Names move left as they get longer, so they stay roughly centred in the 250-wide
            ' card: up to 3 characters at x+100, 4 at x+80, 5 at x+60 and 6 or more at x+45. A
            ' 4-character name therefore starts 20 units left of a 3-character one.
            If Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) < 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 100, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 5 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 60, marginY + 115)
            Else
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 45, marginY + 115)
            End If
            '横線名前と国語
            '横線国語と社会
            e.Graphics.DrawLine(skyblue, marginX, marginY + 180, marginX + 251, marginY + 180)
            '順位と時間の区切り
            e.Graphics.DrawLine(skyblue, marginX, marginY + 370, marginX + 251, marginY + 370)
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 180, marginX + 150, marginY + 280)
            '運動能力、生活、、保護者
            e.Graphics.DrawString("リーダー", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 385)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 420, marginX + 251, marginY + 420)
            e.Graphics.DrawString("運動能力", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 435)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 470, marginX + 251, marginY + 470)
            e.Graphics.DrawString("保　　護", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 485)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 520, marginX + 251, marginY + 520)
            e.Graphics.DrawLine(skyblue, marginX + 100, marginY + 370, marginX + 100, marginY + 611)
            '生活と保護者の区別
            e.Graphics.DrawString("生　・　準", Font, System.Drawing.Brushes.Black, marginX + 120, marginY + 485)
            '特記事項
            e.Graphics.DrawString("特記事項", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 555)
            '教科
            '国語と算数
            e.Graphics.DrawString("国/算/社/理" + vbCrLf + "　　（×２）", Fontpoint, System.Drawing.Brushes.Black, marginX + 50, marginY + 190)
            '国語と算数のすじ
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 230, marginX + 251, marginY + 230)
            ' The first subtotal is the 国語, 社会, 算数 and 理科 bands from columns 5, 7, 9 and 11,
            ' doubled to match the weighting of Total, so bands 3, 2, 2, 3 print 20. CInt turns
            ' the grid's strings back into numbers.
            e.Graphics.DrawString((CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(5).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(7).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(9).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(11).Value)) * 2, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 73, marginY + 240)
            '社会と理科
            e.Graphics.DrawString("音/図/体/家", Fontpoint, System.Drawing.Brushes.Black, marginX + 155, marginY + 195)
            ' The second subtotal is 音楽, 図画工作, 家庭科 and 体育 from columns 13, 15, 17 and 19, not
            ' doubled: 2, 3, 0, 2 prints 7. Added to the first subtotal it equals the Total drawn
            ' below (20 + 7 = 27).
            e.Graphics.DrawString(CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(13).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(15).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(17).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(19).Value), Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 187, marginY + 240)
            '合計
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 280, marginX + 251, marginY + 280)
            e.Graphics.DrawString("合計", Font, System.Drawing.Brushes.Black, marginX + 50, marginY + 290)
            '性別色付
            e.Graphics.DrawString(SeitoName, Fonttotal, System.Drawing.Brushes.Black, marginX + 120, marginY + 310)
            ' Any row not read as 男 gets the pink stripe. The read stores only 男 or 女, so for rows
            ' it added this splits 男 from 女.
            If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                e.Graphics.DrawLine(bulu, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            Else
                e.Graphics.DrawLine(pink, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            End If
            e.Graphics.DrawLine(skyblue, marginX, marginY + 22, marginX + 251, marginY + 22)
            ' If another row remains, the code moves to it and shifts the next card 250 units to
            ' the right. Otherwise this was the last row, so the job ends and the counters are
            ' zeroed for the next one.
            If SeitoNum < DataGridView1.Rows.Count Then
                SeitoNum += 1
                SeitoName = DataGridView1.Rows.Item(SeitoNum - 1).Cells(3).Value
                marginX = marginX + 250

                ' This sets the rank for the card just selected: it restarts at 1 when the
                ' previous row was 女 and this one is 男, and otherwise counts on. With rows
                ' 男,男,女,女,男 the ranks are 1, 2, 3, 4, 1.
                If DataGridView1.Rows.Item(SeitoNum - 2).Cells(2).Value = "女" Then
                    If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                        JyunDanJyo = 1
                    Else
                        JyunDanJyo = JyunDanJyo + 1
                    End If
                Else
                    JyunDanJyo = JyunDanJyo + 1
                End If
            Else
                ' The last row has been drawn on this card, so there are no more pages. The
                ' counters return to 0, so a print that follows the preview starts again from the
                ' first row.
                e.HasMorePages = False
                CurrentPage = 0
                SeitoNum = 0
                JyunDanJyo = 0
                Exit Sub
            End If
            '表２
            e.Graphics.DrawLine(skyblue, marginX, marginY + 10, marginX + 251, marginY + 10)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 610, marginX + 251, marginY + 610)
            e.Graphics.DrawLine(skyblue, marginX + 1, marginY + 9, marginX + 1, marginY + 611)
            e.Graphics.DrawLine(skyblue, marginX + 250, marginY + 9, marginX + 250, marginY + 611)
            '縦罫線順位・名前
            e.Graphics.DrawString("順" + vbCrLf + "位", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 30)
            e.Graphics.DrawString(JyunDanJyo, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 35)
            e.Graphics.DrawString("名" + vbCrLf + vbCrLf + "前", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 99)
            e.Graphics.DrawString("教" + vbCrLf + vbCrLf + vbCrLf + "科", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 240)
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 9, marginX + 41, marginY + 370)
            '縦線名前と性別
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 9, marginX + 150, marginY + 80)
            e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 180, marginY + 35)

            e.Graphics.DrawLine(skyblue, marginX, marginY + 80, marginX + 251, marginY + 80)
            If Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) < 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 100, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 5 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 60, marginY + 115)
            Else
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 45, marginY + 115)
            End If
            '横線名前と国語
            '横線国語と社会
            e.Graphics.DrawLine(skyblue, marginX, marginY + 180, marginX + 251, marginY + 180)
            '順位と時間の区切り
            e.Graphics.DrawLine(skyblue, marginX, marginY + 370, marginX + 251, marginY + 370)
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 180, marginX + 150, marginY + 280)
            '運動能力、生活、、保護者
            e.Graphics.DrawString("リーダー", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 385)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 420, marginX + 251, marginY + 420)
            e.Graphics.DrawString("運動能力", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 435)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 470, marginX + 251, marginY + 470)
            e.Graphics.DrawString("保　　護", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 485)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 520, marginX + 251, marginY + 520)
            e.Graphics.DrawLine(skyblue, marginX + 100, marginY + 370, marginX + 100, marginY + 611)
            '生活と保護者の区別
            e.Graphics.DrawString("生　・　準", Font, System.Drawing.Brushes.Black, marginX + 120, marginY + 485)
            '特記事項
            e.Graphics.DrawString("特記事項", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 555)
            '教科
            '国語と算数
            e.Graphics.DrawString("国/算/社/理" + vbCrLf + "　　（×２）", Fontpoint, System.Drawing.Brushes.Black, marginX + 50, marginY + 190)
            '国語と算数のすじ
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 230, marginX + 251, marginY + 230)
            e.Graphics.DrawString((CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(5).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(7).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(9).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(11).Value)) * 2, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 73, marginY + 240)
            '社会と理科
            e.Graphics.DrawString("音/図/体/家", Fontpoint, System.Drawing.Brushes.Black, marginX + 155, marginY + 195)
            e.Graphics.DrawString(CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(13).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(15).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(17).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(19).Value), Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 187, marginY + 240)
            '合計
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 280, marginX + 251, marginY + 280)
            e.Graphics.DrawString("合計", Font, System.Drawing.Brushes.Black, marginX + 50, marginY + 290)
            '性別色付
            e.Graphics.DrawString(SeitoName, Fonttotal, System.Drawing.Brushes.Black, marginX + 120, marginY + 310)
            If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                e.Graphics.DrawLine(bulu, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            Else
                e.Graphics.DrawLine(pink, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            End If
            e.Graphics.DrawLine(skyblue, marginX, marginY + 22, marginX + 251, marginY + 22)
            ' After the second card, the same check either picks the third row of the page or ends
            ' the job.
            If SeitoNum < DataGridView1.Rows.Count Then
                SeitoNum += 1
                SeitoName = DataGridView1.Rows.Item(SeitoNum - 1).Cells(3).Value
                marginX = marginX + 250

                If DataGridView1.Rows.Item(SeitoNum - 2).Cells(2).Value = "女" Then
                    If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                        JyunDanJyo = 1
                    Else
                        JyunDanJyo = JyunDanJyo + 1
                    End If
                Else
                    JyunDanJyo = JyunDanJyo + 1
                End If
            Else
                e.HasMorePages = False
                CurrentPage = 0
                SeitoNum = 0
                JyunDanJyo = 0
                Exit Sub
            End If
            '表３
            e.Graphics.DrawLine(skyblue, marginX, marginY + 10, marginX + 251, marginY + 10)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 610, marginX + 251, marginY + 610)
            e.Graphics.DrawLine(skyblue, marginX + 1, marginY + 9, marginX + 1, marginY + 611)
            e.Graphics.DrawLine(skyblue, marginX + 250, marginY + 9, marginX + 250, marginY + 611)
            '縦罫線順位・名前
            e.Graphics.DrawString("順" + vbCrLf + "位", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 30)
            e.Graphics.DrawString(JyunDanJyo, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 35)
            e.Graphics.DrawString("名" + vbCrLf + vbCrLf + "前", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 99)
            e.Graphics.DrawString("教" + vbCrLf + vbCrLf + vbCrLf + "科", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 240)
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 9, marginX + 41, marginY + 370)
            '縦線名前と性別
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 9, marginX + 150, marginY + 80)
            e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 180, marginY + 35)

            e.Graphics.DrawLine(skyblue, marginX, marginY + 80, marginX + 251, marginY + 80)
            If Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) < 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 100, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 5 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 60, marginY + 115)
            Else
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 45, marginY + 115)
            End If
            '横線名前と国語
            '横線国語と社会
            e.Graphics.DrawLine(skyblue, marginX, marginY + 180, marginX + 251, marginY + 180)
            '順位と時間の区切り
            e.Graphics.DrawLine(skyblue, marginX, marginY + 370, marginX + 251, marginY + 370)
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 180, marginX + 150, marginY + 280)
            '運動能力、生活、、保護者
            e.Graphics.DrawString("リーダー", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 385)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 420, marginX + 251, marginY + 420)
            e.Graphics.DrawString("運動能力", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 435)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 470, marginX + 251, marginY + 470)
            e.Graphics.DrawString("保　　護", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 485)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 520, marginX + 251, marginY + 520)
            e.Graphics.DrawLine(skyblue, marginX + 100, marginY + 370, marginX + 100, marginY + 611)
            '生活と保護者の区別
            e.Graphics.DrawString("生　・　準", Font, System.Drawing.Brushes.Black, marginX + 120, marginY + 485)
            '特記事項
            e.Graphics.DrawString("特記事項", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 555)
            '教科
            '国語と算数
            e.Graphics.DrawString("国/算/社/理" + vbCrLf + "　　（×２）", Fontpoint, System.Drawing.Brushes.Black, marginX + 50, marginY + 190)
            '国語と算数のすじ
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 230, marginX + 251, marginY + 230)
            e.Graphics.DrawString((CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(5).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(7).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(9).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(11).Value)) * 2, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 73, marginY + 240)
            '社会と理科
            e.Graphics.DrawString("音/図/体/家", Fontpoint, System.Drawing.Brushes.Black, marginX + 155, marginY + 195)
            e.Graphics.DrawString(CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(13).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(15).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(17).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(19).Value), Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 187, marginY + 240)
            '合計
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 280, marginX + 251, marginY + 280)
            e.Graphics.DrawString("合計", Font, System.Drawing.Brushes.Black, marginX + 50, marginY + 290)
            '性別色付
            e.Graphics.DrawString(SeitoName, Fonttotal, System.Drawing.Brushes.Black, marginX + 120, marginY + 310)
            If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                e.Graphics.DrawLine(bulu, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            Else
                e.Graphics.DrawLine(pink, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            End If
            e.Graphics.DrawLine(skyblue, marginX, marginY + 22, marginX + 251, marginY + 22)
            ' After the third card, the same step either picks the fourth row or ends the job.
            If SeitoNum < DataGridView1.Rows.Count Then
                SeitoNum += 1
                SeitoName = DataGridView1.Rows.Item(SeitoNum - 1).Cells(3).Value
                marginX = marginX + 250

                If DataGridView1.Rows.Item(SeitoNum - 2).Cells(2).Value = "女" Then
                    If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                        JyunDanJyo = 1
                    Else
                        JyunDanJyo = JyunDanJyo + 1
                    End If
                Else
                    JyunDanJyo = JyunDanJyo + 1
                End If
            Else
                e.HasMorePages = False
                CurrentPage = 0
                SeitoNum = 0
                JyunDanJyo = 0
                Exit Sub
            End If
            '表４
            e.Graphics.DrawLine(skyblue, marginX, marginY + 10, marginX + 251, marginY + 10)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 610, marginX + 251, marginY + 610)
            e.Graphics.DrawLine(skyblue, marginX + 1, marginY + 9, marginX + 1, marginY + 611)
            e.Graphics.DrawLine(skyblue, marginX + 250, marginY + 9, marginX + 250, marginY + 611)
            '縦罫線順位・名前
            e.Graphics.DrawString("順" + vbCrLf + "位", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 30)
            e.Graphics.DrawString(JyunDanJyo, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 35)
            e.Graphics.DrawString("名" + vbCrLf + vbCrLf + "前", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 99)
            e.Graphics.DrawString("教" + vbCrLf + vbCrLf + vbCrLf + "科", Font, System.Drawing.Brushes.Black, marginX + 7, marginY + 240)
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 9, marginX + 41, marginY + 370)
            '縦線名前と性別
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 9, marginX + 150, marginY + 80)
            e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 180, marginY + 35)

            e.Graphics.DrawLine(skyblue, marginX, marginY + 80, marginX + 251, marginY + 80)
            If Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) < 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 100, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 4 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 80, marginY + 115)
            ElseIf Len(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value) = 5 Then
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 60, marginY + 115)
            Else
                e.Graphics.DrawString(DataGridView1.Rows.Item(SeitoNum - 1).Cells(1).Value, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 45, marginY + 115)
            End If
            '横線名前と国語
            '横線国語と社会
            e.Graphics.DrawLine(skyblue, marginX, marginY + 180, marginX + 251, marginY + 180)
            '順位と時間の区切り
            e.Graphics.DrawLine(skyblue, marginX, marginY + 370, marginX + 251, marginY + 370)
            e.Graphics.DrawLine(skyblue, marginX + 150, marginY + 180, marginX + 150, marginY + 280)
            '運動能力、生活、、保護者
            e.Graphics.DrawString("リーダー", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 385)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 420, marginX + 251, marginY + 420)
            e.Graphics.DrawString("運動能力", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 435)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 470, marginX + 251, marginY + 470)
            e.Graphics.DrawString("保　　護", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 485)
            e.Graphics.DrawLine(skyblue, marginX, marginY + 520, marginX + 251, marginY + 520)
            e.Graphics.DrawLine(skyblue, marginX + 100, marginY + 370, marginX + 100, marginY + 611)
            '生活と保護者の区別
            e.Graphics.DrawString("生　・　準", Font, System.Drawing.Brushes.Black, marginX + 120, marginY + 485)
            '特記事項
            e.Graphics.DrawString("特記事項", Font, System.Drawing.Brushes.Black, marginX + 5, marginY + 555)
            '教科
            '国語と算数
            e.Graphics.DrawString("国/算/社/理" + vbCrLf + "　　（×２）", Fontpoint, System.Drawing.Brushes.Black, marginX + 50, marginY + 190)
            '国語と算数のすじ
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 230, marginX + 251, marginY + 230)
            e.Graphics.DrawString((CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(5).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(7).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(9).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(11).Value)) * 2, Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 73, marginY + 240)
            '社会と理科
            e.Graphics.DrawString("音/図/体/家", Fontpoint, System.Drawing.Brushes.Black, marginX + 155, marginY + 195)
            e.Graphics.DrawString(CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(13).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(15).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(17).Value) + CInt(DataGridView1.Rows.Item(SeitoNum - 1).Cells(19).Value), Font_2_seitoname, System.Drawing.Brushes.Black, marginX + 187, marginY + 240)
            '合計
            e.Graphics.DrawLine(skyblue, marginX + 41, marginY + 280, marginX + 251, marginY + 280)
            e.Graphics.DrawString("合計", Font, System.Drawing.Brushes.Black, marginX + 50, marginY + 290)
            '性別色付
            e.Graphics.DrawString(SeitoName, Fonttotal, System.Drawing.Brushes.Black, marginX + 120, marginY + 310)
            If DataGridView1.Rows.Item(SeitoNum - 1).Cells(2).Value = "男" Then
                e.Graphics.DrawLine(bulu, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            Else
                e.Graphics.DrawLine(pink, marginX + 2, marginY + 16, marginX + 249, marginY + 16)
            End If
            e.Graphics.DrawLine(skyblue, marginX, marginY + 22, marginX + 251, marginY + 22)
            ' The fourth card is the last one on a page. If a row remains there is another page,
            ' and SeitoNum stays on this card's row, so the next call's increment starts the new
            ' page at the following row. With 10 rows, the pages hold rows 1–4, 5–8 and 9–10.
            If SeitoNum < DataGridView1.Rows.Count Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                CurrentPage = 0
                SeitoNum = 0
                JyunDanJyo = 0
            End If
        Else
            e.HasMorePages = False
            CurrentPage = 0
            SeitoNum = 0
            JyunDanJyo = 0
        End If
    End Sub
    ''' <summary>
    ''' Sorts the grid, previews the cards, and only then asks for a printer and prints. It uses
    ''' whatever rows the grid holds at that moment. The sort reorders DataGridView1 itself, and
    ''' that is the order PrintPage walks and counts the rank in.
    ''' </summary>
    Private Sub Btn_Class_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Class.Click
        '進行状況表示ラベルの更新
        Lbl_Prog.Text = "進行状況：級分け用個票印刷中…"
        '印刷データの整理
        DataGridView1.Sort(New RowComparer(System.Windows.Forms.SortOrder.Descending))

        ' The grid has just been sorted in descending order with RowComparer. This notice says
        ' that the preview comes first and that the print dialog appears once the preview is
        ' closed.
        MsgBox("印刷プレビュー表示後に印刷を開始します。" & Chr(13) & Chr(10) & "「閉じる」ボタンで閉じれば、印刷用フォームが表示されます。" & Chr(13) & Chr(10) & "プリントドキュメントはA4に最適化されています。", MsgBoxStyle.Information, App_Name)
        ' The counters are zeroed before the preview, so it starts at row 1 and rank 1 whatever
        ' earlier jobs left in them.
        CurrentPage = 0
        SeitoNum = 0
        JyunDanJyo = 0

        PrintDocument1.DocumentName = App_Name
        ' Four cards of 250 units each need about 10 inches of width, which landscape orientation
        ' gives on A4.
        PrintDocument1.DefaultPageSettings.Landscape = True

        ' The preview renders every page by running PrintPage to the end, which zeroes the
        ' counters again, so the Print call below also starts from the first row. The preview's
        ' own print button is hidden by PrintPreviewDialog1_Load, so printing goes only through
        ' the dialog below.
        PrintPreviewDialog1.ShowDialog()
        '印刷ダイアログを表示する
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            ' Mono's preview leaves its preview controller on the document; print to the printer.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            ' Prints with the same handler and counters as the preview. Cancelling the print
            ' dialog prints nothing, but the label still reports completion.
            PrintDocument1.Print()
        End If

        '進行状況表示ラベルの更新
        Lbl_Prog.Text = "進行状況：級分け用個票印刷完了！"
    End Sub
#End Region

#Region "印刷プレビュー上書印刷」ボタン無効化"
    ''' <summary>
    ''' Looks up the preview's tool strip and its print button by their control names and hides the
    ''' button. If no tool strip with that name is found, the dialog is shown unchanged.
    ''' </summary>
    Private Sub PrintPreviewDialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewDialog1.Load
        Dim toolStrip As ToolStrip
        toolStrip = TryCast(PrintPreviewDialog1.Controls("toolStrip1"), ToolStrip)
        If toolStrip IsNot Nothing Then
            toolStrip.Items("printToolStripButton").Visible = False
        End If
    End Sub
#End Region

#Region "クラス補助関数"
    ''' <summary>
    ''' Builds a name-to-control table of every control nested anywhere under Container by walking
    ''' the child collections recursively; Container itself is not added.
    ''' </summary>
    Public Shared Function CreateControlCollection(ByVal Container As System.Windows.Forms.Control) As System.Collections.Hashtable
        Dim rtnHashtable As New System.Collections.Hashtable
        AppendControlCollection(Container, rtnHashtable)
        Return rtnHashtable
    End Function

    Private Shared Sub AppendControlCollection(ByVal Container As System.Windows.Forms.Control, _
        ByVal Hash As System.Collections.Hashtable)
        ' The walk is depth first: a control's children are added before the control itself.
        ' Assigning through Hash.Item replaces an existing key, so when two controls share a name
        ' the one visited last is kept.
        For Each ctrl As Control In Container.Controls
            If ctrl.Controls.Count > 0 Then
                AppendControlCollection(ctrl, Hash)
            End If
            Hash.Item(ctrl.Name) = ctrl
        Next
    End Sub
#End Region

#End Region

End Class
