''' <summary>
''' Keyed wrapper over a VB Collection. Keys are case-insensitive, and adding a duplicate key
''' throws.
''' </summary>
Public Class colDogadjaji
    Implements System.IDisposable
    Implements System.Collections.IEnumerable

    Private _Col As Collection

    Public Sub New()
        _Col = New Collection()
    End Sub

    Public Sub Add(ByVal Value As clsJedanDogadjaj, ByVal Key As String)
        _Col.Add(Value, Key)
    End Sub


    ''' <summary>
    ''' A missing key throws inside Item and is reported as False. CStr of an Integer is never
    ''' empty, so any stored key returns True.
    ''' </summary>
    Public Function Contains(ByVal Key As String) As Boolean
        Try
            If Not String.IsNullOrEmpty(CStr(_Col.Item(Key).UkupnoNaloga)) Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Throws when the key is not present, so check Contains first.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Key As String) As clsJedanDogadjaj
        Get
            Dim NewOptType As clsJedanDogadjaj
            NewOptType = _Col.Item(Key)
            Return NewOptType
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return _Col.Count
        End Get
    End Property

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return _Col.GetEnumerator
    End Function

#Region " IDisposable Support "
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' No resources are held, so disposing only sets the flag.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


#End Region

End Class
