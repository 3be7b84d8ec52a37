Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' 個人シート(3～42枚目)の書出先セル。*_Range は1セルのアドレス、*_Array は列と行を交互に並べた配列
''' (2要素で1セル)。Teig は低学年、Chug は3年生・4年生、Koug は高学年用。
''' Setting\CellSetting.seia があれば、起動時に CellSetting_Loads がその内容で既定値を上書きする。
''' ファイルは1行に「名前=セル」、配列はセルをカンマで区切る(例: Teig_KokuRange_Array=B3,C3,D3,E3,F3)。
''' </summary>
Module ExcelCellsPathModule

    '低学年　見出し
    Public Teig_NenCell_Range As String = "A1"
    ''' <summary>
    ''' All three grade groups default to the same six header addresses, A1 to K1 on every other
    ''' column of row 1. Each is a separate field, so a settings file can move one group's headers
    ''' without touching the others.
    ''' </summary>
    Public Teig_GakkiCell_Range As String = "C1"
    Public Teig_GaknenCell_Range As String = "E1"
    Public Teig_KumiCell_Range As String = "G1"
    Public Teig_SyubanCell_Range As String = "I1"
    Public Teig_NameCell_Range As String = "K1"
    '低学年　評価(列, 行, 列, 行, …)
    Public Teig_KokuRange_Array() As String = {"B", "3", "C", "3", "D", "3", "E", "3", "F", "3"}
    ''' <summary>
    ''' Each *_Array holds two entries per cell, so its length is twice the cell count: 10 entries
    ''' for five Koku cells, 8 for four San cells. CellSetting_Apply refuses a line that changes
    ''' that length, so a settings file can move cells but never add or drop one.
    ''' </summary>
    Public Teig_SanRange_Array() As String = {"B", "5", "C", "5", "D", "5", "E", "5"}
    ''' <summary>
    ''' Teig_SeiRange_Array is the only Sei array. Only the band 1 branch of Excel_DataSave reads
    ''' it, writing Lbl{n}Sei_1 to Sei_3 to B7, C7 and D7.
    ''' </summary>
    Public Teig_SeiRange_Array() As String = {"B", "7", "C", "7", "D", "7"}
    Public Teig_OnRange_Array() As String = {"B", "8", "C", "8", "D", "8", "E", "8"}
    Public Teig_ZuRange_Array() As String = {"B", "9", "C", "9", "D", "9", "E", "9"}
    ''' <summary>
    ''' This group has three Tai cells where the Chug_ and Koug_ groups have four. The band 1 writer
    ''' loops 1 To 3 over it, which matches its 6 entries.
    ''' </summary>
    Public Teig_TaiRange_Array() As String = {"B", "11", "C", "11", "D", "11"}
    ''' <summary>
    ''' Ten Kou cells run along row 12 from B to K. The writer's tenth pass takes entries 18 and 19,
    ''' which gives K12.
    ''' </summary>
    Public Teig_KouRange_Array() As String = {"B", "12", "C", "12", "D", "12", "E", "12", "F", "12", "G", "12", "H", "12", "I", "12", "J", "12", "K", "12"}
    ''' <summary>
    ''' On band 1 sheets only two Toku cells, B13 and C13, take Lbl{n}Toku_1 and Toku_2. Toku_4 goes
    ''' to Teig_Toku3_Range instead of a third array pair.
    ''' </summary>
    Public Teig_TokuRange_Array() As String = {"B", "13", "C", "13"}
    ''' <summary>
    ''' This is a single address, so CellSetting_Apply accepts exactly one cell for it, for example
    ''' Teig_Toku3_Range=D13.
    ''' </summary>
    Public Teig_Toku3_Range As String = "D13"
    '低学年　出欠(授業日数・出停忌引・欠席・出席日数、列は月)
    Public Teig_NissJyugyo1_Range As String = "B15"
    ''' <summary>
    ''' Month n of each attendance row sits in column n+1, so month 1 is column B and month 12 is
    ''' column M. The four rows are 15 to 18, in the same order in all three groups.
    ''' </summary>
    Public Teig_NissJyugyo2_Range As String = "C15"
    Public Teig_NissJyugyo3_Range As String = "D15"
    Public Teig_NissJyugyo4_Range As String = "E15"
    Public Teig_NissJyugyo5_Range As String = "F15"
    Public Teig_NissJyugyo6_Range As String = "G15"
    Public Teig_NissJyugyo7_Range As String = "H15"
    Public Teig_NissJyugyo8_Range As String = "I15"
    Public Teig_NissJyugyo9_Range As String = "J15"
    Public Teig_NissJyugyo10_Range As String = "K15"
    Public Teig_NissJyugyo11_Range As String = "L15"
    Public Teig_NissJyugyo12_Range As String = "M15"
    Public Teig_NissSyutei1_Range As String = "B16"
    Public Teig_NissSyutei2_Range As String = "C16"
    Public Teig_NissSyutei3_Range As String = "D16"
    Public Teig_NissSyutei4_Range As String = "E16"
    Public Teig_NissSyutei5_Range As String = "F16"
    Public Teig_NissSyutei6_Range As String = "G16"
    Public Teig_NissSyutei7_Range As String = "H16"
    Public Teig_NissSyutei8_Range As String = "I16"
    Public Teig_NissSyutei9_Range As String = "J16"
    Public Teig_NissSyutei10_Range As String = "K16"
    Public Teig_NissSyutei11_Range As String = "L16"
    Public Teig_NissSyutei12_Range As String = "M16"
    Public Teig_NissKesseki1_Range As String = "B17"
    Public Teig_NissKesseki2_Range As String = "C17"
    Public Teig_NissKesseki3_Range As String = "D17"
    Public Teig_NissKesseki4_Range As String = "E17"
    Public Teig_NissKesseki5_Range As String = "F17"
    Public Teig_NissKesseki6_Range As String = "G17"
    Public Teig_NissKesseki7_Range As String = "H17"
    Public Teig_NissKesseki8_Range As String = "I17"
    Public Teig_NissKesseki9_Range As String = "J17"
    Public Teig_NissKesseki10_Range As String = "K17"
    Public Teig_NissKesseki11_Range As String = "L17"
    Public Teig_NissKesseki12_Range As String = "M17"
    Public Teig_NissSyusseki1_Range As String = "B18"
    Public Teig_NissSyusseki2_Range As String = "C18"
    Public Teig_NissSyusseki3_Range As String = "D18"
    Public Teig_NissSyusseki4_Range As String = "E18"
    Public Teig_NissSyusseki5_Range As String = "F18"
    Public Teig_NissSyusseki6_Range As String = "G18"
    Public Teig_NissSyusseki7_Range As String = "H18"
    Public Teig_NissSyusseki8_Range As String = "I18"
    Public Teig_NissSyusseki9_Range As String = "J18"
    Public Teig_NissSyusseki10_Range As String = "K18"
    Public Teig_NissSyusseki11_Range As String = "L18"
    Public Teig_NissSyusseki12_Range As String = "M18"

    '3年生・4年生　見出し
    Public Chug_NenCell_Range As String = "A1"
    ''' <summary>
    ''' The Chug_ header defaults are the same addresses as the Teig_ ones.
    ''' </summary>
    Public Chug_GakkiCell_Range As String = "C1"
    Public Chug_GaknenCell_Range As String = "E1"
    Public Chug_KumiCell_Range As String = "G1"
    Public Chug_SyubanCell_Range As String = "I1"
    Public Chug_NameCell_Range As String = "K1"
    '3年生・4年生　評価(列, 行, 列, 行, …)
    Public Chug_KokuRange_Array() As String = {"B", "3", "C", "3", "D", "3", "E", "3", "F", "3"}
    ''' <summary>
    ''' Sya (row 4) and Rika (row 6) exist only in the Chug_ and Koug_ groups. Band 1 sheets have no
    ''' array for them and get Sei on row 7 instead.
    ''' </summary>
    Public Chug_SyaRange_Array() As String = {"B", "4", "C", "4", "D", "4", "E", "4"}
    Public Chug_SanRange_Array() As String = {"B", "5", "C", "5", "D", "5", "E", "5"}
    Public Chug_RikaRange_Array() As String = {"B", "6", "C", "6", "D", "6", "E", "6"}
    Public Chug_OnRange_Array() As String = {"B", "8", "C", "8", "D", "8", "E", "8"}
    Public Chug_ZuRange_Array() As String = {"B", "9", "C", "9", "D", "9", "E", "9"}
    ''' <summary>
    ''' There are four Tai cells, B11 to E11, and the band 2 loop reads them with 1 To 4.
    ''' </summary>
    Public Chug_TaiRange_Array() As String = {"B", "11", "C", "11", "D", "11", "E", "11"}
    Public Chug_KouRange_Array() As String = {"B", "12", "C", "12", "D", "12", "E", "12", "F", "12", "G", "12", "H", "12", "I", "12", "J", "12", "K", "12"}
    ''' <summary>
    ''' All four Toku cells, B13 to E13, are in one array here, unlike the Teig_ group's two-cell
    ''' array plus a separate D13 field. For 3年生用 the writer blanks the third pair, D13.
    ''' </summary>
    Public Chug_TokuRange_Array() As String = {"B", "13", "C", "13", "D", "13", "E", "13"}
    '3年生・4年生　出欠(授業日数・出停忌引・欠席・出席日数、列は月)
    Public Chug_NissJyugyo1_Range As String = "B15"
    ''' <summary>
    ''' The Chug_ and Koug_ attendance fields repeat the Teig_ layout cell for cell: rows 15 to 18,
    ''' columns B to M.
    ''' </summary>
    Public Chug_NissJyugyo2_Range As String = "C15"
    Public Chug_NissJyugyo3_Range As String = "D15"
    Public Chug_NissJyugyo4_Range As String = "E15"
    Public Chug_NissJyugyo5_Range As String = "F15"
    Public Chug_NissJyugyo6_Range As String = "G15"
    Public Chug_NissJyugyo7_Range As String = "H15"
    Public Chug_NissJyugyo8_Range As String = "I15"
    Public Chug_NissJyugyo9_Range As String = "J15"
    Public Chug_NissJyugyo10_Range As String = "K15"
    Public Chug_NissJyugyo11_Range As String = "L15"
    Public Chug_NissJyugyo12_Range As String = "M15"
    Public Chug_NissSyutei1_Range As String = "B16"
    Public Chug_NissSyutei2_Range As String = "C16"
    Public Chug_NissSyutei3_Range As String = "D16"
    Public Chug_NissSyutei4_Range As String = "E16"
    Public Chug_NissSyutei5_Range As String = "F16"
    Public Chug_NissSyutei6_Range As String = "G16"
    Public Chug_NissSyutei7_Range As String = "H16"
    Public Chug_NissSyutei8_Range As String = "I16"
    Public Chug_NissSyutei9_Range As String = "J16"
    Public Chug_NissSyutei10_Range As String = "K16"
    Public Chug_NissSyutei11_Range As String = "L16"
    Public Chug_NissSyutei12_Range As String = "M16"
    Public Chug_NissKesseki1_Range As String = "B17"
    Public Chug_NissKesseki2_Range As String = "C17"
    Public Chug_NissKesseki3_Range As String = "D17"
    Public Chug_NissKesseki4_Range As String = "E17"
    Public Chug_NissKesseki5_Range As String = "F17"
    Public Chug_NissKesseki6_Range As String = "G17"
    Public Chug_NissKesseki7_Range As String = "H17"
    Public Chug_NissKesseki8_Range As String = "I17"
    Public Chug_NissKesseki9_Range As String = "J17"
    Public Chug_NissKesseki10_Range As String = "K17"
    Public Chug_NissKesseki11_Range As String = "L17"
    Public Chug_NissKesseki12_Range As String = "M17"
    Public Chug_NissSyusseki1_Range As String = "B18"
    Public Chug_NissSyusseki2_Range As String = "C18"
    Public Chug_NissSyusseki3_Range As String = "D18"
    Public Chug_NissSyusseki4_Range As String = "E18"
    Public Chug_NissSyusseki5_Range As String = "F18"
    Public Chug_NissSyusseki6_Range As String = "G18"
    Public Chug_NissSyusseki7_Range As String = "H18"
    Public Chug_NissSyusseki8_Range As String = "I18"
    Public Chug_NissSyusseki9_Range As String = "J18"
    Public Chug_NissSyusseki10_Range As String = "K18"
    Public Chug_NissSyusseki11_Range As String = "L18"
    Public Chug_NissSyusseki12_Range As String = "M18"

    '高学年　見出し
    Public Koug_NenCell_Range As String = "A1"
    Public Koug_GakkiCell_Range As String = "C1"
    Public Koug_GaknenCell_Range As String = "E1"
    Public Koug_KumiCell_Range As String = "G1"
    Public Koug_SyubanCell_Range As String = "I1"
    Public Koug_NameCell_Range As String = "K1"
    '高学年　評価(列, 行, 列, 行, …)
    Public Koug_KokuRange_Array() As String = {"B", "3", "C", "3", "D", "3", "E", "3", "F", "3"}
    Public Koug_SyaRange_Array() As String = {"B", "4", "C", "4", "D", "4", "E", "4"}
    Public Koug_SanRange_Array() As String = {"B", "5", "C", "5", "D", "5", "E", "5"}
    Public Koug_RikaRange_Array() As String = {"B", "6", "C", "6", "D", "6", "E", "6"}
    Public Koug_OnRange_Array() As String = {"B", "8", "C", "8", "D", "8", "E", "8"}
    Public Koug_ZuRange_Array() As String = {"B", "9", "C", "9", "D", "9", "E", "9"}
    ''' <summary>
    ''' Only the Koug_ group has a Kate array, on row 10, and only the band 3 writer reads it.
    ''' </summary>
    Public Koug_KateRange_Array() As String = {"B", "10", "C", "10", "D", "10", "E", "10"}
    Public Koug_TaiRange_Array() As String = {"B", "11", "C", "11", "D", "11", "E", "11"}
    Public Koug_KouRange_Array() As String = {"B", "12", "C", "12", "D", "12", "E", "12", "F", "12", "G", "12", "H", "12", "I", "12", "J", "12", "K", "12"}
    ''' <summary>
    ''' Koug_TokuRange_Array has the same four cells as the Chug_ group. The band 3 writer has no
    ''' 3年生用 rule, so all four cells are written from their labels.
    ''' </summary>
    Public Koug_TokuRange_Array() As String = {"B", "13", "C", "13", "D", "13", "E", "13"}
    '高学年　出欠(授業日数・出停忌引・欠席・出席日数、列は月)
    Public Koug_NissJyugyo1_Range As String = "B15"
    Public Koug_NissJyugyo2_Range As String = "C15"
    Public Koug_NissJyugyo3_Range As String = "D15"
    Public Koug_NissJyugyo4_Range As String = "E15"
    Public Koug_NissJyugyo5_Range As String = "F15"
    Public Koug_NissJyugyo6_Range As String = "G15"
    Public Koug_NissJyugyo7_Range As String = "H15"
    Public Koug_NissJyugyo8_Range As String = "I15"
    Public Koug_NissJyugyo9_Range As String = "J15"
    Public Koug_NissJyugyo10_Range As String = "K15"
    Public Koug_NissJyugyo11_Range As String = "L15"
    Public Koug_NissJyugyo12_Range As String = "M15"
    Public Koug_NissSyutei1_Range As String = "B16"
    Public Koug_NissSyutei2_Range As String = "C16"
    Public Koug_NissSyutei3_Range As String = "D16"
    Public Koug_NissSyutei4_Range As String = "E16"
    Public Koug_NissSyutei5_Range As String = "F16"
    Public Koug_NissSyutei6_Range As String = "G16"
    Public Koug_NissSyutei7_Range As String = "H16"
    Public Koug_NissSyutei8_Range As String = "I16"
    Public Koug_NissSyutei9_Range As String = "J16"
    Public Koug_NissSyutei10_Range As String = "K16"
    Public Koug_NissSyutei11_Range As String = "L16"
    Public Koug_NissSyutei12_Range As String = "M16"
    Public Koug_NissKesseki1_Range As String = "B17"
    Public Koug_NissKesseki2_Range As String = "C17"
    Public Koug_NissKesseki3_Range As String = "D17"
    Public Koug_NissKesseki4_Range As String = "E17"
    Public Koug_NissKesseki5_Range As String = "F17"
    Public Koug_NissKesseki6_Range As String = "G17"
    Public Koug_NissKesseki7_Range As String = "H17"
    Public Koug_NissKesseki8_Range As String = "I17"
    Public Koug_NissKesseki9_Range As String = "J17"
    Public Koug_NissKesseki10_Range As String = "K17"
    Public Koug_NissKesseki11_Range As String = "L17"
    Public Koug_NissKesseki12_Range As String = "M17"
    Public Koug_NissSyusseki1_Range As String = "B18"
    Public Koug_NissSyusseki2_Range As String = "C18"
    Public Koug_NissSyusseki3_Range As String = "D18"
    Public Koug_NissSyusseki4_Range As String = "E18"
    Public Koug_NissSyusseki5_Range As String = "F18"
    Public Koug_NissSyusseki6_Range As String = "G18"
    Public Koug_NissSyusseki7_Range As String = "H18"
    Public Koug_NissSyusseki8_Range As String = "I18"
    Public Koug_NissSyusseki9_Range As String = "J18"
    Public Koug_NissSyusseki10_Range As String = "K18"
    Public Koug_NissSyusseki11_Range As String = "L18"
    Public Koug_NissSyusseki12_Range As String = "M18"

    ''' <summary>全項目を「名前=セル」の行で返す。</summary>
    Public Function CellSetting_Lines() As List(Of String)
        ' Every public field of the module becomes one line, whether or not a writer reads it.
        ' Each value is read through GetValue(Nothing) because module fields are shared.
        Dim Lines As New List(Of String)
        For Each Field As FieldInfo In GetType(ExcelCellsPathModule).GetFields()
            Dim Value As Object = Field.GetValue(Nothing)
            ' An array such as {"B","3","C","3"} is joined pair by pair into "B3,C3". A String
            ' field is written as it stands.
            If TypeOf Value Is String() Then
                Dim Arr() As String = CType(Value, String())
                Dim Cells As New List(Of String)
                ' Stepping by 2 up to Length-2 visits each pair once. For 10 entries, i runs 0, 2,
                ' 4, 6, 8, giving five cells. An empty array runs no pass and leaves the
                ' right-hand side empty.
                For i As Integer = 0 To Arr.Length - 2 Step 2
                    Cells.Add(Arr(i) & Arr(i + 1))
                Next
                Value = String.Join(",", Cells)
            End If
            ' Each result reads like Teig_NameCell_Range=K1 or Teig_TokuRange_Array=B13,C13, the
            ' same form CellSetting_Apply parses.
            Lines.Add(Field.Name & "=" & CStr(Value))
        Next
        Return Lines
    End Function

    ''' <summary>「名前=セル」の行を各項目に設定する。正しくない行があれば例外とし、どの項目も変えない。</summary>
    Private Sub CellSetting_Apply(ByVal Lines As IEnumerable(Of String))
        ' Parsed values wait here, keyed by field, and are assigned only after the last line. When
        ' two lines name the same field, the later one replaces the earlier, so the last line
        ' wins.
        Dim Values As New Dictionary(Of FieldInfo, Object)
        For Each Line As String In Lines
            ' Only the first "=" splits the name from the value. A line without one, such as a
            ' blank line, is skipped.
            Dim Pos As Integer = Line.IndexOf("="c)
            If Pos < 0 Then Continue For
            ' GetField matches the exact public name. An unknown or misspelt name is skipped
            ' without error, and that field keeps its value.
            Dim Field As FieldInfo = GetType(ExcelCellsPathModule).GetField(Line.Substring(0, Pos))
            If Field Is Nothing Then Continue For
            Dim Arr As New List(Of String)
            ' The value is split on commas, and each piece is trimmed and upper-cased, so " b3,
            ' c3" reads as B3 and C3. An empty value gives one empty piece, which fails the
            ' pattern and throws.
            For Each Cell As String In Line.Substring(Pos + 1).Split(","c)
                ' The pattern accepts letters followed by digits and nothing else. AA10 passes,
                ' while $B$3, B3:C3 or a defined name throws.
                Dim M As Match = Regex.Match(Cell.Trim.ToUpper, "^([A-Z]+)([0-9]+)$")
                If Not M.Success Then Throw New ApplicationException("セル番号が正しくありません：" & Line)
                ' Column and row are stored as two separate entries, which rebuilds the same
                ' column, row layout the defaults use.
                Arr.Add(M.Groups(1).Value)
                Arr.Add(M.Groups(2).Value)
            Next
            ' A String field needs exactly one cell. "B3,C3" gives four entries and throws.
            If Field.FieldType Is GetType(String) Then
                If Arr.Count <> 2 Then Throw New ApplicationException("セル番号が正しくありません：" & Line)
                Values(Field) = Arr(0) & Arr(1)
            Else
                ' An array field must keep its current length, checked against the value it holds
                ' now. Teig_TaiRange_Array needs three cells, so a line with two or four cells
                ' throws.
                If Arr.Count <> CType(Field.GetValue(Nothing), String()).Length Then Throw New ApplicationException("セルの数が違います：" & Line)
                Values(Field) = Arr.ToArray
            End If
        Next
        For Each Pair As KeyValuePair(Of FieldInfo, Object) In Values
            Pair.Key.SetValue(Nothing, Pair.Value)
        Next
    End Sub

    ''' <summary>Setting\CellSetting.seia を読み込み、既定値を上書きする。</summary>
    Public Sub CellSetting_Loads()
        ' ReadAllLines throws when the Setting folder or the file is missing, and errors from
        ' CellSetting_Apply pass straight to the caller. Nothing here catches either.
        CellSetting_Apply(File.ReadAllLines(Application.StartupPath & "\Setting\CellSetting.seia"))
    End Sub

    ''' <summary>行を設定し、全項目を Setting\CellSetting.seia に保存する。</summary>
    Public Sub CellSetting_Saves(ByVal Lines As IEnumerable(Of String))
        ' Applying first means a bad line throws before the file is opened, so the file keeps its
        ' previous contents.
        CellSetting_Apply(Lines)
        ' CreateDirectory does nothing when Setting already exists.
        Directory.CreateDirectory(Application.StartupPath & "\Setting")
        ' The file is rewritten from CellSetting_Lines rather than from the given lines. It
        ' therefore lists every field, including ones the caller left out, and drops names the
        ' module does not have.
        File.WriteAllLines(Application.StartupPath & "\Setting\CellSetting.seia", CellSetting_Lines())
    End Sub
End Module
