' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Card: only the types and members that LineWin uses, on Windows Forms.
' The cards show as rows of the grid, one field a column.
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Card

    Public Class CardOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property FieldAutoHeight As Boolean
        Public Property AllowExpandCollapse As Boolean = True
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class CardOptionsView
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowQuickCustomizeButton As Boolean = True
        Public Property ShowCardCaption As Boolean = True
        Public Property ShowEmptyFields As Boolean = True
        Public Property ShowFieldCaptions As Boolean = True
        Public Property ShowFieldHints As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowHorzScrollBar As Boolean = True
    End Class

    Public Class CardView
        Inherits ColumnView

        Public ReadOnly Property OptionsBehavior As New CardOptionsBehavior
        Public ReadOnly Property OptionsView As New CardOptionsView
        Public Property CardCaptionFormat As String = ""
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property CardInterval As Integer = 10
        Public Property CardWidth As Integer = 200
        Public Property FocusedCardTopFieldIndex As Integer
        Public Property PaintStyleName As String = ""

        ''' <summary>
        ''' Editing here depends on OptionsBehavior.Editable alone, because this stub's
        ''' CardOptionsBehavior has no ReadOnly flag, unlike DevExpress, whose card behavior options
        ''' inherit one.
        ''' </summary>
        Friend Overrides ReadOnly Property IsEditable As Boolean
            Get
                Return OptionsBehavior.Editable
            End Get
        End Property
    End Class

End Namespace
