''' <summary>
''' Group-by and select-into over DataTables for the reports and forms that sum service results
''' locally. A field list is comma separated; each item is a column name or an aggregate
''' SUM/COUNT/MIN/MAX/FIRST/LAST(column), optionally followed by an alias
''' ("TIP_PRIMAOCA,SUM(KOL) KOL"). RowFilter is a DataView row filter; GroupBy lists the columns
''' whose equal values form one output row.
''' </summary>
Public Class DataSetHelper

    Private Class FieldInfo
        Public RelationName As String
        Public FieldName As String
        Public FieldAlias As String
        Public Aggregate As String
    End Class

    Private m_FieldInfo As List(Of FieldInfo)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Parses "A,SUM(B) C" into fields; an item without an alias keeps its column name, so
    ''' "SUM(B)" is named B.
    ''' </summary>
    Private Sub ParseFieldList(ByVal FieldList As String, ByVal AllowAggregate As Boolean)
        m_FieldInfo = New List(Of FieldInfo)
        If String.IsNullOrWhiteSpace(FieldList) Then Exit Sub
        For Each item As String In FieldList.Split(","c)
            Dim Field As String = item.Trim
            If Field = "" Then Continue For
            Dim fi As New FieldInfo
            Dim iZagrada As Integer = Field.IndexOf("("c)
            Dim iZatvorena As Integer = Field.IndexOf(")"c)
            Dim Ostatak As String
            If iZagrada > 0 AndAlso iZatvorena > iZagrada Then
                If Not AllowAggregate Then Throw New ArgumentException("Aggregate not allowed: " & Field)
                fi.Aggregate = Field.Substring(0, iZagrada).Trim.ToUpper
                fi.FieldName = Field.Substring(iZagrada + 1, iZatvorena - iZagrada - 1).Trim
                Ostatak = Field.Substring(iZatvorena + 1).Trim
            Else
                Dim iRazmak As Integer = Field.IndexOf(" "c)
                If iRazmak > 0 Then
                    fi.FieldName = Field.Substring(0, iRazmak).Trim
                    Ostatak = Field.Substring(iRazmak + 1).Trim
                Else
                    fi.FieldName = Field
                    Ostatak = ""
                End If
            End If
            If Ostatak.ToUpper.StartsWith("AS ") Then Ostatak = Ostatak.Substring(3).Trim
            fi.FieldAlias = If(Ostatak = "", fi.FieldName, Ostatak)
            m_FieldInfo.Add(fi)
        Next
    End Sub

    Private Function CreateTable(ByVal TableName As String, ByVal SourceTable As DataTable, ByVal FieldList As String, ByVal AllowAggregate As Boolean) As DataTable
        Dim dt As New DataTable(TableName)
        If String.IsNullOrWhiteSpace(FieldList) Then
            For Each dc As DataColumn In SourceTable.Columns
                dt.Columns.Add(dc.ColumnName, dc.DataType)
            Next
            Return dt
        End If
        ParseFieldList(FieldList, AllowAggregate)
        For Each fi As FieldInfo In m_FieldInfo
            If fi.Aggregate = "COUNT" Then
                dt.Columns.Add(fi.FieldAlias, GetType(Integer))
            Else
                dt.Columns.Add(fi.FieldAlias, SourceTable.Columns(fi.FieldName).DataType)
            End If
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Copies the rows of SourceTable that pass RowFilter, in Sort order, into a new table with the
    ''' listed columns (all columns when FieldList is empty).
    ''' </summary>
    Public Function SelectInto(ByVal TableName As String, ByVal SourceTable As DataTable, ByVal FieldList As String, ByVal RowFilter As String, ByVal Sort As String) As DataTable
        Dim dt As DataTable = CreateTable(TableName, SourceTable, FieldList, False)
        Dim dv As New DataView(SourceTable, RowFilter, Sort, DataViewRowState.CurrentRows)
        For Each drv As DataRowView In dv
            Dim nRow As DataRow = dt.NewRow
            If String.IsNullOrWhiteSpace(FieldList) Then
                For Each dc As DataColumn In dt.Columns
                    nRow(dc.ColumnName) = drv(dc.ColumnName)
                Next
            Else
                For Each fi As FieldInfo In m_FieldInfo
                    nRow(fi.FieldAlias) = drv(fi.FieldName)
                Next
            End If
            dt.Rows.Add(nRow)
        Next
        dv.Dispose()
        Return dt
    End Function

    ''' <summary>
    ''' Groups the rows of SourceTable that pass RowFilter by the GroupBy columns into a new table
    ''' named TableName, one row per group, in GroupBy order.
    ''' </summary>
    Public Function SelectGroupByInto(ByVal TableName As String, ByVal SourceTable As DataTable, ByVal FieldList As String, ByVal RowFilter As String, ByVal GroupBy As String) As DataTable
        Dim dt As DataTable = CreateTable(TableName, SourceTable, FieldList, True)
        InsertGroupByInto(dt, SourceTable, FieldList, RowFilter, GroupBy)
        Return dt
    End Function

    ''' <summary>
    ''' Same as SelectGroupByInto, but adds the group rows to DestTable, which must already have a
    ''' column for every alias in FieldList.
    ''' </summary>
    Public Sub InsertGroupByInto(ByVal DestTable As DataTable, ByVal SourceTable As DataTable, ByVal FieldList As String, ByVal RowFilter As String, ByVal GroupBy As String)
        If String.IsNullOrWhiteSpace(FieldList) Then Exit Sub
        ParseFieldList(FieldList, True)
        Dim GrupneKolone As New List(Of String)
        If Not String.IsNullOrWhiteSpace(GroupBy) Then
            For Each g As String In GroupBy.Split(","c)
                If g.Trim <> "" Then GrupneKolone.Add(g.Trim)
            Next
        End If

        Dim dv As New DataView(SourceTable, RowFilter, String.Join(",", GrupneKolone), DataViewRowState.CurrentRows)
        Dim LastSourceRow As DataRowView = Nothing
        Dim DestRow As DataRow = Nothing
        Dim Brojaci As New Dictionary(Of String, Integer)

        For Each SourceRow As DataRowView In dv
            If LastSourceRow Is Nothing OrElse Not IstaGrupa(LastSourceRow, SourceRow, GrupneKolone) Then
                If DestRow IsNot Nothing Then DestTable.Rows.Add(DestRow)
                DestRow = DestTable.NewRow
                Brojaci.Clear()
            End If
            For Each fi As FieldInfo In m_FieldInfo
                Dim vrijednost As Object = SourceRow(fi.FieldName)
                Select Case fi.Aggregate
                    Case Nothing, "", "FIRST"
                        If Not Brojaci.ContainsKey(fi.FieldAlias) Then
                            DestRow(fi.FieldAlias) = vrijednost
                            Brojaci(fi.FieldAlias) = 1
                        End If
                    Case "LAST"
                        DestRow(fi.FieldAlias) = vrijednost
                    Case "COUNT"
                        If IsDBNull(DestRow(fi.FieldAlias)) Then DestRow(fi.FieldAlias) = 0
                        If Not IsDBNull(vrijednost) Then DestRow(fi.FieldAlias) = CInt(DestRow(fi.FieldAlias)) + 1
                    Case "SUM"
                        If Not IsDBNull(vrijednost) Then
                            If IsDBNull(DestRow(fi.FieldAlias)) Then
                                DestRow(fi.FieldAlias) = vrijednost
                            Else
                                DestRow(fi.FieldAlias) = DestRow(fi.FieldAlias) + vrijednost
                            End If
                        End If
                    Case "MAX"
                        If Not IsDBNull(vrijednost) AndAlso (IsDBNull(DestRow(fi.FieldAlias)) OrElse vrijednost > DestRow(fi.FieldAlias)) Then DestRow(fi.FieldAlias) = vrijednost
                    Case "MIN"
                        If Not IsDBNull(vrijednost) AndAlso (IsDBNull(DestRow(fi.FieldAlias)) OrElse vrijednost < DestRow(fi.FieldAlias)) Then DestRow(fi.FieldAlias) = vrijednost
                End Select
            Next
            LastSourceRow = SourceRow
        Next
        If DestRow IsNot Nothing Then DestTable.Rows.Add(DestRow)
        dv.Dispose()
    End Sub

    Private Shared Function IstaGrupa(ByVal a As DataRowView, ByVal b As DataRowView, ByVal Kolone As List(Of String)) As Boolean
        For Each k As String In Kolone
            If Not Object.Equals(a(k), b(k)) Then Return False
        Next
        Return True
    End Function

End Class
