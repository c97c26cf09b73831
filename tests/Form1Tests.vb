Public Class Form1Tests

    <Fact>
    Public Sub GridListsTheTenBoundPrices()
        Using form As New WinGridExportTest.Form1
            form.Show()
            Dim prices = form.UltraGrid1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("Price").Value).ToArray()
            Assert.Equal(Enumerable.Range(1, 10).Select(Function(i) CObj(i * 57.0)).ToArray(), prices)
        End Using
    End Sub

End Class
