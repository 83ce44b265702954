' Stand-in for the DevExpress namespace DevExpress.XtraGrid.Columns: only the types and members that LineWin uses, on Windows Forms.
Imports DevExpress.XtraGrid.Drawing
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Columns

    Public Enum AutoFilterCondition
        [BeginsWith]
        [Contains]
        [Like]
        [EndsWith]
        [Between]
        [Equals]
    End Enum

    Public Enum FilterPopupMode
        [CheckedList]
        [DateSmart]
        [DateAlt]
        [Date]
        [Excel]
        [List]
    End Enum

    Public Enum FixedStyle
        [None]
        [Left]
    End Enum

    ' A format string and kind, used to turn a value into the text a cell shows.
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As DevExpress.Utils.FormatType = DevExpress.Utils.FormatType.None

        Friend Function Format(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Return FormatValue(FormatString, value)
        End Function

        Friend Shared Function FormatValue(fmt As String, value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If String.IsNullOrEmpty(fmt) Then Return Convert.ToString(value)
            Try
                If fmt.Contains("{0") Then Return String.Format(fmt, value)
                Dim f = TryCast(value, IFormattable)
                If f IsNot Nothing Then Return f.ToString(fmt, Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property AllowGroup As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property ShowCaption As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowMerge As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
        Public Property ShowInExpressionEditor As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property TabStop As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        Public Property AutoFilterCondition As AutoFilterCondition = AutoFilterCondition.BeginsWith
        Public Property FilterPopupMode As FilterPopupMode
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilterModeChanging As DevExpress.Utils.DefaultBoolean
        Public Property ImmediateUpdateAutoFilter As Boolean = True
        Public Property ImmediateUpdatePopupDateFilterOnCheck As DevExpress.Utils.DefaultBoolean
        Public Property ImmediateUpdatePopupDateFilterOnDateChange As DevExpress.Utils.DefaultBoolean
        ' Whether the column's filter list offers the blank values (the stand-in's filter popup lists values only).
        Public Property ShowBlanksFilterItems As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.True
    End Class

    Public Class GridColumn
        Inherits Component

        Private _caption As String = ""
        Private _fieldName As String = ""
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Friend GroupIndexValue As Integer = -1

        Public Property Name As String = ""
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property AppearanceHeader As New AppearanceObjectEx
        Public ReadOnly Property AppearanceCell As New AppearanceObjectEx
        Public Property MinWidth As Integer = 20
        Public Property MaxWidth As Integer
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property Tag As Object
        Public Property Fixed As FixedStyle
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property ShowUnboundExpressionMenu As Boolean
        Friend Property OwnerView As ColumnView

        Public Sub New()
            Summary = New GridColumnSummaryItemCollection(Me)
        End Sub

        Public ReadOnly Property Summary As GridColumnSummaryItemCollection

        Public ReadOnly Property View As ColumnView
            Get
                Return OwnerView
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                Changed()
            End Set
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso OwnerView IsNot Nothing AndAlso Not OwnerView.Initializing Then
                    ' at run time the column moves to that place and the others make room
                    OwnerView.PlaceColumn(Me, value)
                Else
                    _visibleIndex = If(value < 0, -1, value)
                End If
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                If value Then
                    Dim n = 0
                    If OwnerView IsNot Nothing Then n = OwnerView.Columns.Where(Function(c) c IsNot Me AndAlso c.Visible).Select(Function(c) c.VisibleIndex + 1).DefaultIfEmpty(0).Max()
                    _visibleIndex = n
                Else
                    _visibleIndex = -1
                End If
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                ' The width is stored as given, not held to MinWidth or MaxWidth, unlike
                ' DevExpress, which keeps a column's width within them.
                _width = value
                Changed()
            End Set
        End Property

        Friend Sub SetVisibleIndexRaw(value As Integer)
            _visibleIndex = value
        End Sub

        Public ReadOnly Property VisibleWidth As Integer
            Get
                Return If(Visible, _width, 0)
            End Get
        End Property

        Public Property GroupIndex As Integer
            Get
                Return GroupIndexValue
            End Get
            Set(value As Integer)
                ' Only this column's number changes: other columns keep theirs and SortInfo is
                ' left as it is, unlike DevExpress, where grouping a column puts it into the
                ' view's sort list and renumbers the other grouped columns.
                GroupIndexValue = value
                Changed()
            End Set
        End Property

        ' The sort order of the column in its view's sorting.
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
            Get
                If OwnerView IsNot Nothing Then
                    For Each si As GridColumnSortInfo In OwnerView.SortInfo
                        If si.Column Is Me Then Return si.SortOrder
                    Next
                End If
                ' A column the view does not sort gives Ascending here, since this stub's
                ' ColumnSortOrder has no None; DevExpress returns None for such a column.
                Return DevExpress.Data.ColumnSortOrder.Ascending
            End Get
            Set(value As DevExpress.Data.ColumnSortOrder)
                ' Without an owner view the value is dropped, and with one the column goes to the
                ' end of the sort list even if it was already sorted; in DevExpress the column
                ' keeps its own sort order and applies it once it joins a view.
                If OwnerView IsNot Nothing Then OwnerView.SortInfo.Add(Me, value)
            End Set
        End Property

        ' The type of the column's values in the data source.
        Public ReadOnly Property ColumnType As Type
            Get
                If OwnerView IsNot Nothing Then
                    Dim pd = OwnerView.FindProperty(FieldName)
                    If pd IsNot Nothing Then Return pd.PropertyType
                End If
                Select Case UnboundType
                    Case DevExpress.Data.UnboundColumnType.Boolean : Return GetType(Boolean)
                    Case DevExpress.Data.UnboundColumnType.Decimal : Return GetType(Decimal)
                    Case DevExpress.Data.UnboundColumnType.String : Return GetType(String)
                End Select
                Return GetType(Object)
            End Get
        End Property

        ' The first summary of the column (made on first use).
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem(DevExpress.Data.SummaryItemType.None))
                Return CType(Summary(0), GridColumnSummaryItem)
            End Get
        End Property

        Public Function GetTextCaption() As String
            Return If(String.IsNullOrEmpty(_caption), _fieldName, _caption)
        End Function

        Public Overrides Function ToString() As String
            Return GetTextCaption()
        End Function

        Private Sub Changed()
            If OwnerView IsNot Nothing Then OwnerView.OnColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        ' The column with the given field name, or Nothing.
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c In Me
                    If String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                If c IsNot Nothing AndAlso Not Contains(c) Then Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.OwnerView = _view
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).OwnerView = Nothing
            MyBase.RemoveItem(index)
            _view.OnColumnsChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.OwnerView = Nothing
            Next
            MyBase.ClearItems()
            _view.OnColumnsChanged()
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridSummaryItem)

        Private ReadOnly _column As GridColumn

        Friend Sub New(column As GridColumn)
            _column = column
        End Sub

        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Function Add(summaryType As DevExpress.Data.SummaryItemType, fieldName As String) As GridColumnSummaryItem
            Dim i As New GridColumnSummaryItem(summaryType, fieldName, "")
            Add(i)
            Return i
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item.OwnerColumn = _column
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder

        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
    End Class

    ' The sorting of a view: columns in order, the first GroupCount of them grouped.
    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)

        Private ReadOnly _view As ColumnView
        Private _quiet As Boolean

        ' A collection of its own, not tied to the view's sorting.
        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
        End Sub

        Friend Sub New(view As ColumnView, dummy As Boolean)
            _view = view
        End Sub

        Public Overloads Sub Add(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            If column Is Nothing Then Return
            _quiet = True
            For i = Count - 1 To 0 Step -1
                If Me(i).Column Is column Then RemoveAt(i)
            Next
            _quiet = False
            Add(New GridColumnSortInfo(column, sortOrder))
        End Sub

        Public Sub AddRange(items As GridColumnSortInfo())
            _quiet = True
            For Each i In items
                If i IsNot Nothing Then Add(i)
            Next
            _quiet = False
            Notify()
        End Sub

        Public Sub ClearAndAddRange(items As GridColumnSortInfo())
            ClearAndAddRange(items, 0)
        End Sub

        Public Sub ClearAndAddRange(items As GridColumnSortInfo(), groupCount As Integer)
            _quiet = True
            Clear()
            For Each i In items
                If i IsNot Nothing Then Add(i)
            Next
            If _view IsNot Nothing Then
                _view.PendingGroupCount = -1
                For Each c In _view.Columns
                    c.GroupIndexValue = -1
                Next
                For k = 0 To Math.Min(groupCount, Count) - 1
                    Me(k).Column.GroupIndexValue = k
                Next
            End If
            _quiet = False
            Notify()
        End Sub

        Public Sub ClearSorting()
            ' Every entry is removed, grouped columns too, while their GroupIndex stays;
            ' DevExpress's ClearSorting keeps the sorting of grouped columns.
            Clear()
        End Sub

        Public Function ToArray() As GridColumnSortInfo()
            Return Me.Items.ToArray()
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item)
            Notify()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Notify()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Notify()
        End Sub

        Private Sub Notify()
            If Not _quiet AndAlso _view IsNot Nothing Then _view.OnSortChanged()
        End Sub
    End Class

End Namespace
