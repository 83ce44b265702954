' Stand-in for the DevExpress namespace DevExpress.XtraPivotGrid: only the types and members that LineWin uses, on Windows Forms.
' PivotGridControl groups its data source's rows by its row and column fields, sums its data fields and shows the result in a DataGridView.
Imports System.Xml.Linq
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Drawing

Namespace DevExpress.XtraPivotGrid

    Public Class PivotCellEditor
        Public Property EditValue As Object
    End Class

    Public Class EditValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Editor As PivotCellEditor
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property ColumnIndex As Integer
        Public ReadOnly Property DataField As PivotGridField
        Public Sub New(editor As PivotCellEditor, columnIndex As Integer, rowIndex As Integer, dataField As PivotGridField)
            Me.Editor = editor
            Me.ColumnIndex = columnIndex
            Me.RowIndex = rowIndex
            Me.DataField = dataField
        End Sub
    End Class

    Public Enum ExcelFilterNumericValuesTabFilterType
        [range]
    End Enum

    Public Enum PivotArea
        [RowArea]
        [ColumnArea]
        [FilterArea]
        [DataArea]
    End Enum

    Public Class PivotCustomDrawCellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Public ReadOnly Property Value As Object
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class PivotCustomDrawFieldValueEventArgs
        Inherits EventArgs
        Public ReadOnly Property Appearance As New AppearanceObjectEx
        Public ReadOnly Property Field As PivotGridField
        Public ReadOnly Property Value As Object
        Public Sub New(field As PivotGridField, value As Object)
            Me.Field = field
            Me.Value = value
        End Sub
    End Class

    Public Class PivotFieldDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Field As PivotGridField
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ValueType As PivotGridValueType
        Public Property DisplayText As String
        Public Sub New(field As PivotGridField, value As Object, valueType As PivotGridValueType, displayText As String)
            Me.Field = field
            Me.Value = value
            Me.ValueType = valueType
            Me.DisplayText = displayText
        End Sub
    End Class

    Public Class PivotFieldImageIndexEventArgs
        Inherits EventArgs
        Public ReadOnly Property Field As PivotGridField
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ValueType As PivotGridValueType
        Public Property ImageIndex As Integer = -1
        Public Sub New(field As PivotGridField, value As Object, valueType As PivotGridValueType)
            Me.Field = field
            Me.Value = value
            Me.ValueType = valueType
        End Sub
    End Class

    Public Enum PivotGridAllowedAreas
        [RowArea]
        [DataArea]
        [ColumnArea]
    End Enum

    Public Enum PivotGridValueType
        [Value]
        [Total]
        [GrandTotal]
    End Enum

    Public Enum PivotSortOrder
        [Ascending]
        [Descending]
    End Enum

    Public Class PivotGridFieldOptions
        Public Property AllowEdit As Boolean = True
        Public Property AllowExpand As DevExpress.Utils.DefaultBoolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowTotals As Boolean = True
        Public Property ShowValues As Boolean = True
    End Class

    Public Class PivotGridFieldOptionsFilter
        Public Property PopupExcelFilterNumericValuesTabFilterType As ExcelFilterNumericValuesTabFilterType
    End Class

    Public Class PivotGridFieldAppearances
        Public ReadOnly Property Value As New AppearanceObjectEx
        Public ReadOnly Property ValueGrandTotal As New AppearanceObjectEx
        Public ReadOnly Property ValueTotal As New AppearanceObjectEx
        Public ReadOnly Property Cell As New AppearanceObjectEx
        Public ReadOnly Property CellGrandTotal As New AppearanceObjectEx
        Public ReadOnly Property Header As New AppearanceObjectEx
    End Class

    Public Class PivotSortBySummaryInfo
        Public Property Field As PivotGridField
    End Class

    Public Class PivotGridField
        Inherits Component
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property AreaIndex As Integer = -1
        Public Property Visible As Boolean = True
        Public Property Caption As String = ""
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property Width As Integer = 100
        Public Property MinWidth As Integer = 20
        Public Property SummaryType As PivotSummaryType
        Public Property Tag As Object
        Public Property FieldEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property SortOrder As PivotSortOrder
        Public Property TopValueCount As Integer
        Public ReadOnly Property CellFormat As New FormatInfo
        Public ReadOnly Property ValueFormat As New FormatInfo
        Public ReadOnly Property TotalCellFormat As New FormatInfo
        Public ReadOnly Property TotalValueFormat As New FormatInfo
        Public ReadOnly Property GrandTotalCellFormat As New FormatInfo
        Public ReadOnly Property Options As New PivotGridFieldOptions
        Public ReadOnly Property OptionsFilter As New PivotGridFieldOptionsFilter
        Public ReadOnly Property Appearance As New PivotGridFieldAppearances
        Public ReadOnly Property SortBySummaryInfo As New PivotSortBySummaryInfo

        Friend Function DisplayCaption() As String
            Return If(String.IsNullOrEmpty(Caption), FieldName, Caption)
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits System.Collections.ObjectModel.Collection(Of PivotGridField)
        Public Sub AddRange(fields As PivotGridField())
            For Each f In fields
                Add(f)
            Next
        End Sub
    End Class

    Public Class PivotPageSettings
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Landscape As Boolean
    End Class

    Public Class PivotGridOptionsPrint
        Public Property PrintDataHeaders As DevExpress.Utils.DefaultBoolean
        Public Property PrintFilterHeaders As DevExpress.Utils.DefaultBoolean
        Public Property PrintUnusedFilterFields As Boolean
        Public ReadOnly Property PageSettings As New PivotPageSettings
    End Class

    Public Class PivotGridOptionsView
        Public Property ShowFilterHeaders As Boolean = True
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowDataHeaders As Boolean = True
        Public Property ShowRowHeaders As Boolean = True
        Public Property ShowRowGrandTotalHeader As Boolean = True
        Public Property ShowColumnGrandTotalHeader As Boolean = True
        Public Property ShowColumnTotals As Boolean = True
        Public Property ShowRowTotals As Boolean = True
        Public Property ShowRowGrandTotals As Boolean = True
        Public Property ShowColumnGrandTotals As Boolean = True

        Public Sub ShowAllTotals()
            ShowColumnTotals = True : ShowRowTotals = True : ShowRowGrandTotals = True : ShowColumnGrandTotals = True
        End Sub
    End Class

    Public Class PivotGridOptionsCustomization
        Public Property AllowSortInCustomizationForm As Boolean = True
        Public Property AllowFilterInCustomizationForm As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property CustomizationFormLayout As DevExpress.XtraPivotGrid.Customization.CustomizationFormLayout
        Public Property CustomizationFormStyle As DevExpress.XtraPivotGrid.Customization.CustomizationFormStyle
    End Class

    Public Class PivotGridOptionsSelection
        Public Property MultiSelect As Boolean = True
    End Class

    Public Class PivotGridOptionsChartDataSource
        Public Property ProvideColumnGrandTotals As Boolean
        Public Property SelectionOnly As Boolean = True
    End Class

    Public Class PivotCellBaseEventArgs
        Private ReadOnly _owner As PivotGridControl
        Private ReadOnly _column As Integer
        Private ReadOnly _row As Integer
        Friend Sub New(owner As PivotGridControl, column As Integer, row As Integer)
            _owner = owner
            _column = column
            _row = row
        End Sub
        ' Whether the cell's column is a value column, a total or the grand total.
        Public ReadOnly Property ColumnValueType As PivotGridValueType
            Get
                Return _owner.ColumnValueType(_column)
            End Get
        End Property
        ' The total of the data field over the whole row.
        Public Function GetColumnGrandTotal(dataField As PivotGridField) As Object
            Return _owner.RowGrandTotal(_row, dataField)
        End Function
    End Class

    Public Class PivotGridCells
        Private ReadOnly _owner As PivotGridControl
        Friend Sub New(owner As PivotGridControl)
            _owner = owner
        End Sub
        Public ReadOnly Property ColumnCount As Integer
            Get
                _owner.EnsureResult()
                Return _owner.CellColumns.Count
            End Get
        End Property
        Public ReadOnly Property RowCount As Integer
            Get
                _owner.EnsureResult()
                Return _owner.CellRows.Count
            End Get
        End Property
        Public ReadOnly Property FocusedCell As Point
            Get
                Return _owner.FocusedCellPoint()
            End Get
        End Property
        Public ReadOnly Property Selection As Rectangle
            Get
                Return _owner.SelectionRectangle()
            End Get
        End Property
        Public Function GetCellInfo(columnIndex As Integer, rowIndex As Integer) As PivotCellBaseEventArgs
            Return New PivotCellBaseEventArgs(_owner, columnIndex, rowIndex)
        End Function
    End Class

    Public Class PivotGridControl
        Inherits UserControl
        Implements ISupportInitialize

        ' One result column: the column-field values, the data field, or a total. A total counts the first Depth
        ' values of its key (the grand total none, the total of an outer field's value that field's and the outer ones).
        Friend Class CellColumn
            Public Key As Object()
            Public DataField As PivotGridField
            Public IsTotal As Boolean
            Public Depth As Integer = -1
        End Class

        Friend Class CellRow
            Public Key As Object()
            Public IsTotal As Boolean
            Public Depth As Integer = -1
        End Class

        Private ReadOnly _grid As DataGridView
        Private _dataSource As Object
        Private _dirty As Boolean = True
        Private _syncing As Boolean
        Private _rowFields As New List(Of PivotGridField)
        Private _colFields As New List(Of PivotGridField)
        Private _dataFields As New List(Of PivotGridField)
        Private _values As New Dictionary(Of String, List(Of Object))
        Friend CellColumns As New List(Of CellColumn)
        Friend CellRows As New List(Of CellRow)

        Public ReadOnly Property Fields As New PivotGridFieldCollection
        Public ReadOnly Property OptionsPrint As New PivotGridOptionsPrint
        Public ReadOnly Property OptionsView As New PivotGridOptionsView
        Public ReadOnly Property OptionsCustomization As New PivotGridOptionsCustomization
        Public ReadOnly Property OptionsSelection As New PivotGridOptionsSelection
        Public ReadOnly Property OptionsChartDataSource As New PivotGridOptionsChartDataSource
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraGrid.RepositoryItemCollection
        Public Property ValueImages As ImageList
        Public ReadOnly Property Cells As PivotGridCells

        Public Event EditValueChanged(sender As Object, e As EditValueChangedEventArgs)
        Public Event CustomDrawCell(sender As Object, e As PivotCustomDrawCellEventArgs)
        Public Event CustomDrawFieldValue(sender As Object, e As PivotCustomDrawFieldValueEventArgs)
        Public Event FieldValueDisplayText(sender As Object, e As PivotFieldDisplayTextEventArgs)
        ''' <summary>
        ''' FieldValueImageIndex is declared but never raised by this stub, so ValueImages puts no
        ''' image beside any field value; the library raises it for field values so that the handler
        ''' can pick an image.
        ''' </summary>
        Public Event FieldValueImageIndex(sender As Object, e As PivotFieldImageIndexEventArgs)
        Public Event FocusedCellChanged As EventHandler

        Public Sub New()
            Cells = New PivotGridCells(Me)
            _grid = New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .RowHeadersVisible = False, .BackgroundColor = SystemColors.Window, .SelectionMode = DataGridViewSelectionMode.CellSelect,
                .AutoGenerateColumns = False, .BindingContext = New BindingContext()}
            Controls.Add(_grid)
            AddHandler _grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler _grid.CurrentCellChanged, Sub(s, e) If Not _syncing Then RaiseEvent FocusedCellChanged(Me, EventArgs.Empty)
            AddHandler _grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler _grid.CellEndEdit, AddressOf Grid_CellEndEdit
            AddHandler _grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler _grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _grid.MouseDown, Sub(s, e) OnMouseDown(e)
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                RefreshData()
            End Set
        End Property

        Public Sub RefreshData()
            _dirty = True
            EnsureResult()
            Show()
        End Sub

        Public Sub ForceInitialize()
            EnsureResult()
        End Sub

        Private Function AreaFields(area As PivotArea) As List(Of PivotGridField)
            Return Fields.Where(Function(f) f.Visible AndAlso f.Area = area).OrderBy(Function(f) f.AreaIndex).ToList()
        End Function

        Private Shared Function KeyText(key As Object()) As String
            Return String.Join(ChrW(1), key.Select(Function(v) If(v Is Nothing OrElse TypeOf v Is DBNull, "", v.ToString())))
        End Function

        Private Shared Function IsGrand(isTotal As Boolean, depth As Integer) As Boolean
            Return isTotal AndAlso depth = 0
        End Function

        ' The text of the first depth values of a key, the depth told apart (0 is the grand total's).
        Private Shared Function PrefixText(key As Object(), depth As Integer) As String
            Return depth & ChrW(4) & If(depth = 0, "", KeyText(key.Take(depth).ToArray()))
        End Function

        ' Groups the rows and collects each data field's values per cell, for every depth of the row and column keys
        ' (the grand totals and the totals of the outer fields' values). A field with TopValueCount keeps its first values
        ' in its sort order within each value of the outer fields; the rows of the others count in no cell or total.
        Friend Sub EnsureResult()
            If Not _dirty Then Return
            _dirty = False
            _rowFields = AreaFields(PivotArea.RowArea)
            _colFields = AreaFields(PivotArea.ColumnArea)
            ' Fields in FilterArea take no part in grouping and are shown nowhere, so they never
            ' narrow the rows; the library shows them as headers in a filter area, and filtering a
            ' field there limits the rows.
            _dataFields = AreaFields(PivotArea.DataArea)
            _values = New Dictionary(Of String, List(Of Object))
            CellColumns = New List(Of CellColumn)
            CellRows = New List(Of CellRow)
            Dim list = If(_dataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(_dataSource), IList))
            Dim props = If(_dataSource Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_dataSource))
            If list Is Nothing OrElse props Is Nothing Then Return
            Dim getv = Function(item As Object, f As PivotGridField) As Object
                           Dim pd = props.Find(f.FieldName, True)
                           Return If(pd Is Nothing, Nothing, pd.GetValue(item))
                       End Function
            Dim items = list.Cast(Of Object)().ToList()
            For Each axis In {_rowFields, _colFields}
                For level = 0 To axis.Count - 1
                    If axis(level).TopValueCount <= 0 Then Continue For
                    Dim depth = level + 1, fs = axis
                    Dim keys = items.Select(Function(item) fs.Take(depth).Select(Function(f) getv(item, f)).ToArray()).ToList()
                    Dim distinct As New Dictionary(Of String, Object())
                    For Each k In keys
                        If Not distinct.ContainsKey(KeyText(k)) Then distinct.Add(KeyText(k), k)
                    Next
                    Dim kept As New HashSet(Of String), perParent As New Dictionary(Of String, Integer)
                    For Each k In SortKeys(distinct.Values, fs.Take(depth).ToList(), items, getv)
                        Dim parent = PrefixText(k, level), n = 0
                        perParent.TryGetValue(parent, n)
                        If n < fs(level).TopValueCount Then kept.Add(KeyText(k))
                        perParent(parent) = n + 1
                    Next
                    items = items.Where(Function(item, i) kept.Contains(KeyText(keys(i)))).ToList()
                Next
            Next
            Dim rowKeys As New Dictionary(Of String, Object())
            Dim colKeys As New Dictionary(Of String, Object())
            For Each item In items
                Dim rk = _rowFields.Select(Function(f) getv(item, f)).ToArray()
                Dim ck = _colFields.Select(Function(f) getv(item, f)).ToArray()
                Dim rt = KeyText(rk), ct = KeyText(ck)
                If Not rowKeys.ContainsKey(rt) Then rowKeys.Add(rt, rk)
                If Not colKeys.ContainsKey(ct) Then colKeys.Add(ct, ck)
                For Each df In _dataFields
                    For rd = 0 To _rowFields.Count
                        For cd = 0 To _colFields.Count
                            Dim k = PrefixText(rk, rd) & ChrW(2) & PrefixText(ck, cd) & ChrW(3) & df.Name & df.FieldName
                            Dim l As List(Of Object) = Nothing
                            If Not _values.TryGetValue(k, l) Then
                                l = New List(Of Object)
                                _values.Add(k, l)
                            End If
                            l.Add(getv(item, df))
                        Next
                    Next
                Next
            Next
            ' Each outer field's value with two or more inner values gets its total after them (ShowRowTotals, ShowColumnTotals,
            ' the field's Options.ShowTotals); the row grand total is the bottom row (ShowRowGrandTotals), the column grand
            ' total the rightmost column (ShowColumnGrandTotals).
            For Each t In WithTotals(SortKeys(rowKeys.Values, _rowFields, items, getv), _rowFields, OptionsView.ShowRowTotals)
                CellRows.Add(New CellRow With {.Key = t.Item1, .IsTotal = t.Item2 < _rowFields.Count, .Depth = t.Item2})
            Next
            If _rowFields.Count > 0 AndAlso OptionsView.ShowRowGrandTotals Then CellRows.Add(New CellRow With {.IsTotal = True, .Depth = 0})
            Dim dfs = If(_dataFields.Count > 0, _dataFields, New List(Of PivotGridField) From {Nothing})
            For Each t In WithTotals(SortKeys(colKeys.Values, _colFields, items, getv), _colFields, OptionsView.ShowColumnTotals)
                For Each df In dfs
                    CellColumns.Add(New CellColumn With {.Key = t.Item1, .DataField = df, .IsTotal = t.Item2 < _colFields.Count, .Depth = t.Item2})
                Next
            Next
            If _colFields.Count > 0 AndAlso OptionsView.ShowColumnGrandTotals Then
                For Each df In dfs
                    CellColumns.Add(New CellColumn With {.IsTotal = True, .DataField = df, .Depth = 0})
                Next
            End If
        End Sub

        ' The sorted keys with each key's depth, and after the keys under an outer field's value that has two or more
        ' inner values, that value's total (its depth that field's level + 1).
        Private Shared Function WithTotals(keys As List(Of Object()), fields As List(Of PivotGridField), show As Boolean) As List(Of Tuple(Of Object(), Integer))
            Dim result As New List(Of Tuple(Of Object(), Integer))
            For i = 0 To keys.Count - 1
                result.Add(Tuple.Create(keys(i), fields.Count))
                If Not show Then Continue For
                For level = fields.Count - 2 To 0 Step -1
                    Dim depth = level + 1
                    If Not fields(level).Options.ShowTotals Then Continue For
                    If i + 1 < keys.Count AndAlso PrefixText(keys(i + 1), depth) = PrefixText(keys(i), depth) Then Continue For
                    Dim inner As New HashSet(Of String)
                    For j = i To 0 Step -1
                        If PrefixText(keys(j), depth) <> PrefixText(keys(i), depth) Then Exit For
                        inner.Add(PrefixText(keys(j), depth + 1))
                    Next
                    If inner.Count > 1 Then result.Add(Tuple.Create(keys(i), depth))
                Next
            Next
            Return result
        End Function

        ' Sorts the keys field by field: by the field's value, or with SortBySummaryInfo by the summary of that data field
        ' over the rows under the value; SortOrder Descending turns either round.
        Private Shared Function SortKeys(keys As IEnumerable(Of Object()), fields As List(Of PivotGridField), items As List(Of Object), getv As Func(Of Object, PivotGridField, Object)) As List(Of Object())
            Dim result = keys.ToList()
            If fields.Count = 0 Then Return result
            Dim cmp = DevExpress.XtraGrid.Views.Base.ColumnView.ValueComparer.Instance
            Dim summaries As New Dictionary(Of Integer, Dictionary(Of String, Object))
            For i = 0 To fields.Count - 1
                Dim df = fields(i).SortBySummaryInfo.Field
                If df Is Nothing Then Continue For
                Dim depth = i + 1, groups As New Dictionary(Of String, List(Of Object))
                For Each item In items
                    Dim k = PrefixText(fields.Take(depth).Select(Function(f) getv(item, f)).ToArray(), depth)
                    Dim l As List(Of Object) = Nothing
                    If Not groups.TryGetValue(k, l) Then
                        l = New List(Of Object)
                        groups.Add(k, l)
                    End If
                    l.Add(getv(item, df))
                Next
                summaries(i) = groups.ToDictionary(Function(g) g.Key, Function(g) Aggregate(g.Value, df.SummaryType))
            Next
            result.Sort(Function(a, b)
                            For i = 0 To fields.Count - 1
                                Dim c = 0
                                If summaries.ContainsKey(i) AndAlso PrefixText(a, i + 1) <> PrefixText(b, i + 1) Then
                                    Dim sa As Object = Nothing, sb As Object = Nothing
                                    summaries(i).TryGetValue(PrefixText(a, i + 1), sa)
                                    summaries(i).TryGetValue(PrefixText(b, i + 1), sb)
                                    c = cmp.Compare(sa, sb)
                                End If
                                If c = 0 Then c = cmp.Compare(a(i), b(i))
                                If fields(i).SortOrder = PivotSortOrder.Descending Then c = -c
                                If c <> 0 Then Return c
                            Next
                            Return 0
                        End Function)
            Return result
        End Function

        Private Shared Function Aggregate(values As List(Of Object), type As PivotSummaryType) As Object
            Dim nums = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
            Select Case type
                Case PivotSummaryType.Count
                    Return nums.Count
                Case PivotSummaryType.Custom
                    ' A custom summary is the CustomSummary event's to give; with no handler the cell stays empty.
                    Return Nothing
                Case PivotSummaryType.Max
                    If nums.Count = 0 Then Return Nothing
                    Return nums.Max(Function(v) Convert.ToDecimal(v))
                ' Every other summary type, Average and Min included, falls through to the sum
                ' here; the library computes each summary type as it is named.
                Case Else
                    If nums.Count = 0 Then Return Nothing
                    Return nums.Sum(Function(v) Convert.ToDecimal(v))
            End Select
        End Function

        Private Function CellValue(row As CellRow, col As CellColumn) As Object
            If col.DataField Is Nothing Then Return Nothing
            Dim rt = PrefixText(row.Key, If(row.Depth < 0, _rowFields.Count, row.Depth))
            Dim ct = PrefixText(col.Key, If(col.Depth < 0, _colFields.Count, col.Depth))
            Dim l As List(Of Object) = Nothing
            If Not _values.TryGetValue(rt & ChrW(2) & ct & ChrW(3) & col.DataField.Name & col.DataField.FieldName, l) Then Return Nothing
            Return Aggregate(l, col.DataField.SummaryType)
        End Function

        Public Function GetCellValue(columnIndex As Integer, rowIndex As Integer) As Object
            EnsureResult()
            If columnIndex < 0 OrElse columnIndex >= CellColumns.Count OrElse rowIndex < 0 OrElse rowIndex >= CellRows.Count Then Return Nothing
            Return CellValue(CellRows(rowIndex), CellColumns(columnIndex))
        End Function

        ' The value of a row field at a row, or of a column field at a column.
        Public Function GetFieldValue(field As PivotGridField, index As Integer) As Object
            EnsureResult()
            Dim ri = _rowFields.IndexOf(field)
            If ri >= 0 Then
                If index < 0 OrElse index >= CellRows.Count OrElse (CellRows(index).IsTotal AndAlso ri >= CellRows(index).Depth) Then Return Nothing
                Return CellRows(index).Key(ri)
            End If
            Dim ci = _colFields.IndexOf(field)
            If ci >= 0 Then
                If index < 0 OrElse index >= CellColumns.Count OrElse (CellColumns(index).IsTotal AndAlso ci >= CellColumns(index).Depth) Then Return Nothing
                Return CellColumns(index).Key(ci)
            End If
            Return Nothing
        End Function

        Friend Function ColumnValueType(columnIndex As Integer) As PivotGridValueType
            EnsureResult()
            If columnIndex < 0 OrElse columnIndex >= CellColumns.Count OrElse Not CellColumns(columnIndex).IsTotal Then Return PivotGridValueType.Value
            Return If(IsGrand(True, CellColumns(columnIndex).Depth), PivotGridValueType.GrandTotal, PivotGridValueType.Total)
        End Function

        Friend Function RowGrandTotal(rowIndex As Integer, dataField As PivotGridField) As Object
            EnsureResult()
            If rowIndex < 0 OrElse rowIndex >= CellRows.Count Then Return Nothing
            Return CellValue(CellRows(rowIndex), New CellColumn With {.IsTotal = True, .DataField = dataField, .Depth = 0})
        End Function

        Friend Function FocusedCellPoint() As Point
            Dim c = _grid.CurrentCell
            If c Is Nothing Then Return New Point(-1, -1)
            Return New Point(c.ColumnIndex - _rowFields.Count, c.RowIndex)
        End Function

        Friend Function SelectionRectangle() As Rectangle
            Dim cells = _grid.SelectedCells.Cast(Of DataGridViewCell)().Where(Function(c) c.ColumnIndex >= _rowFields.Count).ToList()
            If cells.Count = 0 Then Return Rectangle.Empty
            Dim l = cells.Min(Function(c) c.ColumnIndex) - _rowFields.Count, t = cells.Min(Function(c) c.RowIndex)
            Dim r = cells.Max(Function(c) c.ColumnIndex) - _rowFields.Count, b = cells.Max(Function(c) c.RowIndex)
            Return Rectangle.FromLTRB(l, t, r + 1, b + 1)
        End Function

        Private Function CellText(row As CellRow, col As CellColumn) As String
            Dim v = CellValue(row, col)
            If col.DataField Is Nothing Then Return ""
            Dim fmt = If(IsGrand(row.IsTotal, row.Depth) OrElse IsGrand(col.IsTotal, col.Depth), col.DataField.GrandTotalCellFormat, If(row.IsTotal OrElse col.IsTotal, col.DataField.TotalCellFormat, col.DataField.CellFormat))
            If String.IsNullOrEmpty(fmt.FormatString) Then fmt = col.DataField.CellFormat
            Return fmt.Format(v)
        End Function

        Private Function ColumnHeader(col As CellColumn) As String
            Dim parts As New List(Of String)
            If IsGrand(col.IsTotal, col.Depth) Then
                ' The "Grand Total" and " Total" captions are fixed English text in this stub; the
                ' library takes them from its localizer.
                parts.Add("Grand Total")
            ElseIf col.IsTotal Then
                For i = 0 To col.Depth - 1
                    parts.Add(_colFields(i).ValueFormat.Format(col.Key(i)))
                Next
                parts(parts.Count - 1) &= " Total"
            Else
                For i = 0 To _colFields.Count - 1
                    parts.Add(_colFields(i).ValueFormat.Format(col.Key(i)))
                Next
            End If
            If col.DataField IsNot Nothing AndAlso (_dataFields.Count > 1 OrElse parts.Count = 0) Then parts.Add(col.DataField.DisplayCaption())
            Return String.Join(" | ", parts)
        End Function

        ' Fills the DataGridView: the row field values, then one column per result column.
        Private Shadows Sub Show()
            _syncing = True
            Try
                _grid.Rows.Clear()
                _grid.Columns.Clear()
                For Each f In _rowFields
                    _grid.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = f.DisplayCaption(), .Width = f.Width, .ReadOnly = True, .Frozen = True, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Next
                For Each c In CellColumns
                    Dim editable = c.DataField IsNot Nothing AndAlso Not c.IsTotal AndAlso c.DataField.FieldEdit IsNot Nothing AndAlso c.DataField.Options.AllowEdit AndAlso Not c.DataField.Options.ReadOnly
                    ' Editable cells are edited in the DataGridView's plain text box, whatever
                    ' repository item FieldEdit names; the library edits such cells with the
                    ' FieldEdit editor.
                    _grid.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = ColumnHeader(c), .Width = If(c.DataField Is Nothing, 100, c.DataField.Width), .ReadOnly = Not editable, .SortMode = DataGridViewColumnSortMode.NotSortable,
                        .DefaultCellStyle = New DataGridViewCellStyle With {.Alignment = DataGridViewContentAlignment.MiddleRight}})
                Next
                _grid.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
                _grid.MultiSelect = OptionsSelection.MultiSelect
                For Each r In CellRows
                    Dim values As New List(Of Object)
                    For i = 0 To _rowFields.Count - 1
                        If IsGrand(r.IsTotal, r.Depth) Then
                            values.Add(If(i = 0, "Grand Total", ""))
                        ElseIf r.IsTotal Then
                            values.Add(If(i = r.Depth - 1, FieldValueText(_rowFields(i), r.Key(i)) & " Total", ""))
                        Else
                            values.Add(FieldValueText(_rowFields(i), r.Key(i)))
                        End If
                    Next
                    For Each c In CellColumns
                        values.Add(CellText(r, c))
                    Next
                    If values.Count > 0 Then _grid.Rows.Add(values.ToArray())
                Next
            Finally
                _syncing = False
            End Try
        End Sub

        Private Function FieldValueText(f As PivotGridField, value As Object) As String
            Dim e As New PivotFieldDisplayTextEventArgs(f, value, PivotGridValueType.Value, f.ValueFormat.Format(value))
            RaiseEvent FieldValueDisplayText(Me, e)
            Return e.DisplayText
        End Function

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.RowIndex >= CellRows.Count Then Return
            Dim row = CellRows(e.RowIndex)
            If e.ColumnIndex < _rowFields.Count Then
                If row.IsTotal Then Return
                Dim f = _rowFields(e.ColumnIndex)
                Dim a As New PivotCustomDrawFieldValueEventArgs(f, row.Key(e.ColumnIndex))
                RaiseEvent CustomDrawFieldValue(Me, a)
                f.Appearance.Value.ApplyTo(e.CellStyle)
                a.Appearance.ApplyTo(e.CellStyle)
                Return
            End If
            Dim col = CellColumns(e.ColumnIndex - _rowFields.Count)
            Dim d As New PivotCustomDrawCellEventArgs(CellValue(row, col))
            RaiseEvent CustomDrawCell(Me, d)
            If col.DataField IsNot Nothing Then
                If IsGrand(row.IsTotal, row.Depth) OrElse IsGrand(col.IsTotal, col.Depth) Then col.DataField.Appearance.CellGrandTotal.ApplyTo(e.CellStyle) Else col.DataField.Appearance.Cell.ApplyTo(e.CellStyle)
            End If
            d.Appearance.ApplyTo(e.CellStyle)
        End Sub

        Private _editOld As Object

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            _editOld = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        End Sub

        Private Sub Grid_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)
            Dim ci = e.ColumnIndex - _rowFields.Count
            If ci < 0 OrElse ci >= CellColumns.Count Then Return
            Dim cell = _grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If Object.Equals(cell.Value, _editOld) Then Return
            Dim ed As New PivotCellEditor With {.EditValue = cell.Value}
            RaiseEvent EditValueChanged(Me, New EditValueChangedEventArgs(ed, ci, e.RowIndex, CellColumns(ci).DataField))
            RefreshData()
        End Sub

        ' ---- layout and export ----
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
        ''' The layout holds only each field's Name, FieldName, Area, AreaIndex, Visible and Width,
        ''' in an XML shape of this stub's own. Files written by the library's layout methods
        ''' therefore cannot be read here, and files written here cannot be read by the library.
        ''' </summary>
        Private Function LayoutXml() As XDocument
            Return New XDocument(New XElement("PivotLayout", Fields.Select(Function(f) New XElement("Field",
                New XAttribute("Name", If(f.Name, "")), New XAttribute("FieldName", f.FieldName), New XAttribute("Area", f.Area.ToString()),
                New XAttribute("AreaIndex", f.AreaIndex), New XAttribute("Visible", f.Visible), New XAttribute("Width", f.Width)))))
        End Function

        Private Sub ApplyLayout(doc As XDocument)
            For Each el In doc.Root.Elements("Field")
                Dim name = CStr(el.Attribute("Name")), field = CStr(el.Attribute("FieldName"))
                Dim f = Fields.FirstOrDefault(Function(x) Not String.IsNullOrEmpty(name) AndAlso x.Name = name)
                If f Is Nothing Then f = Fields.FirstOrDefault(Function(x) x.FieldName = field)
                If f Is Nothing Then Continue For
                f.Area = CType([Enum].Parse(GetType(PivotArea), CStr(el.Attribute("Area"))), PivotArea)
                f.AreaIndex = CInt(el.Attribute("AreaIndex"))
                f.Visible = CBool(el.Attribute("Visible"))
                f.Width = CInt(el.Attribute("Width"))
            Next
            RefreshData()
        End Sub

        ' Writes the shown table as comma-separated text.
        Public Sub ExportToCsv(filePath As String, options As Object)
            Dim sep = ","
            Try
                Dim s As Object = options.Separator
                If Not String.IsNullOrEmpty(CStr(s)) Then sep = CStr(s)
            Catch ex As Exception
            End Try
            Dim q = Function(t As Object) As String
                        Dim s = Convert.ToString(t)
                        If s.Contains(sep) OrElse s.Contains("""") OrElse s.Contains(vbLf) Then s = """" & s.Replace("""", """""") & """"
                        Return s
                    End Function
            Using w As New IO.StreamWriter(filePath, False, System.Text.Encoding.UTF8)
                w.WriteLine(String.Join(sep, _grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) q(c.HeaderText))))
                For Each r As DataGridViewRow In _grid.Rows
                    w.WriteLine(String.Join(sep, r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) q(c.Value))))
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshData()
        End Sub
    End Class

End Namespace
