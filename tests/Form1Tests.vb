''' <summary>
''' Checks Form1 against the stub controls: the grid shows ten bound prices, export writes them in
''' Form1's number format over an existing file, and the right unpinned tab toggles the explorer
''' bar.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub GridListsTheTenBoundPrices()
        Using form As New WinGridExportTest.Form1
            form.Show()
            Dim prices = form.UltraGrid1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Price").Value).ToArray()
            ' The expected values are boxed Doubles 57, 114, and so on up to 570, because a boxed
            ' Integer 57 would not equal a boxed 57.0.
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) CObj(i * 57.0)).ToArray(), prices)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesThePricesInTheFormatOfForm1OverAnExistingFile()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xlsx")
        ' The file already exists but is not a workbook, so Export has to replace it.
        IO.File.WriteAllText(path, "not a workbook")
        Try
            Using form As New WinGridExportTest.Form1
                form.Show()
                form.UltraGridExcelExporter1.Export(form.UltraGrid1, path)
            End Using
            Using package As New OfficeOpenXml.ExcelPackage(New IO.FileInfo(path))
                Dim sheet = package.Workbook.Worksheets(1)
                Assert.Equal("Price", sheet.Cells("A1").Value)
                For i = 1 To 10
                    ' Row 1 holds the header, so price i is in row i + 1; for example, i = 3 gives
                    ' row 4 and 171.
                    Assert.Equal(i * 57.0, sheet.Cells(i + 1, 1).Value)
                    Assert.Equal("£#,##0.00", sheet.Cells(i + 1, 1).Style.Numberformat.Format)
                Next
            End Using
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub RightTabOpensAndClosesTheExplorerBarPane()
        Using form As New WinGridExportTest.Form1
            form.Show()
            Dim tab = CType(form._Form1UnpinnedTabAreaRight.Controls(0), Button)
            Assert.False(form.UltraExplorerBar1.Visible)
            ' The first click flies the pane out and shows its window; the second click finds it
            ' visible and hides the flyout.
            tab.PerformClick()
            Assert.True(form.UltraExplorerBar1.Visible)
            tab.PerformClick()
            Assert.False(form.UltraExplorerBar1.Visible)
        End Using
    End Sub

End Class
