' Keeps classZavisniTroskovi records in a Visual Basic Collection keyed by the string form of a
' Guid, and exposes lookup, count, add, remove, membership test and enumeration over them. The
' constructor stores the header Guid first and then runs LoadZavisneTroskove, so that method can
' read it.
Imports System
Imports System.Collections
Public Class colZavisniTroskovi
    Implements IDisposable, IEnumerable
    ''' <summary>
    ''' Every method here converts Guid keys with ToString the same way, so stored keys and lookup
    ''' keys always match.
    ''' </summary>
    Private myCol As New Collection

    Private _Zaglavlje As Guid

#Region " Constructor & Destructor "

    Sub New(ByVal zaDokument As Guid)
        MyBase.New()
        _Zaglavlje = zaDokument
        LoadZavisneTroskove()
    End Sub

#End Region

#Region " Properties "
    ''' <summary>
    ''' A missing key raises ArgumentException from the Collection. The stored Object is converted
    ''' to classZavisniTroskovi on return.
    ''' </summary>
    Default ReadOnly Property Item(ByVal Key As Guid) As classZavisniTroskovi
        Get
            Return myCol(Key.ToString)
        End Get
    End Property
    ReadOnly Property Count() As Integer
        Get
            Return myCol.Count
        End Get
    End Property
#End Region


#Region " Methods "

    Friend Sub Add(ByVal Value As classZavisniTroskovi, ByVal Key As Guid)
        ' A key that is already present raises ArgumentException, so each Guid holds at most one
        ' record.
        myCol.Add(Value, Key.ToString)
    End Sub

    ''' <summary>
    ''' Relies on the failed lookup throwing. Any exception, not only a missing key, makes the
    ''' result False.
    ''' </summary>
    Friend Function Contains(ByVal Key As Guid) As Boolean
        Try
            Dim kzId As String = myCol(Key.ToString).P01KZ_ID
            Contains = True
        Catch ex As Exception
            Contains = False
        End Try
    End Function

    ''' <summary>
    ''' Key is passed ByRef but is not changed. A missing key raises ArgumentException.
    ''' </summary>
    Friend Sub Remove(ByRef Key As Guid)
        myCol.Remove(Key.ToString)
    End Sub

    ''' <summary>
    ''' Yields the stored records in insertion order, not their keys.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
        Return myCol.GetEnumerator
    End Function

    Private Sub LoadZavisneTroskove()


    End Sub
#End Region

#Region " IDisposable Support "
    Private disposedValue As Boolean = False        ' To detect redundant calls


    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If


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
