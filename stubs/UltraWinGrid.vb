' Stand-in for the control library's grid: a Windows Forms DataGridView, which shows, edits and
' sorts its DataSource. DisplayLayout only holds the values that the designer sets.
Namespace Infragistics.Win.UltraWinGrid

    Public Class UltraGrid
        Inherits DataGridView

        Public ReadOnly Property DisplayLayout As New GridLayout
    End Class

    Public Class GridLayout
        ''' <summary>
        ''' Appearance properties here start as Nothing until set, whereas the library's getters
        ''' create an Appearance on first read.
        ''' </summary>
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GridGroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New GridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class GridGroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class GridOverride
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

    ''' <summary>
    ''' Each enum holds only the member the designer uses; the library's enums have more, such as
    ''' CellClickAction.RowSelect and HeaderClickAction.SortSingle.
    ''' </summary>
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
