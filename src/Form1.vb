''' <summary>
''' Fills the grid's binding source with ten sample price rows at construction, then on button click
''' exports that grid to a user-chosen Excel file, with each exported column given a pound currency
''' format.
''' </summary>
Public Class Form1


    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
            Me.UltraGridExcelExporter1.Export(Me.UltraGrid1, SaveFileDialog1.FileName)
        End If
    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim L As New List(Of Data)
        Dim X As Data
        For i = 1 To 10
            X = New Data
            ' Prices run from 57 up to 570 in steps of 57.
            X.Price = i * 57
            L.Add(X)
        Next
        DataBindingSource.DataSource = L

    End Sub


    Private Sub UltraGridExcelExporter1_InitializeColumn(sender As Object, e As Infragistics.Win.UltraWinGrid.ExcelExport.InitializeColumnEventArgs) Handles UltraGridExcelExporter1.InitializeColumn
        ' Runs per exported column, so every column gets this format.
        e.ExcelFormatStr = "£#,##0.00"
    End Sub

    Public Class Data
        Public Property Price As Double

    End Class

End Class
