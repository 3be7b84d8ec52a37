''' <summary>
''' 個票印刷用の並び順。女子の行をすべて先に、続けて男子の行(セル2)を並べ、それぞれの中は評定計
''' (セル3)を数値として指定の順に、同点はID(セル0)の小さい順にする。PrintPage の順位は女子から男子に
''' 変わる行で1に戻るので、この並びを前提にしている。
''' </summary>
Public Class RowComparer
    Implements System.Collections.IComparer

    Private ReadOnly Order As SortOrder

    Public Sub New(ByVal Order As SortOrder)
        Me.Order = Order
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        Dim Row1 As DataGridViewRow = CType(x, DataGridViewRow)
        Dim Row2 As DataGridViewRow = CType(y, DataGridViewRow)
        '女子が先
        Dim Result As Integer = (CStr(Row1.Cells(2).Value) = "男").CompareTo(CStr(Row2.Cells(2).Value) = "男")
        '評定計
        If Result = 0 Then
            ' CInt throws for a 評定計 that is not a number.
            Result = CInt(Row1.Cells(3).Value).CompareTo(CInt(Row2.Cells(3).Value))
            ' Only the score step is negated, so 女 stays first and equal scores keep ascending IDs
            ' in either order.
            If Order = SortOrder.Descending Then Result = -Result
        End If
        '同点はID順
        If Result = 0 Then
            Result = CInt(Row1.Cells(0).Value).CompareTo(CInt(Row2.Cells(0).Value))
        End If
        Return Result
    End Function
End Class
