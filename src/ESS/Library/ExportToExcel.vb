Imports ClosedXML.Excel

Namespace Global.ESS.Library
    ''' <summary>
    ''' Writes the visible columns and rows of a grid to an .xlsx file that the user chooses.
    ''' </summary>
    Public Class ExportToExcel
        ' The file written; asked with a save dialog when empty.
        Public Property FileName As String = ""

        Public Sub ExportFromDevGridViewToExcel(ByVal view As Object, ByVal x As Object, ByVal startRow As Integer, ByVal startCol As Integer, ByVal fontName As String, ByVal fontSize As Integer)
            Dim cols As New List(Of Object)
            For Each c As Object In view.Columns
                If c.Visible Then cols.Add(c)
            Next
            cols.Sort(Function(a, b) CInt(a.VisibleIndex).CompareTo(CInt(b.VisibleIndex)))
            Dim cells(view.RowCount, cols.Count - 1) As Object
            For j As Integer = 0 To cols.Count - 1
                cells(0, j) = cols(j).Caption
                For i As Integer = 0 To view.RowCount - 1
                    cells(i + 1, j) = view.GetRowCellValue(i, cols(j))
                Next
            Next
            Write(cells, startRow, startCol, fontName, fontSize)
        End Sub

        Public Sub ExportFromDataGridViewToExcel(ByVal dgv As DataGridView)
            Dim cols As List(Of DataGridViewColumn) = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
            Dim rows As List(Of DataGridViewRow) = dgv.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
            Dim cells(rows.Count, cols.Count - 1) As Object
            For j As Integer = 0 To cols.Count - 1
                cells(0, j) = cols(j).HeaderText
                For i As Integer = 0 To rows.Count - 1
                    cells(i + 1, j) = rows(i).Cells(cols(j).Index).Value
                Next
            Next
            Write(cells, 1, 1, "Arial", 10)
        End Sub

        Private Sub Write(ByVal cells(,) As Object, ByVal startRow As Integer, ByVal startCol As Integer, ByVal fontName As String, ByVal fontSize As Integer)
            If FileName = "" Then
                Using dlg As New SaveFileDialog
                    dlg.Filter = "Excel (*.xlsx)|*.xlsx"
                    dlg.FileName = "DanhSach.xlsx"
                    If dlg.ShowDialog <> DialogResult.OK Then Exit Sub
                    FileName = dlg.FileName
                End Using
            End If
            Using wb As New XLWorkbook
                Dim ws As IXLWorksheet = wb.Worksheets.Add("Sheet1")
                ws.Style.Font.FontName = fontName
                ws.Style.Font.FontSize = fontSize
                For i As Integer = 0 To cells.GetLength(0) - 1
                    For j As Integer = 0 To cells.GetLength(1) - 1
                        Dim v As Object = cells(i, j)
                        If v IsNot Nothing AndAlso Not IsDBNull(v) Then ws.Cell(startRow + i, startCol + j).Value = XLCellValue.FromObject(v)
                    Next
                Next
                ws.Row(startRow).Style.Font.Bold = True
                wb.SaveAs(FileName)
            End Using
        End Sub
    End Class
End Namespace

''' <summary>
''' The same export under the name some screens use.
''' </summary>
Public Class ExportCommon
    Inherits ESS.Library.ExportToExcel
End Class
