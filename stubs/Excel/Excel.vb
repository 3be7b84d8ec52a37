' Stand-in for Microsoft Excel, a host program that is not rebuilt here. It holds only the members
' that 一覧表作成 and 評定・クラス分け補助 call, and reads and writes real .xls files through NPOI.
Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public ReadOnly Property Workbooks As New Workbooks

        Public Function CentimetersToPoints(ByVal Centimeters As Double) As Double
            Return Centimeters * 72 / 2.54
        End Function

        ''' <summary>
        ''' Does nothing in this stub, whereas Excel's Quit closes the Excel process.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Using stream As New FileStream(Filename, FileMode.Open, FileAccess.Read)
                Return New Workbook(Filename, New HSSFWorkbook(stream))
            End Using
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly FilePath As String
        Private ReadOnly Book As HSSFWorkbook

        Friend Sub New(ByVal FilePath As String, ByVal Book As HSSFWorkbook)
            Me.FilePath = FilePath
            Me.Book = Book
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(Book)
            End Get
        End Property

        Public Sub Save()
            Using stream As New FileStream(FilePath, FileMode.Create, FileAccess.Write)
                Book.Write(stream)
            End Using
        End Sub

        ' Closing without Save discards what was written since the last Save.
        Public Sub Close(Optional ByVal SaveChanges As Boolean = False)
            ' With no SaveChanges given, Excel asks whether to save a changed workbook while
            ' DisplayAlerts is on. This stub never asks and never reads DisplayAlerts.
            If SaveChanges Then Save()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly Book As HSSFWorkbook

        Friend Sub New(ByVal Book As HSSFWorkbook)
            Me.Book = Book
        End Sub

        ' Index counts from 1, as in Excel.
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Worksheet
            Get
                ' Takes only a number in this stub, whereas Excel's Item also accepts a sheet
                ' name.
                Return New Worksheet(Book.GetSheetAt(Index - 1))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly Sheet As ISheet

        Friend Sub New(ByVal Sheet As ISheet)
            Me.Sheet = Sheet
            PageSetup = New PageSetup(Sheet)
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet, 1, 1)
            End Get
        End Property

        ' One cell by its A1 address, such as "C12" or "$C$12".
        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                Dim address As String = Cell1.Replace("$", "").ToUpperInvariant()
                Dim column As Integer = 0
                Dim i As Integer = 0
                While i < address.Length AndAlso Char.IsLetter(address(i))
                    column = column * 26 + (AscW(address(i)) - AscW("A"c) + 1)
                    i += 1
                End While
                If column = 0 OrElse i = address.Length Then Throw New ArgumentException("Not a cell address: " & Cell1)
                Return New Range(Sheet, Integer.Parse(address.Substring(i)), column)
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
    End Class

    Public Class Range
        Private ReadOnly Sheet As ISheet
        Private ReadOnly Row As Integer
        Private ReadOnly Column As Integer

        Friend Sub New(ByVal Sheet As ISheet, ByVal Row As Integer, ByVal Column As Integer)
            Me.Sheet = Sheet
            Me.Row = Row
            Me.Column = Column
        End Sub

        ' The cell RowIndex rows down and ColumnIndex columns right of this range's top-left cell,
        ' counting from 1.
        Default Public ReadOnly Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(Sheet, Row + RowIndex - 1, Column + ColumnIndex - 1)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return Me
            End Get
        End Property

        ' Nothing for an empty cell, the text of a text cell, a Double for a number.
        Public Property Value As Object
            Get
                Dim sheetRow As IRow = Sheet.GetRow(Row - 1)
                Dim cell As ICell = If(sheetRow Is Nothing, Nothing, sheetRow.GetCell(Column - 1))
                If cell Is Nothing Then Return Nothing
                Dim type As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
                Select Case type
                    Case CellType.String
                        Return If(cell.StringCellValue = "", Nothing, cell.StringCellValue)
                    Case CellType.Numeric
                        ' A date-formatted cell comes back as its Double in this stub, whereas
                        ' Excel's Value gives a Date.
                        Return cell.NumericCellValue
                    Case CellType.Boolean
                        Return cell.BooleanCellValue
                    Case Else
                        Return Nothing
                End Select
            End Get
            Set(ByVal NewValue As Object)
                Dim sheetRow As IRow = If(Sheet.GetRow(Row - 1), Sheet.CreateRow(Row - 1))
                Dim cell As ICell = If(sheetRow.GetCell(Column - 1), sheetRow.CreateCell(Column - 1))
                If NewValue Is Nothing OrElse TypeOf NewValue Is DBNull Then
                    cell.SetCellType(CellType.Blank)
                ElseIf TypeOf NewValue Is Boolean Then
                    cell.SetCellValue(CBool(NewValue))
                ElseIf TypeOf NewValue Is String OrElse TypeOf NewValue Is Char OrElse TypeOf NewValue Is Date Then
                    ' A Date is stored as text in this stub, whereas Excel stores it as a date
                    ' serial number.
                    cell.SetCellValue(CStr(NewValue))
                Else
                    cell.SetCellValue(CDbl(NewValue))
                End If
            End Set
        End Property
    End Class

    ' Margins are in points, as in Excel; the sheet keeps them in inches.
    Public Class PageSetup
        Private ReadOnly Sheet As ISheet

        Friend Sub New(ByVal Sheet As ISheet)
            Me.Sheet = Sheet
        End Sub

        ' Recorded only, for this sheet object.
        Public Property Zoom As Object

        Public WriteOnly Property TopMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.TopMargin, Points / 72)
            End Set
        End Property

        Public WriteOnly Property BottomMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.BottomMargin, Points / 72)
            End Set
        End Property

        Public WriteOnly Property LeftMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.LeftMargin, Points / 72)
            End Set
        End Property

        Public WriteOnly Property RightMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.RightMargin, Points / 72)
            End Set
        End Property

        Public WriteOnly Property HeaderMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.HeaderMargin, Points / 72)
            End Set
        End Property

        Public WriteOnly Property FooterMargin As Double
            Set(ByVal Points As Double)
                Sheet.SetMargin(MarginType.FooterMargin, Points / 72)
            End Set
        End Property
    End Class

End Namespace
