' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.BandedGrid: only the types and members that LineWin uses, on Windows Forms.
' Bands are kept as captions over their columns; the rows show as in a GridView.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid.Views.BandedGrid

    Public Class BandedGridOptionsView
        Inherits GridOptionsView
        Public Property ShowBands As Boolean = True
    End Class

    Public Class GridOptionsHint
        Public Property ShowBandHeaderHints As Boolean = True
        Public Property ShowCellHints As Boolean = True
        Public Property ShowColumnHeaderHints As Boolean = True
        Public Property ShowFooterHints As Boolean = True
    End Class

    Public Class AdvBandedGridView
        Inherits GridView

        Friend Overrides Function NewOptionsView() As GridOptionsView
            Return New BandedGridOptionsView
        End Function

        Public Shadows ReadOnly Property OptionsView As BandedGridOptionsView
            Get
                Return CType(MyBase.OptionsView, BandedGridOptionsView)
            End Get
        End Property

        Public ReadOnly Property OptionsHint As New GridOptionsHint
        Public ReadOnly Property Bands As New GridBandCollection
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FixedLineWidth As Integer = 2
        Public Property GroupRowHeight As Integer = -1
        Public Property ViewCaptionHeight As Integer = -1
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
        Public Property RowIndex As Integer
    End Class

    Public Class GridBandColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of BandedGridColumn)
    End Class

    Public Class OptionsBand
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property AllowHotTrack As Boolean = True
        Public Property AllowMove As Boolean = True
        Public Property AllowPress As Boolean = True
        Public Property ShowCaption As Boolean = True
    End Class

    Public Class GridBand
        Inherits Component
        ''' <summary>
        ''' Adding a column to a band's Columns records nothing on the column in this stub, whereas
        ''' in DevExpress it makes the band the column's OwnerBand.
        ''' </summary>
        Public ReadOnly Property Columns As New GridBandColumnCollection
        Public ReadOnly Property OptionsBand As New OptionsBand
        Public Property Caption As String = ""
        Public Property MinWidth As Integer
        Public Property Name As String = ""
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)
        Public Sub AddRange(bands As GridBand())
            For Each b In bands
                Add(b)
            Next
        End Sub
    End Class

End Namespace
