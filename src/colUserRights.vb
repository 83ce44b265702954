''' <summary>
''' The rights of the logged-in user, one classUserRights per company, keyed by the company ID
''' (classUserRights.UserRights_Col_iz_DataTable fills it at login; GetUser.UserRights(gFirmaGUID)
''' reads it).
''' </summary>
Public Class colUserRights
    Implements IEnumerable
    Implements IDisposable

    Private disposedValue As Boolean = False        ' To detect redundant calls

    Private myCol As Collection

    Default Public ReadOnly Property Item(ByVal Key As String) As classUserRights
        Get
            Return DirectCast(myCol.Item(Key), classUserRights)
        End Get
    End Property

    ReadOnly Property Count() As Integer
        Get
            Return myCol.Count
        End Get
    End Property
    Sub New()
        myCol = New Collection()
    End Sub
    Friend Sub Add(ByVal Value As classUserRights, ByVal Key As String)
        ' A second row for the same company is skipped, keeping the first.
        If Not myCol.Contains(Key) Then
            myCol.Add(Value, Key)
        End If
    End Sub
    Friend Function Contains(ByVal Key As String) As Boolean
        Try
            If myCol.Contains(Key) Then
                Return True
            End If
            Return False
        Catch excp As Exception
            Return False
        End Try
    End Function
    Friend Sub Remove(ByRef Key As String)
        myCol.Remove(Key)
    End Sub
    Friend Sub Clear()
        myCol.Clear()
    End Sub
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return myCol.GetEnumerator
    End Function

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                myCol.Clear()
                myCol = Nothing
            End If
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
