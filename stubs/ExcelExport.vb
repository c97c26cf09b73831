' Stand-in for the Infragistics grid-to-Excel exporter; the workbook is written by EPPlus.
Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    Public Class UltraGridExcelExporter
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Event InitializeColumn As EventHandler(Of InitializeColumnEventArgs)

        ' Writes the grid's visible columns, in display order, to one worksheet: the headers in
        ' row 1, then a row for each grid row, each column in the format its handler sets.
        Public Sub Export(grid As UltraGrid, fileName As String)
            Dim columns = grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Using package As New ExcelPackage()
                Dim sheet = package.Workbook.Worksheets.Add("Sheet1")
                For i = 0 To columns.Count - 1
                    Dim args As New InitializeColumnEventArgs
                    RaiseEvent InitializeColumn(Me, args)
                    sheet.Cells(1, i + 1).Value = columns(i).HeaderText
                    For r = 0 To grid.Rows.Count - 1
                        Dim cell = sheet.Cells(r + 2, i + 1)
                        cell.Value = grid.Rows(r).Cells(columns(i).Index).Value
                        If args.ExcelFormatStr IsNot Nothing Then cell.Style.Numberformat.Format = args.ExcelFormatStr
                    Next
                Next
                package.SaveAs(New FileInfo(fileName))
            End Using
        End Sub
    End Class

    Public Class InitializeColumnEventArgs
        Inherits EventArgs

        Public Property ExcelFormatStr As String
    End Class

End Namespace
