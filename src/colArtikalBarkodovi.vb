''' <summary>
''' A keyed collection of barcode objects for one article, filled from
''' classArtikal.cacheArtikalBarkodovi when it is constructed with an article code. It wraps a VB
''' Collection keyed by barcode, so lookup, removal and enumeration follow that collection's rules,
''' including its case-insensitive string keys. The parameterless constructor leaves the collection
''' empty, to be filled through Add.
''' </summary>
Public Class colArtikalBarKodovi : Implements IDisposable, System.Collections.IEnumerable

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
#Region " IDisposable Support "
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' A missing key makes Collection.Item throw; Contains tests for a key without throwing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Key As String) As classArtikalBarkodovi
        Get
            Return myCol.Item(Key)
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return myCol.Count()
        End Get
    End Property

    Private myCol As New Collection
    Private myArtikal As String

    Sub New()
        MyBase.New()
    End Sub

    Public Sub New(artiKaL As String)
        MyBase.New()
        myArtikal = artiKaL
        PopulateBarKodova()

    End Sub

    ''' <summary>
    ''' Collection.Add throws when the key is already present, so two cache rows with the same
    ''' barcode for one article stop PopulateBarKodova at the second row.
    ''' </summary>
    Friend Sub Add(ByVal Value As classArtikalBarkodovi, ByVal Key As String)
        myCol.Add(Value, Key)
    End Sub

    ''' <summary>
    ''' Tests by fetching the item and catching the exception raised for a missing key, so any
    ''' failure returns False.
    ''' </summary>
    Friend Function Contains(ByVal Key As String) As Boolean
        Try
            Dim Sifra As String = myCol.Item(Key).ArtSifra
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Friend Sub Remove(ByRef Key As String)
        myCol.Remove(Key)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        Return myCol.GetEnumerator
    End Function

    ''' <summary>
    ''' Filters the cache by article code and doubles single quotes, so code A'1 becomes
    ''' ART_SIFRA='A''1'. Null multiplier, discount and description values pass through NullToJedan,
    ''' NullToNula and NullToPrazno before assignment.
    ''' </summary>
    Private Sub PopulateBarKodova()
        Dim myArtikalBarkodovi As classArtikalBarkodovi

        If classArtikal.cacheArtikalBarkodovi IsNot Nothing AndAlso classArtikal.cacheArtikalBarkodovi.Rows.Count > 0 Then
            Dim DV As New DataView(classArtikal.cacheArtikalBarkodovi)
            DV.RowFilter = "ART_SIFRA='" & Replace(myArtikal, "'", "''") & "'"

            Dim i As Integer = 0
            For i = 0 To DV.Count - 1
                myArtikalBarkodovi = New classArtikalBarkodovi
                myArtikalBarkodovi.ArtSifra = CStr(DV(i)("ART_SIFRA"))
                myArtikalBarkodovi.BarKod = CStr(DV(i)("ART_BARKOD"))
                myArtikalBarkodovi.Multiplikator = NullToJedan(DV(i)("ART_MULTIPLIKATOR"))
                myArtikalBarkodovi.PopustPos = NullToNula(DV(i)("ART_POPUST"))
                myArtikalBarkodovi.BarKodOpis = NullToPrazno(DV(i)("ART_BARKODOPIS"))

                Add(myArtikalBarkodovi, myArtikalBarkodovi.BarKod)
                ' Dispose only sets a flag on the item, so the object stays in the collection and
                ' remains usable.
                myArtikalBarkodovi.Dispose()
            Next

            DV.Dispose()

        End If

    End Sub
End Class
