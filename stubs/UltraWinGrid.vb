' Stand-in for the Infragistics WinForms grid: a DataGridView that shows the rows of its
' DataSource. The layout, band and column settings are held as plain values and not drawn.
Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' The DataGridView base shows an empty row for new entries at the end by default; turning it
    ''' off keeps Rows to the bound rows only, which the ten-price test counts on.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Public Sub New()
            AllowUserToAddRows = False
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class UltraGridBand
        ''' <summary>
        ''' This stub drops the key and parent index, while the real band keeps its key; nothing
        ''' here links the band to the grid's columns.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
        End Sub

        Public ReadOnly Property Columns As New List(Of Object)
    End Class

    Public Class UltraGridColumn
        ''' <summary>
        ''' The key is dropped here too, unlike the real column, whose Key is the given string.
        ''' </summary>
        Public Sub New(key As String)
        End Sub

        Public ReadOnly Property Header As New ColumnHeader
    End Class

    Public Class ColumnHeader
        Public Property VisiblePosition As Integer
    End Class

    Public Enum CellClickAction
        EditAndSelectText
    End Enum

    Public Enum HeaderClickAction
        SortMulti
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

End Namespace
