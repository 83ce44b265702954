''' <summary>
''' The row copies and the disposal of classRMZag: the header's properties go into the columns of
''' a grid or cache row of the same name (after the 4-character prefix, ignoring case), as
''' classRMRevSta and classRMSta do for their lines.
''' </summary>
Partial Public Class classRMZag

    Friend Function DodajDataRow(ByVal TrenutnaInstanca As classRMZag, ByVal dRow As DataRow) As DataRow
        IzmjeniDataRow(TrenutnaInstanca, dRow)
        Return dRow
    End Function

    ''' <summary>Same copy as DodajDataRow, for a row the caller already holds.</summary>
    Friend Sub IzmjeniDataRow(ByVal TrenutnaInstanca As classRMZag, ByRef dRow As DataRow)
        Dim PropertyName As String = String.Empty
        For Each ojbField As System.Reflection.PropertyInfo In TrenutnaInstanca.GetType().GetProperties()
            If ojbField.Name.Length < 5 OrElse ojbField.GetIndexParameters().Length > 0 Then Continue For
            PropertyName = ojbField.Name.Substring(4)
            For Each ojbColumn As DataColumn In dRow.Table.Columns
                If ojbColumn.ColumnName.ToLower = PropertyName.ToLower Then
                    Dim v As Object = ojbField.GetValue(TrenutnaInstanca, Nothing)
                    dRow(ojbColumn.ColumnName) = If(v Is Nothing, DBNull.Value, v)
                    Exit For
                End If
            Next
        Next
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
