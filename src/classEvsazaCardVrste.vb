''' <summary>
''' One store assignment of a card group: the group ID, the store and the card type used there.
''' </summary>
Public Class classEvsazaCardVrste
    Private _mkgID As Short
    Private _mkvProdavnica As Short
    Private _mkvVrsta As Short

    Public Sub New()
        ' Po defaultu kreiraj bez loadovanja
    End Sub

    Public Property mkgID() As Short
        Get
            Return _mkgID
        End Get
        Set(ByVal Value As Short)
            _mkgID = Value
        End Set
    End Property

    Public Property mkvProdavnica() As Short
        Get
            Return _mkvProdavnica
        End Get
        Set(ByVal Value As Short)
            _mkvProdavnica = Value
        End Set
    End Property

    Public Property mkvVrsta() As Short
        Get
            Return _mkvVrsta
        End Get
        Set(ByVal Value As Short)
            _mkvVrsta = Value
        End Set
    End Property

    ''' <summary>
    ''' The collection is keyed by MKV_PRODAVNICA, so a store may appear only once per group, and a
    ''' repeated store makes Collection.Add throw. DBNull or values outside the Short range in these
    ''' columns throw on conversion.
    ''' </summary>
    Public Shared Function colCardVrste_Col_Iz_DT(ByVal xDT As DataTable) As colEvsazaCardVrste
        'kreiranje kolekcije objekata prema vrijednostima u Data Table-u proslijedjenom kao parametar
        Dim col As New colEvsazaCardVrste
        Dim obj As classEvsazaCardVrste
        Dim i As Integer = 0

        For i = 0 To xDT.Rows.Count - 1
            obj = New classEvsazaCardVrste
            obj.mkgID = xDT.Rows(i).Item("MKG_ID")
            obj.mkvProdavnica = xDT.Rows(i).Item("MKV_PRODAVNICA")
            obj.mkvVrsta = xDT.Rows(i).Item("MKV_VRSTA")
            col.Add(obj, xDT.Rows(i).Item("MKV_PRODAVNICA"))
        Next

        Return col
    End Function

End Class

''' <summary>
''' Wraps a VB Collection of the store assignments of one card group.
''' </summary>
Public Class colEvsazaCardVrste
    Implements System.IDisposable, System.Collections.IEnumerable

    ' Moja privatna kolekcija
    Private myCol As New Collection

    ' Uzmi podatak iz kolekcije
    Default Public ReadOnly Property Item(ByVal Key As Short) As classEvsazaCardVrste
        Get
            Return CType(myCol.Item(CStr(Key)), classEvsazaCardVrste)
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return myCol.Count
        End Get
    End Property

    ' Dodaj podatak u kolekciju
    Friend Sub Add(ByVal Value As classEvsazaCardVrste, ByVal Key As Short)
        ' Collection keys must be strings, so the store number is kept as its text form.
        myCol.Add(Value, CStr(Key))
    End Sub

    Friend Function Contains(ByVal Key As Short) As Boolean

        Try
            Dim x As Object = myCol.Item(CStr(Key))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' Izbrisi podatak iz kolekcije
    Friend Sub Remove(ByRef Key As Short)
        myCol.Remove(CStr(Key))
    End Sub

    ' Vrti kroz FOR EACH petlju
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        ' Yields classEvsazaCardVrste objects in the order they were added.
        Return myCol.GetEnumerator
    End Function

#Region " IDisposable "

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
    ' Ovaj kôd je dodao Visual Basic tako da ispravno 
    Public Sub Dispose() Implements IDisposable.Dispose
        ' NE MIJENJAJTE OVAJ KÔD. Stavite kôd za čišćenje u Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

#End Region

End Class
