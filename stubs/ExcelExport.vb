' Stand-in for the Infragistics grid-to-Excel exporter.
Namespace Infragistics.Win.UltraWinGrid.ExcelExport

    Public Class UltraGridExcelExporter
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Event InitializeColumn As EventHandler(Of InitializeColumnEventArgs)

        Public Sub Export(grid As UltraGrid, fileName As String)
        End Sub
    End Class

    Public Class InitializeColumnEventArgs
        Inherits EventArgs

        Public Property ExcelFormatStr As String
    End Class

End Namespace
