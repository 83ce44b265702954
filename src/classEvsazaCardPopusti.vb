''' <summary>
''' Turns article groups into rows of per-group values (MKA_CASH, MKA_KARTICA, MKA_GORNJILIMIT) for
''' a card group, and back into objects. PopulateGrupeArtikalaZaPopuste builds a grid table from the
''' cached article groups and starts every value column at zero. colCardPopusti_Col_Iz_DT reads a
''' table with the same column names into classEvsazaCardPopusti objects held in
''' colEvsazaCardPopusti, keyed by article group. The collection wraps a VB Collection under string
''' keys, so Item, Contains and Remove find an object only by the same number it was added with.
''' </summary>
Public Class classEvsazaCardPopusti
    Private _mkgID As Short
    Private _mkaGrupaArtikala As Integer
    Private _mkaCash As Decimal
    Private _mkaKartica As Decimal
    Private _mkaGornjiLimit As Decimal

    Public Sub New()
        ' Po defaultu kreiraj bez loadovanja
    End Sub

    Public Property MKGID() As Short
        Get
            Return _mkgID
        End Get
        Set(ByVal Value As Short)
            _mkgID = Value
        End Set
    End Property
    Public Property MKAGrupaArtikala() As Integer
        Get
            Return _mkaGrupaArtikala
        End Get
        Set(ByVal Value As Integer)
            _mkaGrupaArtikala = Value
        End Set
    End Property
    Public Property MKACash() As Decimal
        Get
            Return _mkaCash
        End Get
        Set(ByVal Value As Decimal)
            _mkaCash = Value
        End Set
    End Property
    Public Property MKAKartica() As Decimal
        Get
            Return _mkaKartica
        End Get
        Set(ByVal Value As Decimal)
            _mkaKartica = Value
        End Set
    End Property
    Public Property MKAGornjiLimit() As Decimal
        Get
            Return _mkaGornjiLimit
        End Get
        Set(ByVal Value As Decimal)
            _mkaGornjiLimit = Value
        End Set
    End Property

    Public Shared Function PopulateGrupeArtikalaZaPopuste() As DataTable
        ''vraca grupe artikala za koriscenje u popustima na grupama na grid kontroli
        Dim dtOut As DataTable = Nothing

        If Not classArtikliKategorije.cacheGrupeArtikala Is Nothing AndAlso classArtikliKategorije.cacheGrupeArtikala.Rows.Count > 0 Then
            ' AGP_ID must be convertible by CInt, and a null AGP_KATEGORIJA goes through
            ' NullToPrazno. The check above returns Nothing when the cache is missing or empty.
            Dim tempQuery = From grp In classArtikliKategorije.cacheGrupeArtikala _
                      Select AGP_ID = CInt(grp("AGP_ID")), AGP_NAZIV = grp("AGP_NAZIV"), Kategorija = NullToPrazno(grp("AGP_KATEGORIJA"))

            If Not tempQuery Is Nothing Then
                dtOut = query_to_DataTable(tempQuery)
            End If

            If Not dtOut Is Nothing Then
                ' Renaming AGP_ID and adding the MKA_* and MKG_ID columns gives the table exactly
                ' the names colCardPopusti_Col_Iz_DT reads. An edited grid table can therefore be
                ' turned straight into a collection.
                dtOut.Columns("AGP_ID").ColumnName = "MKA_GRUPAARTIKALA"
                dtOut.Columns.Add("MKA_CASH", GetType(Decimal))
                dtOut.Columns.Add("MKA_KARTICA", GetType(Decimal))
                dtOut.Columns.Add("MKA_GORNJILIMIT", GetType(Decimal))
                dtOut.Columns.Add("MKG_ID", GetType(Short))

                ' DefaultValue applies only to rows added after this point, such as new rows
                ' entered in the grid.
                dtOut.Columns("MKA_CASH").DefaultValue = 0D
                dtOut.Columns("MKA_KARTICA").DefaultValue = 0D
                dtOut.Columns("MKA_GORNJILIMIT").DefaultValue = 0D
                dtOut.Columns("MKG_ID").DefaultValue = 0

                ' Rows already in the table get the same starting values.
                For Each r As DataRow In dtOut.Rows
                    r("MKA_CASH") = 0D
                    r("MKA_KARTICA") = 0D
                    r("MKA_GORNJILIMIT") = 0D
                    r("MKG_ID") = CShort(0)
                Next
            End If
        End If

        Return dtOut

    End Function

    ''' <summary>
    ''' Each row needs non-null values in all five columns, because DBNull does not convert to
    ''' Short, Integer or Decimal. Objects are keyed by MKA_GRUPAARTIKALA, so two rows with the same
    ''' article group make Collection.Add throw on the duplicate key.
    ''' </summary>
    Public Shared Function colCardPopusti_Col_Iz_DT(ByVal xDT As DataTable) As colEvsazaCardPopusti
        'kreiranje kolekcije objekata prema vrijednostima u Data Table-u proslijedjenom kao parametar
        Dim col As New colEvsazaCardPopusti
        Dim obj As classEvsazaCardPopusti
        Dim i As Integer = 0

        For i = 0 To xDT.Rows.Count - 1
            obj = New classEvsazaCardPopusti
            obj.MKGID = xDT.Rows(i).Item("MKG_ID")
            obj.MKAGrupaArtikala = xDT.Rows(i).Item("MKA_GRUPAARTIKALA")
            obj.MKACash = xDT.Rows(i).Item("MKA_CASH")
            obj.MKAKartica = xDT.Rows(i).Item("MKA_KARTICA")
            obj.MKAGornjiLimit = xDT.Rows(i).Item("MKA_GORNJILIMIT")

            col.Add(obj, xDT.Rows(i).Item("MKA_GRUPAARTIKALA"))
        Next

        Return col
    End Function
End Class

Public Class colEvsazaCardPopusti
    Implements System.IDisposable, System.Collections.IEnumerable

    ''' <summary>
    ''' Collection keys are strings, so every member turns the numeric key into text with CStr. For
    ''' example, group 15 is stored and found under "15".
    ''' </summary>
    Private myCol As New Collection

    ''' <summary>
    ''' A key that is not present makes Collection.Item throw instead of returning Nothing, so call
    ''' Contains first when the key may be missing.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal Key As Integer) As classEvsazaCardPopusti
        Get
            Return CType(myCol.Item(CStr(Key)), classEvsazaCardPopusti)
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return myCol.Count
        End Get
    End Property

    Friend Sub Add(ByVal Value As classEvsazaCardPopusti, ByVal Key As Integer)
        myCol.Add(Value, CStr(Key))
    End Sub

    Friend Function Contains(ByVal Key As Integer) As Boolean

        Try
            ' The property is read through late binding only to force the lookup. A missing key
            ' throws, and that is reported as False.
            Dim x As String = CStr(myCol(CStr(Key)).MKAGrupaArtikala)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Remove takes a Short while Add keys on an Integer. Both give the same text for the same
    ''' number, for example 7 becomes "7", so removal works for groups within the Short range.
    ''' </summary>
    Friend Sub Remove(ByRef Key As Short)
        myCol.Remove(CStr(Key))
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        ' Items come back in the order they were added, not sorted by key.
        Return myCol.GetEnumerator
    End Function

#Region " IDisposable "

    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Nothing is released here; the method only records that it has run.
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
