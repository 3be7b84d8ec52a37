' Loads one class's year-end achievement sheet from Excel into the form's labels. The method opens
' the workbook under the application folder and reads a fixed grid from the first worksheet: 40
' student rows across 50 columns. Each cell goes into the label whose key is built from the
' student number, a subject prefix and an item number. Labels are found through the table from
' CreateControlCollection, so the sheet layout and the label names must stay in step. On both the
' normal and the error path, Excel COM objects are released through MRComObject, innermost first.
Imports VB = Microsoft.VisualBasic
Imports Excel = Microsoft.Office.Interop.Excel ' Excel クラスキー(COMオブジェクト[RCW])

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '成績Excelファイル読込(到達度表)
    Private Sub Excel_DataLoad_Kimatsu(ByVal Gakki_Folde As String, ByVal FOLDE_Name As String, ByVal EXL_Name As String)

        '処理中のカーソル表示
        Me.Cursor = Cursors.WaitCursor
        ' Each COM object has its own variable set to Nothing, so the Catch block can tell which
        ' ones were created and release only those.
        Dim xlApp As Excel.Application = Nothing

        Dim xlBooks As Excel.Workbooks = Nothing
        Dim xlBook As Excel.Workbook = Nothing

        Dim xlSheet As Excel.Worksheet = Nothing

        Dim xlRange As Excel.Range = Nothing
        Dim xlCell As Excel.Range = Nothing
        Try
            ' Keys take the form "Lbl" & student & subject prefix & "_" & item; if a key has no
            ' entry, ColHT(idxName) is Nothing and the .Text access throws into the Catch.
            Dim ColHT As Hashtable      '各開始値代入用ハッシュテーブル
            Dim stPath As String        'ファイルパス
            Dim X As Integer            '行指定
            Dim Y As Integer            '列指定

            Dim idxName As String       'インデックス名代入用

            Dim j As Integer, k As Integer

            '開始値用ハッシュテーブル
            ColHT = CreateControlCollection(Me)

            'Excelアプリケーションを生成
            xlApp = New Excel.Application()

            'Excelを開くパスファイルの指定＆オブジェクト型変数に代入
            stPath = Application.StartupPath & "\" & Gakki_Folde & "\" & FOLDE_Name & "\" & EXL_Name

            ' Workbooks is kept in its own variable instead of being chained, so it can be
            ' released on its own later.
            xlBooks = xlApp.Workbooks
            ' The path is StartupPath\Gakki_Folde\FOLDE_Name\EXL_Name; if the file is missing,
            ' Open throws and the Catch reports it.
            xlBook = xlBooks.Open(stPath) 'Workbookを開く


            ' Only the first sheet by index is read, whatever its name.
            xlSheet = xlBook.Worksheets(1) 'シートを指定します。
            ' Exl_Visible decides whether the Excel window is shown while the cells are read.
            xlApp.Visible = Exl_Visible
            'シートのセルを取得します。
            xlRange = xlSheet.Cells

            ' Covers 40 students on sheet rows 4 to 43 (X = intX + 3); intX is declared implicitly
            ' by this loop.
            For intX = 1 To 40
                '各生徒毎の行指定
                X = intX + 3

                ' Each subject block adds a fixed offset to its counter to reach its columns: Koku
                ' 3-7, Sya 8-11, San 12-15, Rika 16-19, Sei 20-22, On 23-26, Zu 27-30, Kate 31-34,
                ' Tai 35-38, Kou 39-48, Toku 49-52. Widening one block means shifting the offset
                ' of every block after it.
                For j = 1 To 5
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = j + 2

                    'インデックス名(Lbl☆Koku_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Koku_" & CStr(j)

                    ' For example, intX = 2 and j = 3 read row 5, column 5 into the label keyed
                    ' Lbl2Koku_3.
                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)

                Next

                For k = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 7

                    'インデックス名(Lbl☆Sya_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Sya_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next

                For j = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = j + 11

                    'インデックス名(Lbl☆San_◇になる)
                    idxName = "Lbl" & CStr(intX) & "San_" & CStr(j)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next
                For j = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = j + 15

                    'インデックス名(Lbl☆Rika_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Rika_" & CStr(j)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next
                For k = 1 To 3
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 19

                    'インデックス名(Lbl☆Sei_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Sei_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next
                For j = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = j + 22

                    'インデックス名(Lbl☆On_◇になる)
                    idxName = "Lbl" & CStr(intX) & "On_" & CStr(j)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next
                For k = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 26

                    'インデックス名(Lbl☆Zu_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Zu_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next

                For k = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 30

                    'インデックス名(Lbl☆Kate_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Kate_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next


                For k = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 34

                    'インデックス名(Lbl☆Tai_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Tai_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                    ColHT(idxName).Text = CStr(xlCell.Value)

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next

                ' The Kou and Toku columns hold marks rather than values, so only a "○" is copied
                ' and every other cell shows "-".
                For j = 1 To 10
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = j + 38

                    'インデックス名(Lbl☆Kou_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Kou_" & CStr(j)

                    xlCell = xlRange(X, Y)
                    If xlCell.Value = "○" Then
                        'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                        ColHT(idxName).Text = CStr(xlCell.Value)
                    Else
                        ' An empty cell compares as an empty string, so it also lands here and
                        ' shows "-".
                        ColHT(idxName).Text = "-"
                    End If

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next
                For k = 1 To 4
                    '各生徒毎の列指定(列は各数値とそれに近い値をシートからハッシュテーブルの開始点と同じ位置に取得する[到達度の数値]
                    Y = k + 48

                    'インデックス名(Lbl☆Toku_◇になる)
                    idxName = "Lbl" & CStr(intX) & "Toku_" & CStr(k)

                    xlCell = xlRange(X, Y)
                    If xlCell.Value = "○" Then
                        'ArageのGet_ValueをDataという引数に代入→ハッシュテーブルの開始(左上の)ラベルに代入
                        ColHT(idxName).Text = CStr(xlCell.Value)
                    Else
                        ColHT(idxName).Text = "-"
                    End If

                    'COMオブジェクト解放
                    MRComObject(xlCell, False)
                Next

            Next


            'COMオブジェクト解放
            MRComObject(xlRange, False)

            ' Set to full once all rows are read; the Finally block puts it back to 0 as soon as
            ' the method ends.
            ProgressBar.Value = 100


            'メッセージを表示しない。
            xlApp.DisplayAlerts = False

            'SheetのCOMオブジェクト解放
            MRComObject(xlSheet, False)

            'BookをCloseする
            xlBook.Close()

            'BookのCOMオブジェクト解放
            MRComObject(xlBook, False)

            'BooksのCOMオブジェクト解放
            MRComObject(xlBooks, False)

            'メッセージを表示する。
            xlApp.DisplayAlerts = True

            'Excelを終了する
            xlApp.Quit()

            'ExcelオブジェクトのCOMオブジェクト解放
            MRComObject(xlApp, False)

        Catch ex As Exception
            ' Any failure, from a missing file to a missing label key, is shown to the user and
            ' logged to Log.txt before cleanup.
            MsgBox("Error!" & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Exclamation, "Error!")
            WriteLog("Log.txt", "読込エラー" & ex.Message)
            ' Releases follow the same order as the normal path (cell, range, sheet, book, books,
            ' application), so nothing outer is freed while an inner reference is still held.
            If xlCell IsNot Nothing Then MRComObject(xlCell, False)
            If xlRange IsNot Nothing Then MRComObject(xlRange, False)
            If xlSheet IsNot Nothing Then MRComObject(xlSheet, False)
            If xlBook IsNot Nothing Then
                ' Close(False) closes without saving, so no save prompt can block the error path.
                xlBook.Close(False)
                MRComObject(xlBook, False)
            End If
            If xlBooks IsNot Nothing Then MRComObject(xlBooks, False)
            If xlApp IsNot Nothing Then
                ' Quit runs before the final release so the Excel process is shut down, not only
                ' detached from this program.
                xlApp.Quit()
                MRComObject(xlApp, False)
            End If
        Finally
            '処理終了時にプログレスバーの状態を戻す
            ProgressBar.Value = 0
            ' The cursor is restored here so it returns to normal whether the load succeeded or
            ' failed.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
