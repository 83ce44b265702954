' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Views.Base: only the types and members that LineWin uses, on Windows Forms.
' ColumnView keeps the rows of its grid's data source (filtered, sorted), answers the row calls and drives the grid's DataGridView.
Imports System.Xml.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As GridControl
        Friend UpdateLock As Integer

        Public Property Name As String = ""
        Private _viewCaption As String = ""

        Public Property ViewCaption As String
            Get
                Return _viewCaption
            End Get
            Set(value As String)
                _viewCaption = value
                OnViewCaptionChanged()
            End Set
        End Property

        Friend Overridable Sub OnViewCaptionChanged()
        End Sub
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property DetailHeight As Integer = 350
        Public Property ChildGridLevelName As String = ""
        ''' <summary>
        ''' Setting this to False does not stop filtering in this stub, because EnsureRows applies
        ''' the auto-filter texts whatever its value. DevExpress shows all rows while the active
        ''' filter is disabled.
        ''' </summary>
        Public Property ActiveFilterEnabled As Boolean = True

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                _grid = value
            End Set
        End Property

        Public Sub BeginUpdate()
            UpdateLock += 1
        End Sub

        Public Sub EndUpdate()
            If UpdateLock > 0 Then UpdateLock -= 1
            If UpdateLock = 0 Then RefreshView()
        End Sub

        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.Host.Focus()
        End Sub

        Friend Overridable Sub Attach()
        End Sub

        Friend Overridable Sub Detach()
        End Sub

        Friend Overridable Sub OnDataSourceChanged()
        End Sub

        Friend Overridable Sub ApplyToHost()
        End Sub

        Friend Overridable Sub RefreshView()
        End Sub

        Friend Overridable Sub OnHostKeyDown(e As KeyEventArgs)
        End Sub

        ' While a designer initializes the view, column indexes are taken as given.
        Friend Initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub
    End Class

    ' The filter set on a view's columns (from its auto-filter row).
    Public Class ViewFilter
        ''' <summary>
        ''' This stub holds only the auto-filter row's text for each column. DevExpress keeps filter
        ''' criteria instead, which code and the filter editor can also set.
        ''' </summary>
        Friend ReadOnly Values As New Dictionary(Of GridColumn, String)
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Values.Count = 0
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return Values.Count
            End Get
        End Property
    End Class

    Public Class ActiveEditorInfo
        Public Property OldEditValue As Object
        Public Property EditValue As Object
    End Class

    Public Class ColumnViewOptionsLayout
        Public Property StoreAppearance As Boolean
        Public Property StoreAllOptions As Boolean
        Public Property StoreDataSettings As Boolean = True
        Public Property StoreFormatRules As Boolean
        Public ReadOnly Property Columns As New ColumnsLayoutOptions
    End Class

    Public Class ColumnsLayoutOptions
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
    End Class

    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private ReadOnly _sortInfo As GridColumnSortInfoCollection
        Private _list As IList
        Private _bindingList As IBindingList
        Private _props As PropertyDescriptorCollection
        Private _rows As New List(Of Object)
        Private _dirty As Boolean = True
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedKey As Object
        Private _pendingFocusEvent As Boolean
        Private _lastRowCount As Integer = 0
        Private ReadOnly _selected As New HashSet(Of Object)
        Private ReadOnly _filter As New ViewFilter
        Private _hostCols As New List(Of GridColumn)
        Private _hostSignature As String
        Private _syncing As Boolean
        Private _refreshPosted As Boolean
        Private _attachedHost As GridHost
        Private _editor As ActiveEditorInfo
        Private _customizationForm As Form
        Private _footer As Panel
        Private ReadOnly _groups As New Dictionary(Of Integer, GroupInfo)
        Private _topGroups As New List(Of GroupInfo)
        Private _hostEntries As New List(Of Integer)
        Private ReadOnly _hostRowOf As New Dictionary(Of Integer, Integer)
        Private ReadOnly _expandedPaths As New HashSet(Of String)
        Private ReadOnly _collapsedPaths As New HashSet(Of String)
        Private _expandAll As Boolean

        ' A group row: the rows with one value of a grouped column (under its parent group).
        Friend Class GroupInfo
            Public Handle As Integer
            Public Level As Integer
            Public Column As GridColumn
            Public Value As Object
            Public FirstData As Integer
            Public DataCount As Integer
            Public Parent As GroupInfo
            Public Path As String
            Public ReadOnly Children As New List(Of Integer)
        End Class
        Friend SortLock As Integer

        Public ReadOnly Property OptionsLayout As New ColumnViewOptionsLayout

        Public Event FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs)
        Public Event CellValueChanged(sender As Object, e As CellValueChangedEventArgs)
        Public Event RowCountChanged As EventHandler
        Public Event SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs)
        Public Event KeyDown As KeyEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event ShownEditor As EventHandler
        Public Event ShowCustomizationForm As EventHandler
        Public Event CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs)
        Public Event CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs)
        Public Event CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs)
        Public Event CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs)
        Public Event RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        Public Event RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)
        Public Event RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
        Public Event CustomDrawGroupRow(sender As Object, e As RowObjectCustomDrawEventArgs)
        Public Event CustomDrawRowIndicator(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs)

        Public Sub New()
            _columns = New GridColumnCollection(Me)
            _sortInfo = New GridColumnSortInfoCollection(Me, True)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
            Get
                Return _sortInfo
            End Get
        End Property

        ' ---- options the derived views answer ----
        Friend Overridable ReadOnly Property IsEditable As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overridable ReadOnly Property MultiSelectOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable ReadOnly Property CheckBoxSelectOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable ReadOnly Property FilterRowOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable ReadOnly Property IndicatorOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable ReadOnly Property FooterOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable ReadOnly Property SortAllowed As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overridable ReadOnly Property AutoPopulate As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overridable ReadOnly Property NewItemRowOn As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable Sub OnInitNewRow(rowHandle As Integer)
        End Sub
        Friend Overridable ReadOnly Property ShowGroupedColumnsOn As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overridable ReadOnly Property GroupsExpandedByDefault As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overridable Function GroupSummaryItems() As IEnumerable(Of DevExpress.XtraGrid.GridSummaryItem)
            Return New DevExpress.XtraGrid.GridSummaryItem() {}
        End Function
        Friend Overridable Sub StyleRow(handle As Integer, style As DataGridViewCellStyle, selected As Boolean)
        End Sub

        ' ---- data ----
        ' The list the view shows: a table's DataView, or the list itself.
        Public ReadOnly Property DataSource As Object
            Get
                If _list IsNot Nothing Then Return _list
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.DataSource
            End Get
        End Property

        Friend Overrides Sub OnDataSourceChanged()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            _list = Nothing : _bindingList = Nothing : _props = Nothing
            Dim src = If(GridControl Is Nothing, Nothing, GridControl.DataSource)
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                src = If(ds.Tables.Count > 0, ds.Tables(0), Nothing)
            End If
            If src IsNot Nothing Then
                _list = TryCast(ListBindingHelper.GetList(src), IList)
                If _list Is Nothing AndAlso TypeOf src Is IEnumerable Then _list = CType(src, IEnumerable).Cast(Of Object)().ToList()
                _props = ListBindingHelper.GetListItemProperties(src)
            End If
            _bindingList = TryCast(_list, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            If _columns.Count = 0 AndAlso AutoPopulate AndAlso _props IsNot Nothing Then
                Dim i = 0
                For Each pd As PropertyDescriptor In _props
                    If pd.PropertyType Is GetType(Byte()) OrElse GetType(IList).IsAssignableFrom(pd.PropertyType) Then Continue For
                    _columns.Add(New GridColumn With {.FieldName = pd.Name, .Caption = pd.DisplayName, .Name = "col" & pd.Name, .VisibleIndex = i})
                    i += 1
                Next
            End If
            _dirty = True
            RefreshView()
        End Sub

        ''' <summary>
        ''' An ItemChanged only repaints in this stub: the rows are not filtered, sorted or grouped
        ''' again, so an edited row keeps its place until some other change or RefreshData.
        ''' DevExpress moves an edited row to its new sorted position.
        ''' </summary>
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged Then
                If _attachedHost IsNot Nothing AndAlso Not _syncing Then _attachedHost.Invalidate()
                Return
            End If
            _dirty = True
            PostRefresh()
        End Sub

        ''' <summary>The data's field of the name, the exact name first; for a bound column (anyCase) also in another case.</summary>
        Friend Function FindProperty(fieldName As String, Optional anyCase As Boolean = True) As PropertyDescriptor
            If _props Is Nothing OrElse String.IsNullOrEmpty(fieldName) Then Return Nothing
            Return If(_props.Find(fieldName, False), If(anyCase, _props.Find(fieldName, True), Nothing))
        End Function

        Private Shared Function Vezana(column As GridColumn) As Boolean
            Return column Is Nothing OrElse column.UnboundType = DevExpress.Data.UnboundColumnType.Bound
        End Function

        Private Shared Function KeyOf(item As Object) As Object
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return drv.Row
            Return item
        End Function

        Private Function ItemValue(item As Object, column As GridColumn, fieldName As String) As Object
            If item Is Nothing Then Return Nothing
            Dim pd = FindProperty(fieldName, Vezana(column))
            If pd IsNot Nothing Then
                Dim drv = TryCast(item, DataRowView)
                If drv IsNot Nothing Then
                    If drv.Row.RowState = DataRowState.Deleted OrElse drv.Row.RowState = DataRowState.Detached AndAlso drv.Row.Table Is Nothing Then Return Nothing
                End If
                Return pd.GetValue(item)
            End If
            If column IsNot Nothing Then
                Dim e As New CustomColumnDataEventArgs(column, IndexInList(item), True, Nothing)
                RaiseEvent CustomUnboundColumnData(Me, e)
                Return e.Value
            End If
            Return Nothing
        End Function

        Private Function IndexInList(item As Object) As Integer
            If _list Is Nothing Then Return -1
            Return _list.IndexOf(item)
        End Function

        Friend Sub EnsureRows()
            If Not _dirty Then Return
            _dirty = False
            Dim items As New List(Of Object)
            If _list IsNot Nothing Then
                For Each o In _list
                    items.Add(o)
                Next
            End If
            For Each kv In _filter.Values
                Dim col = kv.Key, text = kv.Value
                Dim cond = col.OptionsFilter.AutoFilterCondition
                items = items.Where(Function(it) FilterRowMatch(it, col, text, cond)).ToList()
            Next
            Dim keys = SortColumns()
            If keys.Count > 0 Then
                Dim ordered As IOrderedEnumerable(Of Object) = Nothing
                For Each si In keys
                    Dim c = si.Column
                    Dim sel As Func(Of Object, Object) = Function(it) ItemValue(it, c, c.FieldName)
                    If ordered Is Nothing Then
                        ordered = If(si.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, items.OrderByDescending(sel, ValueComparer.Instance), items.OrderBy(sel, ValueComparer.Instance))
                    Else
                        ordered = If(si.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, ordered.ThenByDescending(sel, ValueComparer.Instance), ordered.ThenBy(sel, ValueComparer.Instance))
                    End If
                Next
                items = ordered.ToList()
            End If
            _rows = items
            Dim focusedGroupPath = If(_groups.ContainsKey(_focused), _groups(_focused).Path, Nothing)
            BuildGroups()
            ' keep the focused row on the same record where it is still shown
            Dim newFocus = GridControl.InvalidRowHandle
            Dim sameGroup = If(focusedGroupPath Is Nothing, Nothing, _groups.Values.FirstOrDefault(Function(g) g.Path = focusedGroupPath))
            If (_focused = GridControl.AutoFilterRowHandle AndAlso FilterRowOn) OrElse (_focused = GridControl.NewItemRowHandle AndAlso _hostRowOf.ContainsKey(_focused)) Then
                newFocus = _focused
            ElseIf sameGroup IsNot Nothing Then
                newFocus = sameGroup.Handle
            ElseIf _rows.Count > 0 Then
                Dim idx = -1
                If _focusedKey IsNot Nothing Then idx = _rows.FindIndex(Function(o) KeyOf(o) Is _focusedKey)
                If idx < 0 Then idx = Math.Max(0, Math.Min(If(_focused >= 0, _focused, 0), _rows.Count - 1))
                newFocus = idx
            End If
            Dim newKey = If(newFocus >= 0, KeyOf(_rows(newFocus)), Nothing)
            If newFocus >= 0 AndAlso _groups.Count > 0 AndAlso Not _hostRowOf.ContainsKey(newFocus) AndAlso sameGroup Is Nothing AndAlso _focusedKey Is Nothing Then
                newFocus = _hostEntries(0)
                newKey = If(newFocus >= 0, KeyOf(_rows(newFocus)), Nothing)
            End If
            If newFocus <> _focused OrElse newKey IsNot _focusedKey Then _pendingFocusEvent = True
            _prevFocused = _focused
            _focused = newFocus
            _focusedKey = newKey
            If _selected.Count > 0 Then
                Dim shown As New HashSet(Of Object)(_rows.Select(Function(o) KeyOf(o)))
                _selected.RemoveWhere(Function(k) Not shown.Contains(k))
            End If
        End Sub
        Private _prevFocused As Integer = GridControl.InvalidRowHandle

        Private Sub BuildGroups()
            _groups.Clear()
            _topGroups = New List(Of GroupInfo)
            Dim gcols = _columns.Where(Function(x) x.GroupIndexValue >= 0).OrderBy(Function(x) x.GroupIndexValue).ToList()
            If gcols.Count > 0 Then
                Dim stack As New List(Of GroupInfo)
                Dim nextHandle = -1
                For h = 0 To _rows.Count - 1
                    Dim item = _rows(h)
                    Dim lvl = 0
                    While lvl < stack.Count AndAlso ValuesEqual(stack(lvl).Value, ItemValue(item, gcols(lvl), gcols(lvl).FieldName))
                        lvl += 1
                    End While
                    stack.RemoveRange(lvl, stack.Count - lvl)
                    For l = lvl To gcols.Count - 1
                        Dim g As New GroupInfo With {.Handle = nextHandle, .Level = l, .Column = gcols(l), .Value = ItemValue(item, gcols(l), gcols(l).FieldName), .FirstData = h, .Parent = If(l > 0, stack(l - 1), Nothing)}
                        g.Path = If(g.Parent Is Nothing, "", g.Parent.Path & ChrW(1)) & Convert.ToString(g.Value)
                        nextHandle -= 1
                        _groups.Add(g.Handle, g)
                        If g.Parent Is Nothing Then _topGroups.Add(g) Else g.Parent.Children.Add(g.Handle)
                        stack.Add(g)
                    Next
                    stack(stack.Count - 1).Children.Add(h)
                    For Each g In stack
                        g.DataCount += 1
                    Next
                Next
            End If
            BuildHostEntries()
        End Sub

        ' The rows the grid shows: group rows, and the data rows of expanded groups.
        Private Sub BuildHostEntries()
            _hostEntries = New List(Of Integer)
            If _groups.Count = 0 Then
                _hostEntries.AddRange(Enumerable.Range(0, _rows.Count))
            Else
                For Each g In _topGroups
                    AddVisible(g)
                Next
            End If
            If NewItemRowOn AndAlso _bindingList IsNot Nothing AndAlso _bindingList.AllowNew Then _hostEntries.Add(GridControl.NewItemRowHandle)
            _hostRowOf.Clear()
            For i = 0 To _hostEntries.Count - 1
                _hostRowOf(_hostEntries(i)) = i
            Next
        End Sub

        Private Sub AddVisible(g As GroupInfo)
            _hostEntries.Add(g.Handle)
            If Not IsExpanded(g) Then Return
            For Each c In g.Children
                If c < 0 Then AddVisible(_groups(c)) Else _hostEntries.Add(c)
            Next
        End Sub

        Private Function IsExpanded(g As GroupInfo) As Boolean
            If _expandedPaths.Contains(g.Path) Then Return True
            If _collapsedPaths.Contains(g.Path) Then Return False
            Return _expandAll OrElse GroupsExpandedByDefault
        End Function

        Friend Sub SetExpanded(groupHandle As Integer, expanded As Boolean)
            Dim g As GroupInfo = Nothing
            If Not _groups.TryGetValue(groupHandle, g) Then Return
            If expanded Then
                _collapsedPaths.Remove(g.Path) : _expandedPaths.Add(g.Path)
            Else
                _expandedPaths.Remove(g.Path) : _collapsedPaths.Add(g.Path)
            End If
            BuildHostEntries()
            ApplyToHost()
        End Sub

        Friend Sub ExpandGroups()
            _expandAll = True
            _collapsedPaths.Clear()
            EnsureRows()
            BuildHostEntries()
            ApplyToHost()
        End Sub

        Friend Function GroupOf(rowHandle As Integer) As GroupInfo
            Dim g As GroupInfo = Nothing
            EnsureRows()
            _groups.TryGetValue(rowHandle, g)
            Return g
        End Function

        Friend Function GroupedColumnCount() As Integer
            Return _columns.Where(Function(x) x.GroupIndexValue >= 0).Count()
        End Function

        Friend Function GroupSummaryValues(g As GroupInfo) As Hashtable
            Dim t As New Hashtable
            For Each item In GroupSummaryItems()
                t(item) = CalcSummary(item, item.EffectiveField(), Enumerable.Range(g.FirstData, g.DataCount))
            Next
            Return t
        End Function

        Private Function GroupText(g As GroupInfo) As String
            Dim fmt = If(String.IsNullOrEmpty(g.Column.GroupFormat.FormatString), g.Column.DisplayFormat, g.Column.GroupFormat)
            Dim text = g.Column.GetTextCaption() & ": " & fmt.Format(g.Value)
            Dim sums As New List(Of String)
            Dim values = GroupSummaryValues(g)
            For Each item In GroupSummaryItems()
                If item.SummaryType = DevExpress.Data.SummaryItemType.None Then Continue For
                sums.Add(item.GetDisplayText(values(item), False))
            Next
            If sums.Count > 0 Then text &= " (" & String.Join(", ", sums) & ")"
            Return text
        End Function

        ' Opens the groups above a data row so the grid shows it.
        Private Sub EnsureShown(rowHandle As Integer)
            If rowHandle < 0 OrElse _groups.Count = 0 OrElse _hostRowOf.ContainsKey(rowHandle) Then Return
            For Each g In _groups.Values
                If rowHandle >= g.FirstData AndAlso rowHandle < g.FirstData + g.DataCount Then
                    _collapsedPaths.Remove(g.Path) : _expandedPaths.Add(g.Path)
                End If
            Next
            BuildHostEntries()
            ApplyToHost()
        End Sub

        Private Function HostRowOf(rowHandle As Integer) As Integer
            Dim r As Integer
            If _hostRowOf.TryGetValue(rowHandle, r) Then Return r
            Return -1
        End Function

        Private Function SortColumns() As List(Of GridColumnSortInfo)
            Dim result As New List(Of GridColumnSortInfo)
            For Each c In _columns.Where(Function(x) x.GroupIndexValue >= 0).OrderBy(Function(x) x.GroupIndexValue)
                Dim si = _sortInfo.FirstOrDefault(Function(s) s.Column Is c)
                result.Add(If(si, New GridColumnSortInfo(c, DevExpress.Data.ColumnSortOrder.Ascending)))
            Next
            For Each si In _sortInfo
                If si.Column IsNot Nothing AndAlso Not result.Any(Function(r) r.Column Is si.Column) AndAlso _columns.Contains(si.Column) Then result.Add(si)
            Next
            Return result
        End Function

        Private Shared Function FilterMatch(text As String, filter As String, cond As AutoFilterCondition) As Boolean
            If String.IsNullOrEmpty(filter) Then Return True
            text = If(text, "")
            Select Case cond
                Case AutoFilterCondition.Contains : Return text.IndexOf(filter, StringComparison.CurrentCultureIgnoreCase) >= 0
                Case AutoFilterCondition.EndsWith : Return text.EndsWith(filter, StringComparison.CurrentCultureIgnoreCase)
                ' Like drops every % and then matches anywhere, so 'a%c' finds only texts that
                ' contain 'ac'. DevExpress treats % as a wildcard at its own place and _ as one
                ' character.
                Case AutoFilterCondition.Like : Return text.IndexOf(filter.Replace("%", ""), StringComparison.CurrentCultureIgnoreCase) >= 0
                Case AutoFilterCondition.Equals : Return String.Equals(text, filter, StringComparison.CurrentCultureIgnoreCase)
                Case Else : Return text.StartsWith(filter, StringComparison.CurrentCultureIgnoreCase)
            End Select
        End Function

        Friend Class ValueComparer
            Implements IComparer(Of Object)
            Public Shared ReadOnly Instance As New ValueComparer
            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
                Dim xn = x Is Nothing OrElse TypeOf x Is DBNull, yn = y Is Nothing OrElse TypeOf y Is DBNull
                If xn OrElse yn Then Return If(xn, If(yn, 0, -1), 1)
                If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return CType(x, IComparable).CompareTo(y)
                If IsNumeric(x) AndAlso IsNumeric(y) AndAlso Not TypeOf x Is String AndAlso Not TypeOf y Is String Then Return Convert.ToDecimal(x).CompareTo(Convert.ToDecimal(y))
                Return String.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture)
            End Function
        End Class

        Private Function ItemAt(rowHandle As Integer) As Object
            EnsureRows()
            If rowHandle < 0 OrElse rowHandle >= _rows.Count Then Return Nothing
            Return _rows(rowHandle)
        End Function

        Private Function ColumnOf(column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn)
            If TypeOf column Is String Then Return _columns(CStr(column))
            Return Nothing
        End Function

        Private Function FieldOf(column As Object) As String
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn).FieldName
            Return Convert.ToString(column)
        End Function

        ' ---- row calls ----
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureRows()
                Return _rows.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Friend Function AllRowHandles() As IEnumerable(Of Integer)
            Return Enumerable.Range(0, RowCount)
        End Function

        Public Property FocusedRowHandle As Integer
            Get
                EnsureRows()
                Return _focused
            End Get
            Set(value As Integer)
                EnsureRows()
                If value = GridControl.AutoFilterRowHandle Then
                    If Not FilterRowOn OrElse _filterBoxes.Count = 0 Then Return
                    _filterBoxes.Values.First().Focus()
                    Return
                ElseIf value = GridControl.NewItemRowHandle OrElse value = GridControl.InvalidRowHandle Then
                    ' Setting the new item row or InvalidRowHandle is ignored in this stub. In
                    ' DevExpress, setting FocusedRowHandle to NewItemRowHandle moves the focus to
                    ' the new item row.
                    Return
                ElseIf _groups.ContainsKey(value) Then
                ElseIf _rows.Count = 0 Then
                    Return
                Else
                    value = Math.Max(0, Math.Min(value, _rows.Count - 1))
                End If
                If value = _focused Then Return
                SetFocus(value, True)
            End Set
        End Property

        Private Sub SetFocus(handle As Integer, pushToHost As Boolean)
            _prevFocused = _focused
            _focused = handle
            _focusedKey = If(handle >= 0 AndAlso handle < _rows.Count, KeyOf(_rows(handle)), Nothing)
            If pushToHost Then
                EnsureShown(handle)
                PushFocusToHost()
            End If
            RaiseFocusChanged()
        End Sub

        Private Sub RaiseFocusChanged()
            _pendingFocusEvent = False
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(_prevFocused, _focused))
        End Sub

        ''' <summary>
        ''' Only data rows count as valid in this stub, so a group row's negative handle gives
        ''' False. DevExpress also accepts the handles of group rows.
        ''' </summary>
        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            If rowHandle = GridControl.AutoFilterRowHandle Then
                Dim c = ColumnOf(column)
                Dim v As String = Nothing
                If c IsNot Nothing AndAlso _filter.Values.TryGetValue(c, v) Then Return v
                Return Nothing
            End If
            If rowHandle < 0 Then
                ' a group row has the value of its own column
                Dim g = GroupOf(rowHandle)
                If g IsNot Nothing AndAlso String.Equals(g.Column.FieldName, FieldOf(column), StringComparison.OrdinalIgnoreCase) Then Return g.Value
                Return Nothing
            End If
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return Nothing
            Return ItemValue(item, ColumnOf(column), FieldOf(column))
        End Function

        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim col = ColumnOf(column)
            If rowHandle = GridControl.AutoFilterRowHandle Then
                If col IsNot Nothing Then SetFilter(col, Convert.ToString(value))
                Return
            End If
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return
            Dim field = FieldOf(column)
            Dim drv = TryCast(item, DataRowView)
            _syncing = True
            Try
                If drv IsNot Nothing AndAlso drv.Row.Table.Columns.Contains(field) AndAlso (drv.Row.Table.Columns(field).ColumnName = field OrElse Vezana(col)) Then
                    drv.Row(field) = If(value Is Nothing, DBNull.Value, value)
                Else
                    Dim pd = FindProperty(field, Vezana(col))
                    If pd IsNot Nothing Then
                        pd.SetValue(item, value)
                    ElseIf col IsNot Nothing Then
                        RaiseEvent CustomUnboundColumnData(Me, New CustomColumnDataEventArgs(col, IndexInList(item), False, value))
                    End If
                End If
            Finally
                _syncing = False
            End Try
            InvalidateHostRow(rowHandle)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col, value))
        End Sub

        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(FocusedRowHandle, column, value)
        End Sub

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim col = ColumnOf(column)
            Dim value = GetRowCellValue(rowHandle, column)
            Dim text = If(col IsNot Nothing, col.DisplayFormat.Format(value), FormatInfo.FormatValue("", value))
            If col IsNot Nothing AndAlso col.ColumnEdit IsNot Nothing Then
                Dim shown = EditorText(col.ColumnEdit, value)
                If shown IsNot Nothing Then text = shown
            End If
            If col IsNot Nothing Then
                Dim e As New CustomColumnDisplayTextEventArgs(col, value, text)
                RaiseEvent CustomColumnDisplayText(Me, e)
                text = e.DisplayText
            End If
            Return text
        End Function

        ' The text a column's editor shows for a value: an image combo item's description or a lookup's display member.
        Private Shared Function EditorText(editor As Object, value As Object) As String
            Dim ic = TryCast(editor, DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox)
            If ic IsNot Nothing Then
                For Each it As DevExpress.XtraEditors.Controls.ImageComboBoxItem In ic.Items
                    If ValuesEqual(it.Value, value) Then Return it.Description
                Next
                Return Nothing
            End If
            Dim lu = TryCast(editor, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            If lu Is Nothing OrElse lu.DisplayMember = "" Then Return Nothing
            Dim r = lu.RowByValue(value)
            If r Is Nothing Then Return Nothing
            Return Convert.ToString(DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase.FieldOf(r, lu.DisplayMember))
        End Function

        ' A lookup or image combo column: its cells offer the editor's items.
        Friend Shared Function IsChoiceColumn(c As GridColumn) As Boolean
            Return TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox OrElse
                (TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase AndAlso CType(c.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DisplayMember <> "")
        End Function

        ' The texts a choice column's cell offers (its editor's items, as they are when the cell is edited).
        Friend Function ChoiceTexts(hostColumn As Integer) As List(Of String)
            Dim result As New List(Of String)
            If hostColumn < 0 OrElse hostColumn >= _hostCols.Count OrElse _hostCols(hostColumn) Is Nothing Then Return result
            Dim editor = _hostCols(hostColumn).ColumnEdit
            Dim ic = TryCast(editor, DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox)
            If ic IsNot Nothing Then
                For Each it As DevExpress.XtraEditors.Controls.ImageComboBoxItem In ic.Items
                    result.Add(If(it.Description, ""))
                Next
                Return result
            End If
            Dim lu = TryCast(editor, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            Dim rs = If(lu Is Nothing, Nothing, lu.Rows())
            If rs Is Nothing Then Return result
            For Each r In rs
                result.Add(Convert.ToString(DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase.FieldOf(r, lu.DisplayMember)))
            Next
            Return result
        End Function

        ' The value of the item a choice column's cell shows as the text: DBNull for no text, Nothing for a text of no item.
        Private Shared Function ChoiceValue(editor As Object, text As String) As Object
            If String.IsNullOrEmpty(text) Then Return DBNull.Value
            Dim ic = TryCast(editor, DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox)
            If ic IsNot Nothing Then
                For Each it As DevExpress.XtraEditors.Controls.ImageComboBoxItem In ic.Items
                    If it.Description = text Then Return it.Value
                Next
                Return Nothing
            End If
            Dim lu = CType(editor, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase)
            Dim rs = lu.Rows()
            If rs Is Nothing Then Return Nothing
            For Each r In rs
                If Convert.ToString(DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase.FieldOf(r, lu.DisplayMember)) = text Then Return DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase.FieldOf(r, lu.ValueMember)
            Next
            Return Nothing
        End Function

        ' The auto-filter row matches as the library does: a lookup or image combo column on the text it shows, a text
        ' column on its text, any other on its value (Equals: the typed text read as the value's type; else the value's text).
        Private Function FilterRowMatch(item As Object, col As GridColumn, text As String, cond As AutoFilterCondition) As Boolean
            Dim value = ItemValue(item, col, col.FieldName)
            If IsChoiceColumn(col) Then Return FilterMatch(EditorText(col.ColumnEdit, value), text, cond)
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf value Is String Then Return FilterMatch(Convert.ToString(value), text, cond)
            If cond = AutoFilterCondition.Equals Then
                Dim typed = TypedFilterValue(text.Trim(), value.GetType())
                If typed IsNot Nothing Then
                    If TypeOf value Is Date AndAlso CDate(typed).TimeOfDay = TimeSpan.Zero Then Return CDate(value).Date = CDate(typed)
                    Return ValuesEqual(value, typed)
                End If
            End If
            Return FilterMatch(Convert.ToString(value), text, cond)
        End Function

        ' The typed filter text as a value of the type, or Nothing where it is none.
        Private Shared Function TypedFilterValue(text As String, t As Type) As Object
            Try
                If t Is GetType(Date) Then
                    Dim d As Date
                    Return If(Date.TryParse(text, d), CObj(d), Nothing)
                End If
                If t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Long) OrElse t Is GetType(Byte) Then
                    Return Convert.ChangeType(Decimal.Parse(text, Globalization.NumberStyles.Any), t)
                End If
                Return Convert.ChangeType(text, t)
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return Nothing
            End Try
        End Function

        ' The row's object in the data source (a DataRowView for a table).
        Public Function GetRow(rowHandle As Integer) As Object
            Return ItemAt(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(ItemAt(rowHandle), DataRowView)
            Return If(drv IsNot Nothing, drv.Row, Nothing)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return DevExpress.Data.DataController.InvalidRow
            Return IndexInList(item)
        End Function

        Public Function ViewRowHandleToDataSourceIndex(rowHandle As Integer) As Integer
            Return GetDataSourceRowIndex(rowHandle)
        End Function

        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return GetDataSourceRowIndex(FocusedRowHandle)
        End Function

        ' The first row from startRowHandle on whose value in the column equals the value.
        Public Function LocateByValue(startRowHandle As Integer, column As Object, value As Object) As Integer
            Dim n = RowCount
            For h = Math.Max(0, startRowHandle) To n - 1
                If ValuesEqual(GetRowCellValue(h, column), value) Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        Private Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            Dim an = a Is Nothing OrElse TypeOf a Is DBNull, bn = b Is Nothing OrElse TypeOf b Is DBNull
            If an OrElse bn Then Return an AndAlso bn
            If a.Equals(b) Then Return True
            If TypeOf a IsNot String AndAlso TypeOf b IsNot String AndAlso IsNumeric(a) AndAlso IsNumeric(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b))
        End Function

        Public Sub MoveBy(delta As Integer)
            If RowCount = 0 Then Return
            FocusedRowHandle = Math.Max(0, If(_focused >= 0, _focused, 0) + delta)
        End Sub

        Public Sub MoveNext()
            MoveBy(1)
        End Sub

        Public Sub MovePrev()
            MoveBy(-1)
        End Sub

        Public Sub MakeRowVisible(rowHandle As Integer)
            Dim h = _attachedHost
            If h Is Nothing OrElse Not IsValidRowHandle(rowHandle) Then Return
            EnsureShown(rowHandle)
            Dim r = HostRowOf(rowHandle)
            If r >= 0 AndAlso r < h.RowCount AndAlso Not h.Rows(r).Displayed Then
                Try
                    h.FirstDisplayedScrollingRowIndex = r
                Catch ex As InvalidOperationException
                End Try
            End If
        End Sub

        Public Sub MakeColumnVisible(column As GridColumn)
            Dim h = _attachedHost
            Dim i = _hostCols.IndexOf(column)
            If h Is Nothing OrElse i < 0 Then Return
            Try
                h.FirstDisplayedScrollingColumnIndex = i
            Catch ex As InvalidOperationException
            End Try
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return
            Dim drv = TryCast(item, DataRowView)
            If drv IsNot Nothing Then
                drv.Row.Delete()
            ElseIf _list IsNot Nothing AndAlso Not _list.IsFixedSize AndAlso Not _list.IsReadOnly Then
                _list.Remove(item)
            End If
            _dirty = True
            RefreshView()
        End Sub

        Public Sub DeleteSelectedRows()
            Dim items = GetSelectedRows().Select(Function(h) ItemAt(h)).Where(Function(o) o IsNot Nothing).ToList()
            For Each item In items
                Dim h = _rows.IndexOf(item)
                If h >= 0 Then DeleteRow(h)
            Next
        End Sub

        Public Sub RefreshData()
            _dirty = True
            RefreshView()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            InvalidateHostRow(rowHandle)
        End Sub

        ' ---- selection ----
        Public Sub SelectRow(rowHandle As Integer)
            Dim item = ItemAt(rowHandle)
            If item Is Nothing OrElse Not MultiSelectOn Then Return
            If SetItemSelected(rowHandle, True) Then SelectionTouched(CollectionChangeAction.Add, rowHandle)
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return
            If SetItemSelected(rowHandle, False) Then SelectionTouched(CollectionChangeAction.Remove, rowHandle)
        End Sub

        Public Sub ClearSelection()
            If Not String.IsNullOrEmpty(SelectorField) Then
                Dim was = GetSelectedRows().Length
                For h = 0 To _rows.Count - 1
                    SetItemSelected(h, False)
                Next
                If was = 0 Then Return
            End If
            If _selected.Count = 0 AndAlso String.IsNullOrEmpty(SelectorField) Then Return
            _selected.Clear()
            SelectionTouched(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)
        End Sub

        Public Sub SelectAll()
            If Not MultiSelectOn Then Return
            EnsureRows()
            For h = 0 To _rows.Count - 1
                SetItemSelected(h, True)
            Next
            SelectionTouched(CollectionChangeAction.Refresh, GridControl.InvalidRowHandle)
        End Sub

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Dim item = ItemAt(rowHandle)
            If item Is Nothing Then Return False
            If Not MultiSelectOn Then Return rowHandle = _focused
            Return IsSelectedItem(item)
        End Function

        Public Function GetSelectedRows() As Integer()
            EnsureRows()
            If Not MultiSelectOn Then
                Return If(_focused >= 0, New Integer() {_focused}, New Integer() {})
            End If
            Dim result As New List(Of Integer)
            For h = 0 To _rows.Count - 1
                If IsSelectedItem(_rows(h)) Then result.Add(h)
            Next
            Return result.ToArray()
        End Function

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        ' With GridView.OptionsSelection.CheckBoxSelectorField (check-box selection) a row is selected when that field
        ' holds True: the check-box column shows it, and ticking or selecting in code sets it.
        Friend Overridable ReadOnly Property SelectorField As String
            Get
                Return Nothing
            End Get
        End Property

        Private Function IsSelectedItem(item As Object) As Boolean
            If String.IsNullOrEmpty(SelectorField) Then Return _selected.Contains(KeyOf(item))
            Dim v = ItemValue(item, Nothing, SelectorField), b As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Boolean.TryParse(v.ToString(), b) AndAlso b
        End Function

        ' Selects or unselects a row; True when that changed it.
        Private Function SetItemSelected(handle As Integer, selected As Boolean) As Boolean
            Dim item = _rows(handle)
            If String.IsNullOrEmpty(SelectorField) Then Return If(selected, _selected.Add(KeyOf(item)), _selected.Remove(KeyOf(item)))
            If IsSelectedItem(item) = selected Then Return False
            SetRowCellValue(handle, SelectorField, selected)
            Return True
        End Function

        Private Sub SelectionTouched(action As CollectionChangeAction, rowHandle As Integer)
            PushSelectionToHost()
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(action, rowHandle))
        End Sub

        ' ---- columns, sorting, filtering ----
        Public ReadOnly Property VisibleColumns As System.Collections.ObjectModel.ReadOnlyCollection(Of GridColumn)
            Get
                Return VisibleColumnList().AsReadOnly()
            End Get
        End Property

        Friend Sub PlaceColumn(column As GridColumn, index As Integer)
            Dim order = VisibleColumnList().Where(Function(c) c IsNot column).ToList()
            order.Insert(Math.Max(0, Math.Min(index, order.Count)), column)
            For i = 0 To order.Count - 1
                order(i).SetVisibleIndexRaw(i)
            Next
        End Sub

        Friend Function VisibleColumnList() As List(Of GridColumn)
            Return _columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Public ReadOnly Property SortedColumns As System.Collections.ObjectModel.ReadOnlyCollection(Of GridColumn)
            Get
                Return SortColumns().Select(Function(s) s.Column).ToList().AsReadOnly()
            End Get
        End Property

        Public ReadOnly Property GroupedColumns As System.Collections.ObjectModel.ReadOnlyCollection(Of GridColumn)
            Get
                Return _columns.Where(Function(c) c.GroupIndexValue >= 0).OrderBy(Function(c) c.GroupIndexValue).ToList().AsReadOnly()
            End Get
        End Property

        ''' <summary>
        ''' Read-only in this stub, unlike DevExpress, where setting FocusedColumn moves the focus
        ''' to that column.
        ''' </summary>
        Public ReadOnly Property FocusedColumn As GridColumn
            Get
                Dim h = _attachedHost
                If h IsNot Nothing AndAlso h.CurrentCell IsNot Nothing AndAlso h.CurrentCell.ColumnIndex >= 0 AndAlso h.CurrentCell.ColumnIndex < _hostCols.Count Then
                    Return _hostCols(h.CurrentCell.ColumnIndex)
                End If
                Return VisibleColumnList().FirstOrDefault()
            End Get
        End Property

        ''' <summary>
        ''' In this stub the active editor is only a pair of values: it is set when a cell edit
        ''' begins and becomes Nothing when the edit ends. In DevExpress it is the editor control
        ''' itself.
        ''' </summary>
        Public ReadOnly Property ActiveEditor As ActiveEditorInfo
            Get
                Return _editor
            End Get
        End Property

        Public Sub ClearSorting()
            _sortInfo.Clear()
        End Sub

        Public Sub BeginSort()
            SortLock += 1
        End Sub

        Public Sub EndSort()
            If SortLock > 0 Then SortLock -= 1
            If SortLock = 0 Then OnSortChanged()
        End Sub

        ' A group count set before the sorting it applies to (as a designer does) waits for that sorting.
        Friend PendingGroupCount As Integer = -1

        Friend Sub ApplyPendingGroupCount()
            If PendingGroupCount < 0 OrElse _sortInfo.Count < PendingGroupCount Then Return
            For Each c In _columns
                c.GroupIndexValue = -1
            Next
            For k = 0 To PendingGroupCount - 1
                _sortInfo(k).Column.GroupIndexValue = k
            Next
            PendingGroupCount = -1
        End Sub

        Friend Sub OnSortChanged()
            ApplyPendingGroupCount()
            If SortLock > 0 Then Return
            _dirty = True
            RefreshView()
        End Sub

        Friend Sub OnColumnsChanged()
            _hostSignature = Nothing
            PostRefresh()
        End Sub

        Public ReadOnly Property ActiveFilter As ViewFilter
            Get
                Return _filter
            End Get
        End Property

        Public Sub ClearColumnsFilter()
            If _filter.Values.Count = 0 Then Return
            _filter.Values.Clear()
            _dirty = True
            RefreshView()
        End Sub

        Private Sub SetFilter(col As GridColumn, text As String)
            If String.IsNullOrEmpty(text) Then
                If Not _filter.Values.Remove(col) Then Return
            Else
                Dim old As String = Nothing
                If _filter.Values.TryGetValue(col, old) AndAlso old = text Then Return
                _filter.Values(col) = text
            End If
            _dirty = True
            RefreshView()
        End Sub

        ' ---- summaries ----
        Friend Function CalcSummary(item As DevExpress.XtraGrid.GridSummaryItem, field As String, rowHandles As IEnumerable(Of Integer)) As Object
            Dim col = _columns(field)
            ' Only Count, Sum, Average and Custom are computed in this stub, so a Min or Max
            ' summary gives Nothing. DevExpress computes both.
            Select Case item.SummaryType
                Case DevExpress.Data.SummaryItemType.Count
                    Return rowHandles.Count()
                Case DevExpress.Data.SummaryItemType.Sum, DevExpress.Data.SummaryItemType.Average
                    Dim sum As Decimal = 0, n = 0
                    For Each h In rowHandles
                        Dim v = GetRowCellValue(h, If(col, CObj(field)))
                        If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                        Try
                            sum += Convert.ToDecimal(v)
                            n += 1
                        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                        End Try
                    Next
                    If item.SummaryType = DevExpress.Data.SummaryItemType.Sum Then Return sum
                    Return If(n = 0, CObj(Nothing), sum / n)
                Case DevExpress.Data.SummaryItemType.Custom
                    Dim e As New DevExpress.Data.CustomSummaryEventArgs(item) With {.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Start, .RowHandle = GridControl.InvalidRowHandle}
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Calculate
                    For Each h In rowHandles
                        e.RowHandle = h
                        e.FieldValue = GetRowCellValue(h, If(col, CObj(field)))
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Finalize
                    e.RowHandle = GridControl.InvalidRowHandle
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    Return e.TotalValue
            End Select
            Return Nothing
        End Function

        ' ---- layout ----
        Public Sub SaveLayoutToXml(xmlFile As String)
            LayoutXml().Save(xmlFile)
        End Sub

        Public Sub SaveLayoutToStream(stream As IO.Stream)
            LayoutXml().Save(stream)
        End Sub

        Public Sub RestoreLayoutFromXml(xmlFile As String)
            ApplyLayout(XDocument.Load(xmlFile))
        End Sub

        Public Sub RestoreLayoutFromStream(stream As IO.Stream)
            ApplyLayout(XDocument.Load(stream))
        End Sub

        ''' <summary>
        ''' This stub writes a small XML format of its own, holding each column's name, field,
        ''' visible index, width, group index and sort. OptionsLayout is not read, and the file
        ''' cannot be exchanged with layouts that DevExpress saves.
        ''' </summary>
        Private Function LayoutXml() As XDocument
            Dim sorts = SortColumns()
            Dim root As New XElement("GridLayout", New XAttribute("View", If(Name, "")))
            For Each c In _columns
                Dim si = sorts.FindIndex(Function(s) s.Column Is c)
                root.Add(New XElement("Column",
                    New XAttribute("Name", If(c.Name, "")), New XAttribute("FieldName", c.FieldName),
                    New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.Width),
                    New XAttribute("GroupIndex", c.GroupIndexValue), New XAttribute("SortIndex", si),
                    New XAttribute("SortOrder", If(si >= 0, sorts(si).SortOrder.ToString(), ""))))
            Next
            Return New XDocument(root)
        End Function

        Private Sub ApplyLayout(doc As XDocument)
            Dim sorts As New List(Of Tuple(Of Integer, GridColumnSortInfo))
            BeginSort()
            For Each el In doc.Root.Elements("Column")
                Dim name = CStr(el.Attribute("Name")), field = CStr(el.Attribute("FieldName"))
                Dim c = _columns.FirstOrDefault(Function(x) Not String.IsNullOrEmpty(name) AndAlso x.Name = name)
                If c Is Nothing Then c = _columns.FirstOrDefault(Function(x) x.FieldName = field)
                If c Is Nothing Then Continue For
                c.SetVisibleIndexRaw(CInt(el.Attribute("VisibleIndex")))
                c.Width = CInt(el.Attribute("Width"))
                c.GroupIndexValue = CInt(el.Attribute("GroupIndex"))
                Dim si = CInt(el.Attribute("SortIndex"))
                If si >= 0 Then sorts.Add(Tuple.Create(si, New GridColumnSortInfo(c, CType([Enum].Parse(GetType(DevExpress.Data.ColumnSortOrder), CStr(el.Attribute("SortOrder"))), DevExpress.Data.ColumnSortOrder))))
            Next
            _sortInfo.Clear()
            _sortInfo.AddRange(sorts.OrderBy(Function(t) t.Item1).Select(Function(t) t.Item2).ToArray())
            OnColumnsChanged()
            EndSort()
        End Sub

        ' ---- hit test, customization, clipboard ----
        ' pt is in the grid control's coordinates (as its and the view's mouse events give it).
        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim hi As New GridHitInfo With {.HitPoint = pt}
            Dim h = _attachedHost
            If h Is Nothing Then Return hi
            Dim t = h.HitTest(pt.X - h.Left, pt.Y - h.Top)
            Dim col As GridColumn = If(t.ColumnIndex >= 0 AndAlso t.ColumnIndex < _hostCols.Count, _hostCols(t.ColumnIndex), Nothing)
            Select Case t.Type
                Case DataGridViewHitTestType.ColumnHeader
                    hi.Column = col : hi.HitTest = GridHitTest.Column : hi.InColumn = True
                ' A click on a group row also gives RowCell here, with the group's negative
                ' handle, where DevExpress reports GroupRow. The footer and the filter strip are
                ' not told apart and give None.
                Case DataGridViewHitTestType.Cell
                    hi.RowHandle = HandleOfHostRow(t.RowIndex) : hi.Column = col : hi.HitTest = GridHitTest.RowCell
                    hi.InRow = True : hi.InRowCell = True
                Case DataGridViewHitTestType.RowHeader
                    hi.RowHandle = HandleOfHostRow(t.RowIndex) : hi.HitTest = GridHitTest.RowIndicator : hi.InRow = True
                Case Else
                    hi.HitTest = GridHitTest.None
            End Select
            Return hi
        End Function

        ''' <summary>
        ''' The form in this stub is a check list of every column allowed in it: ticking one shows
        ''' it and unticking hides it. The DevExpress form lists only hidden columns, which are
        ''' dragged to or from the headers. The list here is built once, so columns added later do
        ''' not appear in it.
        ''' </summary>
        Public Sub ColumnsCustomization(location As Point)
            If _customizationForm Is Nothing OrElse _customizationForm.IsDisposed Then
                Dim o As Object = New DevExpress.XtraEditors.XtraForm()
                Dim f = TryCast(o, Form)
                If f Is Nothing Then f = New Form()
                f.FormBorderStyle = FormBorderStyle.SizableToolWindow
                f.StartPosition = FormStartPosition.Manual
                f.ShowInTaskbar = False
                f.Size = New Size(220, 300)
                f.Text = "Customization"
                Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
                Dim cols = _columns.Where(Function(c) c.OptionsColumn.ShowInCustomizationForm).ToList()
                For Each c In cols
                    list.Items.Add(c, c.Visible)
                Next
                AddHandler list.ItemCheck, Sub(s, e) cols(e.Index).Visible = (e.NewValue = CheckState.Checked)
                f.Controls.Add(list)
                _customizationForm = f
            End If
            _customizationForm.Location = location
            If GridControl IsNot Nothing Then _customizationForm.Owner = GridControl.FindForm()
            _customizationForm.Show()
            RaiseEvent ShowCustomizationForm(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property CustomizationForm As Form
            Get
                Return _customizationForm
            End Get
        End Property

        Public Function GetViewInfo() As Object
            Return New GridViewInfo(Me)
        End Function

        Friend Function HeaderBounds(column As GridColumn) As Rectangle
            Dim i = _hostCols.IndexOf(column)
            If _attachedHost Is Nothing OrElse i < 0 Then Return Rectangle.Empty
            Return _attachedHost.GetCellDisplayRectangle(i, -1, False)
        End Function

        Public Sub CopyToClipboard()
            Dim cols = VisibleColumnList()
            Dim sb As New Text.StringBuilder
            For Each h In GetSelectedRows()
                sb.AppendLine(String.Join(vbTab, cols.Select(Function(c) GetRowCellDisplayText(h, c))))
            Next
            If sb.Length > 0 Then Clipboard.SetText(sb.ToString())
        End Sub

        ' ---- the DataGridView ----
        Private Function HandleOfHostRow(r As Integer) As Integer
            If r < 0 OrElse r >= _hostEntries.Count Then Return GridControl.InvalidRowHandle
            Return _hostEntries(r)
        End Function

        Private Sub InvalidateHostRow(rowHandle As Integer)
            Dim h = _attachedHost
            If h Is Nothing OrElse _syncing Then Return
            Dim r = HostRowOf(rowHandle)
            If r >= 0 AndAlso r < h.RowCount Then h.InvalidateRow(r)
        End Sub

        Private Sub PostRefresh()
            Dim h = _attachedHost
            If h Is Nothing OrElse _refreshPosted Then Return
            If h.IsHandleCreated Then
                _refreshPosted = True
                h.BeginInvoke(New MethodInvoker(Sub()
                                                    _refreshPosted = False
                                                    RefreshView()
                                                End Sub))
            End If
        End Sub

        Friend Overrides Sub RefreshView()
            If UpdateLock > 0 Then Return
            EnsureRows()
            ApplyToHost()
            If _rows.Count <> _lastRowCount Then
                _lastRowCount = _rows.Count
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End If
            If _pendingFocusEvent Then RaiseFocusChanged()
        End Sub

        Friend Overrides Sub Attach()
            Dim h = GridControl.Host
            If _attachedHost Is h Then Return
            _attachedHost = h
            AddHandler h.CellValueNeeded, AddressOf Host_CellValueNeeded
            AddHandler h.CellValuePushed, AddressOf Host_CellValuePushed
            AddHandler h.CellBeginEdit, AddressOf Host_CellBeginEdit
            AddHandler h.CellEndEdit, Sub(s, e) _editor = Nothing
            AddHandler h.CurrentCellChanged, AddressOf Host_CurrentCellChanged
            AddHandler h.SelectionChanged, AddressOf Host_SelectionChanged
            AddHandler h.CellMouseClick, Sub(s, e) Host_CellMouse(e, 1)
            AddHandler h.CellMouseDoubleClick, Sub(s, e) Host_CellMouse(e, 2)
            AddHandler h.ColumnHeaderMouseClick, AddressOf Host_ColumnHeaderMouseClick
            AddHandler h.ColumnWidthChanged, AddressOf Host_ColumnWidthChanged
            AddHandler h.ColumnDisplayIndexChanged, AddressOf Host_ColumnDisplayIndexChanged
            AddHandler h.CellFormatting, AddressOf Host_CellFormatting
            AddHandler h.CellPainting, AddressOf Host_CellPainting
            AddHandler h.MouseDown, Sub(s, e) RaiseEvent MouseDown(Me, h.Owner.NaGridu(e))
            AddHandler h.MouseMove, Sub(s, e) RaiseEvent MouseMove(Me, h.Owner.NaGridu(e))
            AddHandler h.EditingControlShowing, Sub(s, e) RaiseEvent ShownEditor(Me, EventArgs.Empty)
            AddHandler h.DataError, Sub(s, e) e.ThrowException = False
            AddHandler h.CurrentCellDirtyStateChanged, Sub(s, e)
                                                           If h.IsCurrentCellDirty AndAlso TypeOf h.CurrentCell Is DataGridViewCheckBoxCell Then h.CommitEdit(DataGridViewDataErrorContexts.Commit)
                                                       End Sub
            AddHandler h.HandleCreated, Sub(s, e) PostRefresh()
            AddHandler h.Scroll, Sub(s, e)
                                     UpdateFooter()
                                     UpdateFilterStrip()
                                 End Sub
            AddHandler h.Enter, AddressOf Host_Enter
            AddHandler h.RowPostPaint, AddressOf Host_RowPostPaint
            OnDataSourceChanged()
        End Sub

        Friend Overrides Sub Detach()
            _attachedHost = Nothing
        End Sub

        Friend Overrides Sub OnHostKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled AndAlso _groups.ContainsKey(_focused) Then
                Select Case e.KeyCode
                    Case Keys.Right, Keys.Add : SetExpanded(_focused, True) : e.Handled = True
                    Case Keys.Left, Keys.Subtract : SetExpanded(_focused, False) : e.Handled = True
                End Select
            End If
        End Sub

        Private Function IsCheckColumn(c As GridColumn) As Boolean
            If c.ColumnEdit IsNot Nothing AndAlso c.ColumnEdit.GetType().Name = "RepositoryItemCheckEdit" Then Return True
            Return c.ColumnType Is GetType(Boolean)
        End Function

        ' The columns the grid shows: the visible ones, grouped ones only where the view shows them.
        Private Function DisplayColumns() As List(Of GridColumn)
            Return VisibleColumnList().Where(Function(c) ShowGroupedColumnsOn OrElse c.GroupIndexValue < 0).ToList()
        End Function

        Private Function HostSignature() As String
            Return String.Join("|", DisplayColumns().Select(Function(c) c.FieldName & ":" & c.GetTextCaption() & ":" & c.Width & ":" & IsCheckColumn(c) & ":" & IsChoiceColumn(c))) & "|" & (CheckBoxSelectOn AndAlso MultiSelectOn)
        End Function

        Friend Overrides Sub ApplyToHost()
            Dim h = _attachedHost
            If h Is Nothing Then Return
            _syncing = True
            Try
                EnsureRows()
                Dim vis = DisplayColumns()
                Dim sel = CheckBoxSelectOn AndAlso MultiSelectOn
                Dim sig = HostSignature()
                ' The host may have lost the columns it was given (h.Columns found empty under Mono): built again.
                If sig <> _hostSignature OrElse h.Columns.Count <> _hostCols.Count Then
                    _hostSignature = sig
                    h.RowCount = 0
                    h.Columns.Clear()
                    _hostCols = New List(Of GridColumn)
                    If sel Then
                        h.Columns.Add(New DataGridViewCheckBoxColumn With {.Width = 30, .HeaderText = "", .SortMode = DataGridViewColumnSortMode.NotSortable, .AutoSizeMode = DataGridViewAutoSizeColumnMode.None})
                        _hostCols.Add(Nothing)
                    End If
                    For Each c In vis
                        Dim dc As DataGridViewColumn = If(IsCheckColumn(c), CType(New DataGridViewCheckBoxColumn(), DataGridViewColumn), New DataGridViewTextBoxColumn())
                        If IsChoiceColumn(c) AndAlso Not IsCheckColumn(c) Then dc.CellTemplate = New DevExpress.XtraGrid.ChoiceCell()
                        dc.HeaderText = If(c.OptionsColumn.ShowCaption, c.GetTextCaption(), "")
                        dc.Name = c.Name
                        dc.MinimumWidth = Math.Max(2, Math.Min(c.MinWidth, c.Width))
                        dc.Width = Math.Max(dc.MinimumWidth, c.Width)
                        dc.FillWeight = Math.Max(1, Math.Min(c.Width, 1000))
                        dc.SortMode = DataGridViewColumnSortMode.Programmatic
                        c.AppearanceCell.ApplyTo(dc.DefaultCellStyle)
                        c.AppearanceHeader.ApplyTo(dc.HeaderCell.Style)
                        h.Columns.Add(dc)
                        _hostCols.Add(c)
                    Next
                End If
                h.RowHeadersVisible = IndicatorOn
                h.MultiSelect = MultiSelectOn AndAlso Not sel
                Dim wanted = _hostEntries.Count
                If h.RowCount <> wanted Then
                    If h.Columns.Count > 0 Then h.RowCount = wanted Else h.RowCount = 0
                End If
                Dim sorts = SortColumns()
                For i = 0 To _hostCols.Count - 1
                    Dim c = _hostCols(i)
                    If c Is Nothing Then Continue For
                    Dim si = sorts.FirstOrDefault(Function(s) s.Column Is c)
                    h.Columns(i).HeaderCell.SortGlyphDirection = If(si Is Nothing, SortOrder.None, If(si.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, SortOrder.Descending, SortOrder.Ascending))
                    ' A check box the column does not let edit is not toggled by its click (Mono's cell would show its own toggle).
                    If TypeOf h.Columns(i) Is DataGridViewCheckBoxColumn Then h.Columns(i).ReadOnly = Not (IsEditable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
                Next
                PushFocusToHost()
                PushSelectionToHost()
                h.Invalidate()
            Finally
                _syncing = False
            End Try
            UpdateFooter()
            UpdateFilterStrip()
        End Sub

        Private Sub PushFocusToHost()
            Dim h = _attachedHost
            If h Is Nothing OrElse h.Columns.Count = 0 Then Return
            Dim r = HostRowOf(_focused)
            If r < 0 OrElse r >= h.RowCount Then Return
            Dim was = _syncing
            _syncing = True
            Try
                Dim ci = If(h.CurrentCell IsNot Nothing, h.CurrentCell.ColumnIndex, 0)
                If ci < 0 OrElse ci >= h.Columns.Count Then ci = 0
                If h.CurrentCell Is Nothing OrElse h.CurrentCell.RowIndex <> r Then h.CurrentCell = h.Rows(r).Cells(ci)
                If Not h.MultiSelect Then h.Rows(r).Selected = True
            Catch ex As InvalidOperationException
            Finally
                _syncing = was
            End Try
        End Sub

        Private Sub PushSelectionToHost()
            Dim h = _attachedHost
            If h Is Nothing OrElse Not h.MultiSelect Then
                If h IsNot Nothing Then h.Invalidate()
                Return
            End If
            Dim was = _syncing
            _syncing = True
            Try
                For r = 0 To h.RowCount - 1
                    Dim hd = HandleOfHostRow(r)
                    Dim s = hd >= 0 AndAlso IsSelectedItem(_rows(hd))
                    If h.Rows(r).Selected <> s Then h.Rows(r).Selected = s
                Next
            Finally
                _syncing = was
            End Try
        End Sub

        Private Sub Host_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex < 0 OrElse e.ColumnIndex >= _hostCols.Count Then Return
            Dim c = _hostCols(e.ColumnIndex)
            Dim handle = HandleOfHostRow(e.RowIndex)
            If handle < 0 OrElse handle >= _rows.Count Then Return
            If c Is Nothing Then
                e.Value = IsSelectedItem(_rows(handle))
            ElseIf IsCheckColumn(c) Then
                Dim v = GetRowCellValue(handle, c)
                e.Value = v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso CBool(v)
            Else
                e.Value = GetRowCellDisplayText(handle, c)
            End If
        End Sub

        Private Sub Host_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim c = If(e.ColumnIndex >= 0 AndAlso e.ColumnIndex < _hostCols.Count, _hostCols(e.ColumnIndex), Nothing)
            Dim handle = HandleOfHostRow(e.RowIndex)
            If handle = GridControl.NewItemRowHandle Then
                e.Cancel = c Is Nothing OrElse Not (IsEditable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
            ElseIf handle < 0 Then
                e.Cancel = True
            ElseIf c Is Nothing Then
                e.Cancel = False
            Else
                e.Cancel = Not (IsEditable AndAlso c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly)
            End If
            If Not e.Cancel Then _editor = New ActiveEditorInfo With {.OldEditValue = If(c Is Nothing, Nothing, GetRowCellValue(handle, c))}
        End Sub

        Private Sub Host_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex < 0 OrElse e.ColumnIndex >= _hostCols.Count Then Return
            Dim c = _hostCols(e.ColumnIndex)
            Dim handle = HandleOfHostRow(e.RowIndex)
            If c Is Nothing Then
                If handle >= 0 AndAlso handle < _rows.Count Then
                    SetItemSelected(handle, CBool(e.Value))
                    RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(If(CBool(e.Value), CollectionChangeAction.Add, CollectionChangeAction.Remove), handle))
                End If
                Return
            End If
            Dim value = e.Value
            Dim t = c.ColumnType
            If IsChoiceColumn(c) Then
                ' a choice cell gives the shown text of the item picked: the column keeps the item's value
                value = ChoiceValue(c.ColumnEdit, Convert.ToString(value))
                If value Is Nothing Then Return
            ElseIf TypeOf value Is String AndAlso t IsNot GetType(String) AndAlso t IsNot GetType(Object) Then
                Dim s = CStr(value).Trim()
                If s = "" Then
                    value = DBNull.Value
                Else
                    Try
                        Dim u = If(Nullable.GetUnderlyingType(t), t)
                        If u Is GetType(Decimal) OrElse u Is GetType(Double) OrElse u Is GetType(Single) OrElse u Is GetType(Integer) OrElse u Is GetType(Short) OrElse u Is GetType(Long) OrElse u Is GetType(Byte) Then
                            value = Convert.ChangeType(Decimal.Parse(s, Globalization.NumberStyles.Any), u)
                        Else
                            value = Convert.ChangeType(s, u)
                        End If
                    Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                        ' A text that does not convert is dropped silently and the cell keeps its
                        ' old value. DevExpress instead reports the invalid value and keeps the
                        ' editor open.
                        Return
                    End Try
                End If
            End If
            If _editor IsNot Nothing Then _editor.EditValue = value
            If handle = GridControl.NewItemRowHandle Then
                ' the first value entered into the new item row adds a record (a text that is no value adds none)
                handle = AddNewItem()
                If handle < 0 Then Return
            End If
            SetRowCellValue(handle, c, value)
        End Sub

        Private Sub Host_CurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing Then Return
            Dim h = _attachedHost
            If h Is Nothing OrElse h.CurrentCell Is Nothing Then Return
            Dim handle = HandleOfHostRow(h.CurrentCell.RowIndex)
            If handle = _focused Then Return
            If _focused = GridControl.AutoFilterRowHandle AndAlso Not h.Focused Then Return
            EnsureRows()
            SetFocus(handle, False)
        End Sub

        Private Sub Host_SelectionChanged(sender As Object, e As EventArgs)
            If _syncing Then Return
            Dim h = _attachedHost
            If h Is Nothing OrElse Not h.MultiSelect Then Return
            _selected.Clear()
            For Each r As DataGridViewRow In h.SelectedRows
                Dim hd = HandleOfHostRow(r.Index)
                If hd >= 0 AndAlso hd < _rows.Count Then _selected.Add(KeyOf(_rows(hd)))
            Next
            RaiseEvent SelectionChanged(Me, New DevExpress.Data.SelectionChangedEventArgs(CollectionChangeAction.Refresh, _focused))
        End Sub

        Private Sub Host_CellMouse(e As DataGridViewCellMouseEventArgs, clicks As Integer)
            If e.RowIndex < 0 Then Return
            Dim handle = HandleOfHostRow(e.RowIndex)
            Dim h = _attachedHost
            If handle < 0 AndAlso _groups.ContainsKey(handle) AndAlso e.Button = MouseButtons.Left AndAlso (clicks = 2 OrElse e.X < 20 + 16 * _groups(handle).Level) Then
                SetExpanded(handle, Not IsExpanded(_groups(handle)))
            End If
            Dim loc = GridControl.PointToClient(Control.MousePosition)
            RaiseEvent RowClick(Me, New DevExpress.XtraGrid.Views.Grid.RowClickEventArgs(New MouseEventArgs(e.Button, clicks, loc.X, loc.Y, e.Delta), handle))
        End Sub

        Private Sub Host_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.Button <> MouseButtons.Left OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= _hostCols.Count Then Return
            Dim c = _hostCols(e.ColumnIndex)
            If c Is Nothing OrElse Not SortAllowed OrElse c.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False Then Return
            Dim cur = _sortInfo.FirstOrDefault(Function(s) s.Column Is c)
            Dim order = If(cur IsNot Nothing AndAlso cur.SortOrder = DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending, DevExpress.Data.ColumnSortOrder.Ascending)
            ' A click always replaces the sorting with this one column after the grouped ones. In
            ' DevExpress, Shift+click adds the column to the existing sorting and Ctrl+click
            ' clears its sort.
            Dim grouped = SortColumns().Where(Function(s) s.Column.GroupIndexValue >= 0).ToList()
            grouped.RemoveAll(Function(s) s.Column Is c)
            grouped.Add(New GridColumnSortInfo(c, order))
            _sortInfo.ClearAndAddRange(grouped.ToArray(), grouped.Count - 1)
        End Sub

        Private Sub Host_ColumnWidthChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing OrElse e.Column.Index >= _hostCols.Count Then Return
            Dim c = _hostCols(e.Column.Index)
            If c Is Nothing Then Return
            _syncing = True
            c.Width = e.Column.Width
            _hostSignature = HostSignature()
            _syncing = False
            UpdateFooter()
            UpdateFilterStrip()
        End Sub

        Private Sub Host_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs)
            Dim handle = HandleOfHostRow(e.RowIndex)
            Dim g As GroupInfo = Nothing
            If handle >= 0 OrElse Not _groups.TryGetValue(handle, g) Then Return
            Dim h = _attachedHost
            Dim left = If(h.RowHeadersVisible, h.RowHeadersWidth, 0) - h.HorizontalScrollingOffset
            Dim bounds = Rectangle.FromLTRB(left, e.RowBounds.Top, e.RowBounds.Right, e.RowBounds.Bottom - 1)
            Dim indent = 16 * g.Level
            Dim info As New GridGroupRowInfo With {.Bounds = bounds, .GroupText = GroupText(g), .Graphics = e.Graphics,
                .ButtonBounds = New Rectangle(bounds.Left + indent + 4, bounds.Top + (bounds.Height - 9) \ 2, 9, 9)}
            Dim a As New RowObjectCustomDrawEventArgs(handle, e.Graphics, bounds, info)
            a.Appearance.BackColor = SystemColors.Control
            a.Appearance.ForeColor = SystemColors.ControlText
            a.Appearance.Font = h.Font
            RaiseEvent CustomDrawGroupRow(Me, a)
            If a.Handled Then Return
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            Using b As New SolidBrush(If(selected, SystemColors.Highlight, a.Appearance.BackColor))
                e.Graphics.FillRectangle(b, bounds)
            End Using
            Dim btn = info.ButtonBounds
            e.Graphics.DrawRectangle(SystemPens.ControlDark, btn)
            e.Graphics.DrawLine(SystemPens.ControlText, btn.Left + 2, btn.Top + 4, btn.Right - 2, btn.Top + 4)
            If Not IsExpanded(g) Then e.Graphics.DrawLine(SystemPens.ControlText, btn.Left + 4, btn.Top + 2, btn.Left + 4, btn.Bottom - 2)
            Dim textBounds = Rectangle.FromLTRB(btn.Right + 6, bounds.Top, bounds.Right, bounds.Bottom)
            TextRenderer.DrawText(e.Graphics, info.GroupText, If(a.Appearance.Font, h.Font), textBounds,
                                  If(selected, SystemColors.HighlightText, a.Appearance.ForeColor), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub

        ' Adds a record to the list (its InitNewRow comes first) and returns its row handle.
        Private Function AddNewItem() As Integer
            If _bindingList Is Nothing OrElse Not _bindingList.AllowNew Then Return GridControl.InvalidRowHandle
            Dim item = _bindingList.AddNew()
            Dim drv = TryCast(item, DataRowView)
            ' The new record is committed at once, before its first value is set, so it cannot be
            ' cancelled the way a pending new item row can be in DevExpress.
            If drv IsNot Nothing Then
                Try
                    drv.EndEdit()
                Catch ex As Exception When TypeOf ex Is ConstraintException OrElse TypeOf ex Is NoNullAllowedException
                End Try
            ElseIf TypeOf _bindingList Is ICancelAddNew Then
                CType(_bindingList, ICancelAddNew).EndNew(_list.IndexOf(item))
            End If
            _dirty = True
            EnsureRows()
            Dim key = KeyOf(item)
            Dim h = _rows.FindIndex(Function(o) KeyOf(o) Is key)
            If h < 0 Then Return GridControl.InvalidRowHandle
            OnInitNewRow(h)
            _attachedHost.BeginInvoke(New MethodInvoker(Sub()
                                                            RefreshView()
                                                            FocusedRowHandle = h
                                                        End Sub))
            Return h
        End Function

        ' Back from the filter strip into the rows.
        Private Sub Host_Enter(sender As Object, e As EventArgs)
            If _focused <> GridControl.AutoFilterRowHandle Then Return
            Dim h = _attachedHost
            Dim r = If(h.CurrentCell IsNot Nothing, h.CurrentCell.RowIndex, 0)
            EnsureRows()
            If _rows.Count = 0 Then Return
            SetFocus(Math.Max(0, Math.Min(r, _rows.Count - 1)), True)
        End Sub

        ' The auto-filter row: a strip of text boxes above the rows, one under each column header.
        Private _filterStrip As Panel
        Private ReadOnly _filterBoxes As New Dictionary(Of GridColumn, TextBox)
        Private _syncingStrip As Boolean

        Private Sub UpdateFilterStrip()
            Dim h = _attachedHost
            If h Is Nothing Then Return
            If Not FilterRowOn Then
                If _filterStrip IsNot Nothing Then _filterStrip.Visible = False
                Return
            End If
            If _filterStrip Is Nothing Then
                _filterStrip = New Panel With {.Dock = DockStyle.Top, .Height = 22, .BackColor = SystemColors.Info}
                GridControl.Controls.Add(_filterStrip)
                h.BringToFront()
            End If
            _filterStrip.Visible = True
            _syncingStrip = True
            Try
                Dim wanted As New HashSet(Of GridColumn)
                For i = 0 To _hostCols.Count - 1
                    Dim c = _hostCols(i)
                    If c Is Nothing OrElse IsCheckColumn(c) OrElse Not c.OptionsFilter.AllowAutoFilter Then Continue For
                    Dim r = h.GetColumnDisplayRectangle(i, False)
                    If r.Width = 0 Then Continue For
                    wanted.Add(c)
                    Dim tb As TextBox = Nothing
                    If Not _filterBoxes.TryGetValue(c, tb) Then
                        tb = New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                        Dim col = c
                        AddHandler tb.TextChanged, Sub(s, e) If Not _syncingStrip Then SetFilter(col, DirectCast(s, TextBox).Text)
                        AddHandler tb.Enter, AddressOf FilterBox_Enter
                        AddHandler tb.KeyDown, AddressOf FilterBox_KeyDown
                        _filterBoxes.Add(c, tb)
                        _filterStrip.Controls.Add(tb)
                    End If
                    tb.SetBounds(r.Left + h.Left, 1, r.Width, 20)
                    Dim v As String = Nothing
                    _filter.Values.TryGetValue(c, v)
                    If tb.Text <> If(v, "") Then tb.Text = If(v, "")
                Next
                For Each c In _filterBoxes.Keys.Where(Function(x) Not wanted.Contains(x)).ToList()
                    _filterBoxes(c).Dispose()
                    _filterBoxes.Remove(c)
                Next
            Finally
                _syncingStrip = False
            End Try
        End Sub

        Private Sub FilterBox_Enter(sender As Object, e As EventArgs)
            If _focused = GridControl.AutoFilterRowHandle Then Return
            _prevFocused = _focused
            _focused = GridControl.AutoFilterRowHandle
            _focusedKey = Nothing
            RaiseFocusChanged()
        End Sub

        Private Sub FilterBox_KeyDown(sender As Object, e As KeyEventArgs)
            GridControl.OnHostKeyDown(e)
            If e.Handled Then Return
            If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Enter Then
                e.Handled = True
                _attachedHost.Focus()
            End If
        End Sub

        ' A person dragged a column header: the columns take the new order as their visible indexes.
        Private Sub Host_ColumnDisplayIndexChanged(sender As Object, e As DataGridViewColumnEventArgs)
            If _syncing Then Return
            Dim h = _attachedHost
            _syncing = True
            Try
                Dim ordered = h.Columns.Cast(Of DataGridViewColumn)().OrderBy(Function(x) x.DisplayIndex).ToList()
                Dim i = 0
                For Each dc In ordered
                    If dc.Index >= _hostCols.Count Then Continue For
                    Dim c = _hostCols(dc.Index)
                    If c Is Nothing Then Continue For
                    c.VisibleIndex = i
                    i += 1
                Next
                _hostSignature = HostSignature()
            Finally
                _syncing = False
            End Try
            UpdateFooter()
            UpdateFilterStrip()
        End Sub

        Private Sub Host_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim handle = HandleOfHostRow(e.RowIndex)
            If handle < 0 OrElse handle >= _rows.Count OrElse e.ColumnIndex >= _hostCols.Count Then
                Return
            End If
            StyleRow(handle, e.CellStyle, _attachedHost.Rows(e.RowIndex).Selected)
            Dim rs As New DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs(handle)
            RaiseEvent RowStyle(Me, rs)
            rs.Appearance.ApplyTo(e.CellStyle)
            Dim c = _hostCols(e.ColumnIndex)
            If c IsNot Nothing Then
                Dim cs As New DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs(handle, c)
                RaiseEvent RowCellStyle(Me, cs)
                cs.Appearance.ApplyTo(e.CellStyle)
            End If
        End Sub

        Private Sub Host_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim handle = HandleOfHostRow(e.RowIndex)
            If e.ColumnIndex = -1 Then
                Dim info As New IndicatorObjectInfoArgs With {.Bounds = e.CellBounds, .Graphics = e.Graphics}
                Dim a As New DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs(handle, e.Graphics, e.CellBounds, info)
                RaiseEvent CustomDrawRowIndicator(Me, a)
                If a.Handled Then
                    e.Handled = True
                ElseIf Not String.IsNullOrEmpty(info.DisplayText) Then
                    a.Painter.DrawObject(info)
                    e.Handled = True
                End If
                Return
            End If
            If handle < 0 AndAlso _groups.ContainsKey(handle) Then
                ' group rows are drawn whole after the row (RowPostPaint)
                e.PaintBackground(e.ClipBounds, (e.State And DataGridViewElementStates.Selected) <> 0)
                e.Handled = True
                Return
            End If
            If handle < 0 OrElse e.ColumnIndex >= _hostCols.Count Then Return
            Dim c = _hostCols(e.ColumnIndex)
            If c Is Nothing Then Return
            Dim text = CStr(If(TypeOf e.FormattedValue Is String, e.FormattedValue, ""))
            Dim args As New RowCellCustomDrawEventArgs(handle, c, e.Graphics, e.CellBounds, GetRowCellValue(handle, c), text)
            args.Appearance.BackColor = e.CellStyle.BackColor
            args.Appearance.ForeColor = e.CellStyle.ForeColor
            args.Appearance.Font = e.CellStyle.Font
            RaiseEvent CustomDrawCell(Me, args)
            If args.Handled Then
                e.Handled = True
                Return
            End If
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            If Not selected Then
                e.CellStyle.BackColor = args.Appearance.BackColor
                e.CellStyle.ForeColor = args.Appearance.ForeColor
            End If
            If args.Appearance.Font IsNot Nothing Then e.CellStyle.Font = args.Appearance.Font
            If args.DisplayText <> text AndAlso Not IsCheckColumn(c) Then
                e.PaintBackground(e.ClipBounds, selected)
                TextRenderer.DrawText(e.Graphics, args.DisplayText, e.CellStyle.Font, e.CellBounds,
                                      If(selected, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                e.Handled = True
            End If
        End Sub

        ' The footer under the grid shows the column summaries.
        Private Sub UpdateFooter()
            Dim h = _attachedHost
            If h Is Nothing Then Return
            Dim gc = GridControl
            If Not FooterOn Then
                If _footer IsNot Nothing Then _footer.Visible = False
                Return
            End If
            If _footer Is Nothing Then
                _footer = New Panel With {.Dock = DockStyle.Bottom, .Height = 20, .BackColor = SystemColors.Control}
                gc.Controls.Add(_footer)
                _footer.SendToBack()
                h.BringToFront()
            End If
            _footer.Visible = True
            _footer.Controls.Clear()
            For i = 0 To _hostCols.Count - 1
                Dim c = _hostCols(i)
                If c Is Nothing OrElse c.Summary.Count = 0 Then Continue For
                Dim item = c.Summary(0)
                If item.SummaryType = DevExpress.Data.SummaryItemType.None Then Continue For
                Dim r = h.GetColumnDisplayRectangle(i, False)
                If r.Width = 0 Then Continue For
                Dim lbl As New Label With {.AutoSize = False, .Left = r.Left, .Width = r.Width, .Height = 18, .Top = 1,
                    .TextAlign = ContentAlignment.MiddleRight, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                Try
                    lbl.Text = item.GetDisplayText(item.SummaryValue, True)
                Catch ex As Exception
                    lbl.Text = ""
                End Try
                _footer.Controls.Add(lbl)
            Next
        End Sub
    End Class

    Public Class CellToolTipInfo
        Public Property RowHandle As Integer
        Public Property Column As GridColumn
        Public Property Text As String
        Public Sub New(rowHandle As Integer, column As GridColumn, text As String)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Text = text
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Class CustomColumnDataEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public ReadOnly Property IsGetData As Boolean
        Public Property Value As Object
        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, isGetData As Boolean, value As Object)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.IsGetData = isGetData
            Me.Value = value
        End Sub
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
        Public Sub New(column As GridColumn, value As Object, displayText As String)
            Me.Column = column
            Me.Value = value
            Me.DisplayText = displayText
        End Sub
    End Class

    Public Class CustomDrawObjectEventArgs
        Inherits EventArgs
        Public ReadOnly Property Painter As ObjectPainter = CreatePainter()
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public Property Handled As Boolean
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Friend Overridable Function CreatePainter() As ObjectPainter
            Return New ObjectPainter
        End Function

        Public Sub New(g As Graphics, bounds As Rectangle)
            Graphics = g
            Cache = If(g Is Nothing, Nothing, New GraphicsCache(g))
            Me.Bounds = bounds
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomDrawObjectEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Sub New(rowHandle As Integer, column As GridColumn, g As Graphics, bounds As Rectangle, cellValue As Object, displayText As String)
            MyBase.New(g, bounds)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.DisplayText = displayText
        End Sub
    End Class

    Public Class RowObjectCustomDrawEventArgs
        Inherits CustomDrawObjectEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Info As Object
        Friend Overrides Function CreatePainter() As ObjectPainter
            Return New GridGroupRowPainter
        End Function
        Public Sub New(rowHandle As Integer, g As Graphics, bounds As Rectangle, info As Object)
            MyBase.New(g, bounds)
            Me.RowHandle = rowHandle
            Me.Info = info
        End Sub
    End Class

    Public Enum ScrollVisibility
        [Always]
        [Auto]
    End Enum

    Public Enum ShowButtonModeEnum
        [ShowAlways]
    End Enum

    Public Enum ShowFilterPanelMode
        [Never]
    End Enum

End Namespace
