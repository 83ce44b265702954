''' <summary>
''' Two string-keyed containers of classUser objects, each wrapping a Visual Basic Collection that
''' other code fills through Add, reads through Item, Contains and Count, and walks with For Each.
''' They differ in two ways: colKonobari.Add lets the Collection throw on a duplicate key, while
''' colUsers.Add keeps the first entry and ignores later ones. Also, only colUsers empties and
''' releases its Collection on Dispose.
''' </summary>
Public Class colKonobari
    Implements IEnumerable
    Implements IDisposable

    Private myCol As Collection
    Private disposedValue As Boolean
    Default Public ReadOnly Property Item(ByVal Key As String) As classUser
        Get
            ' Throws if Key is absent. Collection keys compare case-insensitively, so "Ann" and
            ' "ANN" reach the same user.
            Return DirectCast(myCol.Item(Key), classUser)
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
    Friend Sub Add(ByVal Value As classUser, ByVal Key As String)
        myCol.Add(Value, Key)
    End Sub
    Friend Function Contains(ByVal Key As String) As Boolean
        Try
            ' Any exception from the lookup is reported as absence, so callers get False rather
            ' than an error.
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
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        ' Yields the stored classUser values in insertion order, not their keys.
        Return myCol.GetEnumerator
    End Function

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        ' Only records the call; nothing is released, so the instance stays usable afterwards.
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
Public Class colUsers
    Implements IEnumerable
    Implements IDisposable

    Private disposedValue As Boolean = False        ' To detect redundant calls

    Private myCol As Collection

    Default Public ReadOnly Property Item(ByVal Key As String) As classUser
        Get
            Return DirectCast(myCol.Item(Key), classUser)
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
    Friend Sub Add(ByVal Value As classUser, ByVal Key As String)
        ' A repeated key is skipped silently. This check runs outside the Try that Contains uses.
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
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return myCol.GetEnumerator
    End Function

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' After this myCol is Nothing, so a disposed colUsers must not be read, added to
                ' or enumerated again.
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
