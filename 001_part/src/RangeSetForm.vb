''' <summary>
''' 書出セル番号変更(認証後のみ)。ExcelCellsPathModule の書出先セルを一覧で表示・変更し、
''' 保存すると Setting\CellSetting.seia に書き出して、次のデータ書出から使う。
''' </summary>
Public Class RangeSetForm

    ''' <summary>
    ''' Each line is split at its first "=", so "Teig_KokuRange_Array=P3,C3,D3,E3,F3" becomes the
    ''' row ("Teig_KokuRange_Array", "P3,C3,D3,E3,F3").
    ''' </summary>
    Private Sub RangeSetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Line As String In ExcelCellsPathModule.CellSetting_Lines()
            Dim Pos As Integer = Line.IndexOf("="c)
            DataGridView1.Rows.Add(Line.Substring(0, Pos), Line.Substring(Pos + 1))
        Next
    End Sub

    Private Sub Btn_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Save.Click
        Dim Lines As New List(Of String)
        For Each Row As DataGridViewRow In DataGridView1.Rows
            ' Rows are joined back in grid order. An empty cell becomes "" through CStr, so a line
            ' such as "Teig_SanRange_Array=" still reaches CellSetting_Saves.
            Lines.Add(CStr(Row.Cells(0).Value) & "=" & CStr(Row.Cells(1).Value))
        Next
        Try
            ExcelCellsPathModule.CellSetting_Saves(Lines)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, Setting.App_Ver)
            ' When the save throws, the form stays open and keeps the edits, so the user can
            ' correct a line and save again.
            Exit Sub
        End Try
        MsgBox("書出セル番号を保存しました。", MsgBoxStyle.Information, Setting.App_Ver)
        Close()
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Close()
    End Sub
End Class
