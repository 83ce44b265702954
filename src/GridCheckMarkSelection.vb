Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

''' <summary>
''' Adds a check-box column to a GridView; a click on a row's check box marks or clears that row.
''' The marked rows are kept as the view's row objects (DataRowView for a DataTable source) in
''' the order they were marked: GetSelectedRow(0 .. SelectedCount - 1) returns them.
''' </summary>
Public Class GridCheckMarkSelection

    Private myView As GridView
    Private myColumn As GridColumn
    Private myEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Private mySelection As New ArrayList
    ''' <summary>
    ''' The second constructor argument, as the callers pass it; nothing in them shows that it
    ''' changes the selection, so it is only kept.
    ''' </summary>
    Private myZastavica As Boolean

    Public Sub New(ByVal view As GridView, ByVal zastavica As Boolean)
        myView = view
        myZastavica = zastavica
        myEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        myColumn = New GridColumn
        myColumn.FieldName = "CheckMarkSelection"
        myColumn.Caption = " "
        myColumn.UnboundType = DevExpress.Data.UnboundColumnType.[Boolean]
        myColumn.ColumnEdit = myEdit
        ' The column is not edited through its editor; MouseDown toggles the mark instead.
        myColumn.OptionsColumn.AllowEdit = False
        myColumn.Visible = True
        myView.Columns.Add(myColumn)
        AddHandler myView.CustomUnboundColumnData, AddressOf View_CustomUnboundColumnData
        AddHandler myView.MouseDown, AddressOf View_MouseDown
    End Sub

    Public ReadOnly Property CheckMarkColumn() As GridColumn
        Get
            Return myColumn
        End Get
    End Property

    Public ReadOnly Property SelectedCount() As Integer
        Get
            Return mySelection.Count
        End Get
    End Property

    Public Function GetSelectedRow(ByVal index As Integer) As Object
        Return mySelection(index)
    End Function

    Public Function IsRowSelected(ByVal rowHandle As Integer) As Boolean
        Return IndexOfRow(myView.GetRow(rowHandle)) >= 0
    End Function

    Public Sub SelectRow(ByVal rowHandle As Integer, ByVal [select] As Boolean)
        Dim row As Object = myView.GetRow(rowHandle)
        If row Is Nothing Then Exit Sub
        Dim i As Integer = IndexOfRow(row)
        If [select] Then
            If i < 0 Then mySelection.Add(row)
        ElseIf i >= 0 Then
            mySelection.RemoveAt(i)
        End If
        myView.RefreshRow(rowHandle)
        RaiseEvent Changed(Me, EventArgs.Empty)
    End Sub

    Public Sub ClearSelection()
        mySelection.Clear()
        myView.RefreshData()
        RaiseEvent Changed(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A DataRowView is matched by its DataRow, since a view may hand out a new DataRowView for
    ''' the same row.
    ''' </summary>
    Private Function IndexOfRow(ByVal row As Object) As Integer
        If row Is Nothing Then Return -1
        Dim kljuc As Object = If(TypeOf row Is DataRowView, CType(row, DataRowView).Row, row)
        For i As Integer = 0 To mySelection.Count - 1
            Dim s As Object = mySelection(i)
            If TypeOf s Is DataRowView Then s = CType(s, DataRowView).Row
            If s Is kljuc Then Return i
        Next
        Return -1
    End Function

    Private Sub View_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs)
        If e.Column IsNot myColumn OrElse Not e.IsGetData Then Exit Sub
        Dim lista As IList = TryCast(myView.DataSource, IList)
        If lista Is Nothing AndAlso TypeOf myView.DataSource Is ComponentModel.IListSource Then
            lista = CType(myView.DataSource, ComponentModel.IListSource).GetList
        End If
        If lista IsNot Nothing AndAlso e.ListSourceRowIndex >= 0 AndAlso e.ListSourceRowIndex < lista.Count Then
            e.Value = IndexOfRow(lista(e.ListSourceRowIndex)) >= 0
        Else
            e.Value = False
        End If
    End Sub

    Private Sub View_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim hi As GridHitInfo = myView.CalcHitInfo(e.Location)
        If hi.InRowCell AndAlso hi.Column Is myColumn Then
            SelectRow(hi.RowHandle, Not IsRowSelected(hi.RowHandle))
        End If
    End Sub

End Class
