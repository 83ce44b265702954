' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Grid: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DetailMode
        [Embedded]
    End Enum

    Public Enum DrawFocusRectStyle
        [RowFocus]
        [CellFocus]
        [Default]
        [RowFullFocus]
        [None]
    End Enum

    Public Enum GridMultiSelectMode
        [RowSelect]
        [CheckBoxRowSelect]
        [CellSelect]
    End Enum

    Public Enum GroupFooterShowMode
        [VisibleAlways]
        [Hidden]
    End Enum

    Public Enum NewItemRowPosition
        [None]
        [Bottom]
    End Enum

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowFooter As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property NewItemRowPosition As NewItemRowPosition
        Public Property ShowGroupedColumns As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode
        Public Property ShowButtonMode As ShowButtonModeEnum
        Public Property ShowHorizontalLines As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property ShowVerticalLines As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowPreviewRowLines As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property ShowDetailButtons As Boolean = True
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ShowColumnHeaders As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property FocusLeaveOnTab As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowAddRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property AllowDeleteRows As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property AlignGroupSummaryInGroupRow As DevExpress.Utils.DefaultBoolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AllowPixelScrolling As DevExpress.Utils.DefaultBoolean
        Public Property UnboundColumnExpressionEditorMode As DevExpress.XtraEditors.ExpressionEditorMode
    End Class

    Public Class GridOptionsFilter
        Public Property AllowAutoFilterConditionChange As DevExpress.Utils.DefaultBoolean
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property UseNewCustomFilterDialog As Boolean
        Public Property AllowFilterIncrementalSearch As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property UseTabKey As Boolean = True
        Public Property AutoFocusNewRow As Boolean
        Public Property EnterMoveNextColumn As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowGroup As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowBandMoving As Boolean = True
        Public Property ShowBandsInCustomizationForm As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property CheckBoxSelectorField As String
        Public Property ShowCheckBoxSelectorInColumnHeader As DevExpress.Utils.DefaultBoolean
        Public Property ShowCheckBoxSelectorInGroupRow As DevExpress.Utils.DefaultBoolean
        Public Property InvertSelection As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableColumnMenu As Boolean = True
        Public Property ShowGroupSummaryEditorItem As Boolean
    End Class

    Public Class GridOptionsFind
        Public Property AllowFindPanel As Boolean
        Public Property ShowClearButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
        Public Property FindDelay As Integer = 1000
    End Class

    Public Class GridOptionsDetail
        Public Property DetailMode As DetailMode
        Public Property ShowDetailTabs As Boolean = True
        Public Property ShowEmbeddedDetailIndent As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class GridOptionsPrint
        Public Property ExpandAllGroups As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property UsePrintStyles As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObjectEx
        Public ReadOnly Property FocusedRow As New AppearanceObjectEx
        Public ReadOnly Property SelectedRow As New AppearanceObjectEx
        Public ReadOnly Property Empty As New AppearanceObjectEx
        Public ReadOnly Property HeaderPanel As New AppearanceObjectEx
    End Class

    Public Class GridView
        Inherits ColumnView

        Private ReadOnly _optionsView As GridOptionsView = NewOptionsView()

        Public ReadOnly Property OptionsView As GridOptionsView
            Get
                Return _optionsView
            End Get
        End Property

        Friend Overridable Function NewOptionsView() As GridOptionsView
            Return New GridOptionsView
        End Function
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsFilter As New GridOptionsFilter
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsFind As New GridOptionsFind
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property IndicatorWidth As Integer = -1
        Public Property NewItemRowText As String = ""
        Public Property GroupPanelText As String = ""
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto

        Public Event PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Public Event InitNewRow(sender As Object, e As InitNewRowEventArgs)

        Friend Overrides ReadOnly Property IsEditable As Boolean
            Get
                Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly
            End Get
        End Property
        Friend Overrides ReadOnly Property MultiSelectOn As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property
        Friend Overrides ReadOnly Property CheckBoxSelectOn As Boolean
            Get
                Return OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property
        Friend Overrides ReadOnly Property SelectorField As String
            Get
                Return If(CheckBoxSelectOn AndAlso MultiSelectOn, OptionsSelection.CheckBoxSelectorField, Nothing)
            End Get
        End Property
        Friend Overrides ReadOnly Property FilterRowOn As Boolean
            Get
                Return OptionsView.ShowAutoFilterRow
            End Get
        End Property
        Friend Overrides ReadOnly Property IndicatorOn As Boolean
            Get
                Return OptionsView.ShowIndicator
            End Get
        End Property
        Friend Overrides ReadOnly Property FooterOn As Boolean
            Get
                Return OptionsView.ShowFooter
            End Get
        End Property
        Friend Overrides ReadOnly Property SortAllowed As Boolean
            Get
                Return OptionsCustomization.AllowSort
            End Get
        End Property
        Friend Overrides ReadOnly Property AutoPopulate As Boolean
            Get
                Return OptionsBehavior.AutoPopulateColumns
            End Get
        End Property

        ''' <summary>
        ''' Unlike DevExpress, this ignores OptionsSelection.EnableAppearanceFocusedRow and
        ''' EnableAppearanceFocusedCell. FocusedRow lends only its BackColor, and only when the
        ''' focused row is also selected, in which case it overrides the SelectedRow back color.
        ''' </summary>
        Friend Overrides Sub StyleRow(handle As Integer, style As DataGridViewCellStyle, selected As Boolean)
            Appearance.Row.ApplyTo(style)
            If selected Then
                If Not Appearance.SelectedRow.BackColor.IsEmpty Then style.SelectionBackColor = Appearance.SelectedRow.BackColor
                If Not Appearance.SelectedRow.ForeColor.IsEmpty Then style.SelectionForeColor = Appearance.SelectedRow.ForeColor
                If handle = FocusedRowHandle AndAlso Not Appearance.FocusedRow.BackColor.IsEmpty Then style.SelectionBackColor = Appearance.FocusedRow.BackColor
            End If
        End Sub

        Friend Overrides Sub ApplyToHost()
            MyBase.ApplyToHost()
            If GridControl Is Nothing Then Return
            Dim h = GridControl.Host
            If Not Appearance.Empty.BackColor.IsEmpty Then h.BackgroundColor = Appearance.Empty.BackColor
            h.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            h.AllowUserToResizeColumns = OptionsCustomization.AllowColumnResizing
            h.AllowUserToOrderColumns = OptionsCustomization.AllowColumnMoving
            If IndicatorWidth > 0 Then h.RowHeadersWidth = IndicatorWidth
            h.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            ' Setting ShowHorizontalLines to False removes every cell border, and
            ' ShowVerticalLines is not read. DevExpress instead draws horizontal and vertical grid
            ' lines under separate switches.
            h.CellBorderStyle = If(OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False, DataGridViewCellBorderStyle.None, DataGridViewCellBorderStyle.Single)
            h.StandardTab = Not OptionsNavigation.UseTabKey
            ShowCaption()
        End Sub

        Private _captionLabel As Label

        Friend Overrides Sub OnViewCaptionChanged()
            If _captionLabel IsNot Nothing Then _captionLabel.Text = ViewCaption
        End Sub

        ' The view caption above the rows.
        Private Sub ShowCaption()
            Dim gc = GridControl
            If OptionsView.ShowViewCaption AndAlso _captionLabel Is Nothing Then
                _captionLabel = New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleCenter, .BackColor = SystemColors.ControlDark, .ForeColor = SystemColors.ControlLightLight}
                gc.Controls.Add(_captionLabel)
                gc.Host.BringToFront()
            End If
            If _captionLabel IsNot Nothing Then
                _captionLabel.Visible = OptionsView.ShowViewCaption
                _captionLabel.Text = ViewCaption
            End If
        End Sub

        ' ---- grouping ----
        Public Property GroupCount As Integer
            Get
                If PendingGroupCount >= 0 Then Return PendingGroupCount
                Return GroupedColumns.Count
            End Get
            Set(value As Integer)
                PendingGroupCount = Math.Max(0, value)
                OnSortChanged()
            End Set
        End Property

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return GroupOf(rowHandle) IsNot Nothing
        End Function

        ' The child (group or data row) of a group row at the index.
        Public Function GetChildRowHandle(rowHandle As Integer, childIndex As Integer) As Integer
            Dim g = GroupOf(rowHandle)
            If g Is Nothing OrElse childIndex < 0 OrElse childIndex >= g.Children.Count Then Return GridControl.InvalidRowHandle
            Return g.Children(childIndex)
        End Function

        Public Function GetChildRowCount(rowHandle As Integer) As Integer
            Dim g = GroupOf(rowHandle)
            Return If(g Is Nothing, 0, g.Children.Count)
        End Function

        Public Function GetDataRowHandleByGroupRowHandle(rowHandle As Integer) As Integer
            Dim g = GroupOf(rowHandle)
            Return If(g Is Nothing, rowHandle, g.FirstData)
        End Function

        Public Function GetRowLevel(rowHandle As Integer) As Integer
            Dim g = GroupOf(rowHandle)
            Return If(g Is Nothing, GroupedColumnCount(), g.Level)
        End Function

        Public Function GetGroupRowValue(rowHandle As Integer) As Object
            Dim g = GroupOf(rowHandle)
            Return If(g Is Nothing, Nothing, g.Value)
        End Function

        Public Function GetGroupSummaryValues(rowHandle As Integer) As Hashtable
            Dim g = GroupOf(rowHandle)
            Return If(g Is Nothing, New Hashtable(), GroupSummaryValues(g))
        End Function

        Public Sub ExpandAllGroups()
            ExpandGroups()
        End Sub

        ''' <summary>
        ''' The new item row appears only at position Bottom, because this stub's enum has no Top
        ''' value, unlike DevExpress, which can also place that row at the top of the view.
        ''' </summary>
        Friend Overrides ReadOnly Property NewItemRowOn As Boolean
            Get
                Return OptionsView.NewItemRowPosition = NewItemRowPosition.Bottom AndAlso IsEditable AndAlso OptionsBehavior.AllowAddRows <> DevExpress.Utils.DefaultBoolean.False
            End Get
        End Property

        Friend Overrides Sub OnInitNewRow(rowHandle As Integer)
            RaiseEvent InitNewRow(Me, New InitNewRowEventArgs(rowHandle))
        End Sub

        Friend Overrides ReadOnly Property ShowGroupedColumnsOn As Boolean
            Get
                Return OptionsView.ShowGroupedColumns
            End Get
        End Property

        Friend Overrides ReadOnly Property GroupsExpandedByDefault As Boolean
            Get
                Return OptionsBehavior.AutoExpandAllGroups
            End Get
        End Property

        Friend Overrides Function GroupSummaryItems() As IEnumerable(Of GridSummaryItem)
            Return GroupSummary
        End Function

        ''' <summary>
        ''' The body is empty, so nothing is suspended between this call and EndSummaryUpdate,
        ''' unlike DevExpress, which holds back summary recalculation until the matching
        ''' EndSummaryUpdate call.
        ''' </summary>
        Public Sub BeginSummaryUpdate()
        End Sub

        Public Sub EndSummaryUpdate()
            UpdateSummary()
        End Sub

        Public Sub UpdateSummary()
            RefreshView()
        End Sub
    End Class

    Public Class InitNewRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Menu As Object
        Public ReadOnly Property HitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Public Sub New(menu As Object, hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo)
            Me.Menu = menu
            Me.HitInfo = hitInfo
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Public Sub New(rowHandle As Integer, column As GridColumn)
            Me.RowHandle = rowHandle
            Me.Column = column
        End Sub
    End Class

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class RowIndicatorCustomDrawEventArgs
        Inherits CustomDrawObjectEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As IndicatorObjectInfoArgs
        Public Sub New(rowHandle As Integer, g As Graphics, bounds As Rectangle, info As IndicatorObjectInfoArgs)
            MyBase.New(g, bounds)
            Me.RowHandle = rowHandle
            Me.Info = info
        End Sub
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

End Namespace
