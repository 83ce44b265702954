' Stand-in for the DevExpress namespace DevExpress.XtraGrid: only the types and members that LineWin uses, on Windows Forms.
' GridControl hosts a DataGridView (virtual mode) through which its main view shows and edits the data source.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Public Enum FormatConditionEnum
        [Expression]
    End Enum

    ' A summary over a column's rows (Sum, Count, Average, Custom).
    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Friend Property OwnerColumn As GridColumn

        ' The value computed from the rows of the column's view.
        Public ReadOnly Property SummaryValue As Object
            Get
                Dim view = If(OwnerColumn IsNot Nothing, OwnerColumn.View, Nothing)
                If view Is Nothing Then Return Nothing
                Return view.CalcSummary(Me, EffectiveField(), view.AllRowHandles())
            End Get
        End Property

        Friend Function EffectiveField() As String
            If Not String.IsNullOrEmpty(FieldName) Then Return FieldName
            If OwnerColumn IsNot Nothing Then Return OwnerColumn.FieldName
            Return ""
        End Function

        Public Function GetDisplayText(value As Object, isTotal As Boolean) As String
            Dim fmt = DisplayFormat
            If String.IsNullOrEmpty(fmt) Then fmt = "{0}"
            Return FormatInfo.FormatValue(fmt, If(value, ""))
        End Function
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType)
            Me.SummaryType = summaryType
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Property ShowInGroupColumnFooter As GridColumn

        Public Sub New()
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
            Me.DisplayFormat = displayFormat
        End Sub

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, showInGroupColumnFooter, displayFormat)
            Me.Tag = tag
        End Sub
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String
        Public Property LevelTemplate As BaseView
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class

    Public Class GridLevelTree
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class

    Public Class StyleFormatCondition
        Public ReadOnly Property Appearance As New DevExpress.XtraGrid.Drawing.AppearanceObjectEx
        Public Property ApplyToRow As Boolean
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Expression As String
    End Class

    Public Class StyleFormatConditionCollection
        Inherits System.Collections.ObjectModel.Collection(Of StyleFormatCondition)

        Public Sub AddRange(items As StyleFormatCondition())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class ViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v In views
                If v IsNot Nothing AndAlso Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property Append As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property First As New NavigatorButton
        Public ReadOnly Property Last As New NavigatorButton
        Public ReadOnly Property [Next] As New NavigatorButton
        Public ReadOnly Property NextPage As New NavigatorButton
        Public ReadOnly Property Prev As New NavigatorButton
        Public ReadOnly Property PrevPage As New NavigatorButton
        Public ReadOnly Property Remove As New NavigatorButton
        Public Property ImageList As Object
    End Class

    ' Settings of the record navigator; the stand-in shows no navigator.
    Public Class EmbeddedNavigatorSettings
        Public Property Margin As Padding
        Public ReadOnly Property Appearance As New DevExpress.XtraGrid.Drawing.AppearanceObjectEx
        Public Property ButtonStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property Buttons As New NavigatorButtons
        Public Property TextLocation As DevExpress.XtraEditors.NavigatorButtonsTextLocation
    End Class

    Public Class LookAndFeelSettings
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    ' The DataGridView that shows a view's rows.
    Friend Class GridHost
        Inherits DataGridView

        Friend Owner As GridControl

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            ' Enter goes to the view's KeyDown and leaves the focused row where it is
            If e.KeyCode = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then
                Owner.OnHostKeyDown(e)
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            ' Enter and Escape reach the view's KeyDown as keys of the grid; Enter does not move to the next row.
            Dim key = keyData And Keys.KeyCode
            If Not IsCurrentCellInEditMode AndAlso (key = Keys.Enter OrElse key = Keys.Escape) Then
                Dim e As New KeyEventArgs(keyData)
                OnKeyDown(e)
                If e.Handled OrElse key = Keys.Enter Then Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ' A click's tick in a check-box cell is taken at once, as the library takes it (the grid alone keeps it until the
        ' cell is left).
        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            If IsCurrentCellInEditMode AndAlso TypeOf CurrentCell Is DataGridViewCheckBoxCell Then EndEdit()
        End Sub
    End Class

    ' A cell of a lookup or image combo column: shows the item's text and is edited with a list of the editor's items.
    Friend Class ChoiceCell
        Inherits DataGridViewTextBoxCell

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(ChoiceEditingControl)
            End Get
        End Property

        Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
            ' Mono's text box cell would put its own text box in place of the list: the list is set up here instead.
            Dim cb = TryCast(DataGridView.EditingControl, ChoiceEditingControl)
            Dim view = TryCast(CType(DataGridView, GridHost).Owner.MainView, ColumnView)
            If cb Is Nothing OrElse view Is Nothing Then Return
            cb.EditingControlDataGridView = DataGridView
            cb.EditingControlRowIndex = rowIndex
            cb.ApplyCellStyleToEditingControl(dataGridViewCellStyle)
            cb.Items.Clear()
            cb.Items.AddRange(view.ChoiceTexts(ColumnIndex).Cast(Of Object)().ToArray())
            cb.SelectedIndex = cb.Items.IndexOf(Convert.ToString(initialFormattedValue))
            cb.EditingControlValueChanged = False
        End Sub
    End Class

    Friend Class ChoiceEditingControl
        Inherits ComboBox
        Implements IDataGridViewEditingControl

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public Property EditingControlDataGridView As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Public Property EditingControlRowIndex As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Public Property EditingControlValueChanged As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged

        Public Property EditingControlFormattedValue As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return If(SelectedIndex >= 0, CStr(Items(SelectedIndex)), "")
            End Get
            Set(value As Object)
                SelectedIndex = Items.IndexOf(Convert.ToString(value))
            End Set
        End Property

        Public ReadOnly Property EditingPanelCursor As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return Cursors.Default
            End Get
        End Property

        Public ReadOnly Property RepositionEditingControlOnValueChange As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                Return False
            End Get
        End Property

        Public Sub ApplyCellStyleToEditingControl(dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            Font = dataGridViewCellStyle.Font
        End Sub

        Public Function EditingControlWantsInputKey(keyData As Keys, dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
            Select Case keyData And Keys.KeyCode
                Case Keys.Up, Keys.Down, Keys.PageUp, Keys.PageDown, Keys.Home, Keys.End, Keys.F4
                    Return True
            End Select
            Return Not dataGridViewWantsInputKey
        End Function

        Public Function GetEditingControlFormattedValue(context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            Return EditingControlFormattedValue
        End Function

        Public Sub PrepareEditingControlForEdit(selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If EditingControlDataGridView Is Nothing Then Return
            EditingControlValueChanged = True
            EditingControlDataGridView.NotifyCurrentCellDirty(True)
        End Sub
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Public Const NewItemRowHandle As Integer = Integer.MinValue + 1
        Public Const AutoFilterRowHandle As Integer = Integer.MinValue + 2

        Friend ReadOnly Host As GridHost
        Private _dataSource As Object
        Private _mainView As BaseView

        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New EmbeddedNavigatorSettings
        Public ReadOnly Property LevelTree As New GridLevelTree
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings
        Public Property MenuManager As Object
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public Property UseEmbeddedNavigator As Boolean

        Public Event ProcessGridKey As KeyEventHandler

        Public Sub New()
            Host = New GridHost With {.Owner = Me, .Dock = DockStyle.Fill, .BindingContext = New BindingContext(),
                .VirtualMode = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .MultiSelect = False, .RowHeadersWidth = 24, .BackgroundColor = SystemColors.Window,
                .AutoGenerateColumns = False, .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                .StandardTab = True}
            Host.RowTemplate.Height = 20
            Controls.Add(Host)
            AddHandler Host.KeyDown, Sub(s, e) OnHostKeyDown(e)
            AddHandler Host.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler Host.Click, Sub(s, e) OnClick(e)
            AddHandler Host.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Host.MouseClick, Sub(s, e) OnMouseClick(NaGridu(e))
            AddHandler Host.MouseDown, Sub(s, e) OnMouseDown(NaGridu(e))
            AddHandler Host.MouseUp, Sub(s, e) OnMouseUp(NaGridu(e))
        End Sub

        ' A mouse event of the inner DataGridView in the grid control's coordinates (those the library's events carry).
        Friend Function NaGridu(e As MouseEventArgs) As MouseEventArgs
            Return New MouseEventArgs(e.Button, e.Clicks, e.X + Host.Left, e.Y + Host.Top, e.Delta)
        End Function

        Friend Sub OnHostKeyDown(e As KeyEventArgs)
            RaiseEvent ProcessGridKey(Me, e)
            If e.Handled Then Return
            If _mainView IsNot Nothing Then _mainView.OnHostKeyDown(e)
            If e.Handled Then Return
            OnKeyDown(e)
        End Sub

        ' The list, table, view or data set whose rows the main view shows.
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                If _mainView IsNot Nothing Then _mainView.OnDataSourceChanged()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                If _mainView Is value Then Return
                If _mainView IsNot Nothing Then _mainView.Detach()
                _mainView = value
                If value IsNot Nothing Then
                    If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
                    value.GridControl = Me
                    value.Attach()
                    Dim cv = TryCast(value, ColumnView)
                    If cv IsNot Nothing Then AddHandler cv.FocusedRowChanged, Sub(s, e) ShowDetail()
                End If
            End Set
        End Property

        ' A level of LevelTree whose relation the main view's rows have shows the focused row's rows under that relation in
        ' the level's view (LevelTemplate), in a part of the control below the main view.
        Private _detail As GridControl

        Private Sub ShowDetail()
            ' Only the first level node that has both a template and a relation name is ever shown
            ' here, as a single grid below the main view; the library can show each relation of a
            ' master row as its own detail, opened inside the grid under that row.
            Dim node = LevelTree.Nodes.FirstOrDefault(Function(n) n.LevelTemplate IsNot Nothing AndAlso Not String.IsNullOrEmpty(n.RelationName))
            Dim view = TryCast(_mainView, ColumnView)
            Dim drv = If(node Is Nothing OrElse view Is Nothing, Nothing, TryCast(view.GetRow(view.FocusedRowHandle), DataRowView))
            If drv Is Nothing OrElse Not drv.Row.Table.ChildRelations.Contains(node.RelationName) Then
                If _detail IsNot Nothing Then _detail.DataSource = Nothing
                Return
            End If
            If _detail Is Nothing Then
                _detail = New GridControl With {.Dock = DockStyle.Bottom, .Height = Math.Max(80, Height \ 3)}
                Controls.Add(New Splitter With {.Dock = DockStyle.Bottom})
                Controls.Add(_detail)
                Host.BringToFront()
                _detail.MainView = node.LevelTemplate
            End If
            _detail.DataSource = drv.CreateChildView(node.RelationName)
        End Sub

        Public ReadOnly Property FocusedView As BaseView
            Get
                ' FocusedView always gives the main view in this stub, even when the detail grid
                ' below has the focus; the library gives the focused detail view in that case.
                Return _mainView
            End Get
        End Property

        Public Function GetViewAt(p As Point) As BaseView
            ' The point is ignored and the main view is always returned; the library returns the
            ' view under the point, which can be a detail view.
            Return _mainView
        End Function

        Public Sub RefreshDataSource()
            If _mainView IsNot Nothing Then _mainView.OnDataSourceChanged()
        End Sub

        Public Sub ForceInitialize()
            If _mainView IsNot Nothing Then _mainView.ApplyToHost()
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit do nothing in this stub; the library's GridControl holds back
        ''' layout and data loading between the two calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            Host.Focus()
        End Sub
    End Class

End Namespace
