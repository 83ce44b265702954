' Keeps two shared in-memory tables, articles and their bar codes, loads them from a local XML
' file and the refresh service, and wraps one cached article row in read-only properties.
' QueueArtikli and QueueArtikalBarkodovi run the same sequence over the shared Tip, Nacin, Datum
' and Constructed fields. Each reads the file, asks CloudRefreshByte for rows changed since Datum,
' drops keys the server no longer holds, merges the rest and rewrites the file. Instance
' properties read through Polje, so a missing row, a missing column or DBNull gives empty text or
' zero. The service methods change the article on CloudArtikli first and only then mirror the
' change into cacheArtikli and its file; a failed save or a refused delete queues a Tip 2 refresh
' on the thread pool instead.
Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Articles: the shared caches cacheArtikli ("tblArtikli", key ART_SIFRA) and
''' cacheArtikalBarkodovi ("tblArtikalBarKodovi", key ART_BARKOD) refreshed through
''' CloudRefreshByte, the look-ups built from them, the CloudArtikli service calls, and one
''' article read from the cache (New classArtikal(sifra)).
''' </summary>
Partial Public Class classArtikal
    Implements IDisposable

    ''' <summary>
    ''' These fields are read and replaced by QueueArtikli, which SnimiAsync and Brisi also start on
    ''' thread-pool threads. Datum is the server time stamp of the last refresh and the starting
    ''' point of the next incremental one. The table object itself can be swapped for a new one
    ''' during a refresh.
    ''' </summary>
    Public Shared cacheArtikli As New DataTable, cacheArtikli_Constructed As Boolean = False, cacheArtikli_Datum As Date, cacheArtikli_Tip As Integer = 0, cacheArtikli_Nacin As Int16 = 0
    ''' <summary>
    ''' The same set of fields for the bar-code cache, keyed on ART_BARKOD. cacheBarkodoviSlozeni
    ''' compares its own date with cacheArtikalBarkodovi_Datum to decide whether to rebuild.
    ''' </summary>
    Public Shared cacheArtikalBarkodovi As New DataTable, cacheArtikalBarkodovi_Constructed As Boolean = False, cacheArtikalBarkodovi_Datum As Date, cacheArtikalBarkodovi_Tip As Integer = 0, cacheArtikalBarkodovi_Nacin As Int16 = 0

    ''' <summary>
    ''' This is Nothing when the code was not found or the parameterless constructor was used; every
    ''' property then returns "" or 0.
    ''' </summary>
    Private myRow As DataRow
    Private myBarKodovi As colArtikalBarKodovi
    ''' <summary>
    ''' This stays Nothing until Pakovanje is set; a set value overrides the cache for this instance
    ''' only and is never written back.
    ''' </summary>
    Private myPakovanje As Decimal? = Nothing

    ''' <summary>
    ''' These fields are set only by the three-argument constructor; instances made any other way
    ''' never notify a form from SnimiAsync.
    ''' </summary>
    Private _clientApp As Windows.Forms.Form
    Private _imeForme As String
    Private _javiFormi As Boolean

    Public Sub New()

    End Sub
    ''' <summary>Reads the article from the cache; an unknown code leaves Naziv empty.</summary>
    Public Sub New(ByVal Sifra As String)
        If cacheArtikli Is Nothing OrElse String.IsNullOrEmpty(Sifra) Then Exit Sub
        ' Rows.Find matches on the primary key that Constructor_Artikli sets on ART_SIFRA.
        myRow = cacheArtikli.Rows.Find(Sifra)
    End Sub
    ''' <summary>
    ''' For Snimi/SnimiAsync from an article form; with JaviFormi the form's SnimiEnd(sifra,
    ''' newPLU, message) gets the service's answer.
    ''' </summary>
    Public Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal ImeForme As String, ByVal JaviFormi As Boolean)
        _clientApp = ClientApp
        _imeForme = ImeForme
        _javiFormi = JaviFormi
    End Sub

    Private Function Polje(ByVal Kolona As String) As Object
        ' The column is checked because a refresh can drop columns the server no longer sends, and
        ' a missing column then reads as Nothing instead of throwing.
        If myRow Is Nothing OrElse Not myRow.Table.Columns.Contains(Kolona) Then Return Nothing
        If IsDBNull(myRow(Kolona)) Then Return Nothing
        Return myRow(Kolona)
    End Function
    ''' <summary>
    ''' Tekst and Broj map Polje's Nothing to empty text and to zero, so callers never see DBNull.
    ''' </summary>
    Private Function Tekst(ByVal Kolona As String) As String
        Return NullToPrazno(Polje(Kolona))
    End Function
    Private Function Broj(ByVal Kolona As String) As Decimal
        Return NullToNula(Polje(Kolona))
    End Function

    Public ReadOnly Property Sifra() As String
        Get
            Return Tekst("ART_SIFRA")
        End Get
    End Property
    Public ReadOnly Property Naziv() As String
        Get
            Return Tekst("ART_NAZIV")
        End Get
    End Property
    Public ReadOnly Property Naziv2() As String
        Get
            Return Tekst("ART_NAZIV2")
        End Get
    End Property
    Public ReadOnly Property JM() As String
        Get
            Return Tekst("ART_JM")
        End Get
    End Property
    Public ReadOnly Property KatBr() As String
        Get
            Return Tekst("ART_KATBR")
        End Get
    End Property
    Public ReadOnly Property OrgBroj() As String
        Get
            Return Tekst("ART_ORGBROJ")
        End Get
    End Property
    Public ReadOnly Property Grupa() As String
        Get
            Return Tekst("ART_GRUPA")
        End Get
    End Property
    ''' <summary>The group's name from the article-group cache (AGP_NAZIV).</summary>
    Public ReadOnly Property GrupaNaziv() As String
        Get
            ' An article with no group returns "" before any look-up in the group cache.
            If classArtikliKategorije.cacheGrupeArtikala Is Nothing OrElse Polje("ART_GRUPA") Is Nothing Then Return ""
            Dim g As DataRow = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(Polje("ART_GRUPA"))
            If g Is Nothing Then Return ""
            Return NullToPrazno(g("AGP_NAZIV"))
        End Get
    End Property
    Public ReadOnly Property Tarifa() As String
        Get
            Return Tekst("ART_TARIFA")
        End Get
    End Property
    Public ReadOnly Property ProizvId() As String
        Get
            Return Tekst("ART_PROIZVID")
        End Get
    End Property
    Public ReadOnly Property Uvoznik() As String
        Get
            Return Tekst("ART_UVOZNIK")
        End Get
    End Property
    Public ReadOnly Property Marka() As String
        Get
            Return Tekst("ART_MARKA")
        End Get
    End Property
    Public ReadOnly Property Rang() As String
        Get
            Return Tekst("ART_RANG")
        End Get
    End Property
    Public ReadOnly Property Brend() As String
        Get
            Return Tekst("ART_BREND")
        End Get
    End Property
    Public ReadOnly Property Zamjenski() As String
        Get
            Return Tekst("ART_ZAMJENSKI")
        End Get
    End Property
    Public ReadOnly Property CarinskaTarifa() As String
        Get
            Return Tekst("ART_CARINSKATARIFA")
        End Get
    End Property
    Public ReadOnly Property ZemljaPorijekla() As Integer
        Get
            Return CInt(Broj("ART_ZEMLJAPORIJEKLA"))
        End Get
    End Property
    Public ReadOnly Property PLU_Kase() As Integer
        Get
            ' CInt rounds a Decimal to the nearest integer, with halves going to the even one:
            ' 12.5 gives 12 and 13.5 gives 14.
            Return CInt(Broj("ART_POS_PLUKASE"))
        End Get
    End Property
    Public ReadOnly Property DaniTrajanja() As Integer
        Get
            Return CInt(Broj("ART_DANITRAJANJA"))
        End Get
    End Property
    Public ReadOnly Property MasaNeto() As Decimal
        Get
            Return Broj("ART_MASA")
        End Get
    End Property
    Public ReadOnly Property MasaBruto() As Decimal
        Get
            Return Broj("ART_MASABRUTO")
        End Get
    End Property
    Public ReadOnly Property Zapremina() As Decimal
        Get
            Return Broj("ART_ZAPREMINA")
        End Get
    End Property
    ''' <summary>ART_PAKOVANJE; a value set by the caller (RMNarudzbeDOB treats 0 as 1) is kept in this instance only.</summary>
    Public Property Pakovanje() As Decimal
        Get
            ' A set value wins even when it is 0: with ART_PAKOVANJE 12 in the cache and Pakovanje
            ' set to 0, the property returns 0.
            If myPakovanje.HasValue Then Return myPakovanje.Value
            Return Broj("ART_PAKOVANJE")
        End Get
        Set(ByVal value As Decimal)
            myPakovanje = value
        End Set
    End Property
    ''' <summary>
    ''' The article's barcodes (colArtikalBarKodovi fills itself from cacheArtikalBarkodovi), read
    ''' once; the barcode screens hand back the edited collection through the setter.
    ''' </summary>
    Public Property BarKodovi() As colArtikalBarKodovi
        Get
            ' The collection is built on first read and kept, so later cache refreshes do not
            ' change it; the setter replaces it whole.
            If myBarKodovi Is Nothing Then
                If myRow IsNot Nothing Then
                    ' Without a row, an empty collection is made rather than one keyed on an empty
                    ' code.
                    myBarKodovi = New colArtikalBarKodovi(Sifra)
                Else
                    myBarKodovi = New colArtikalBarKodovi
                End If
            End If
            Return myBarKodovi
        End Get
        Set(ByVal value As colArtikalBarKodovi)
            myBarKodovi = value
        End Set
    End Property

    ' Further fields of the row (the ART_ columns ArtikliForm writes when it saves an article).
    Public ReadOnly Property HTMLOpis() As String
        Get
            Return Tekst("ART_HTMLOPIS")
        End Get
    End Property
    Public ReadOnly Property Garancija() As String
        Get
            Return Tekst("ART_GARANCIJA")
        End Get
    End Property
    Public ReadOnly Property Trosarina() As Decimal
        Get
            Return Broj("ART_TROSARINA")
        End Get
    End Property
    Public ReadOnly Property KaloPosto() As Decimal
        Get
            Return Broj("ART_KALOPOSTO")
        End Get
    End Property
    Public ReadOnly Property Vrsta() As Integer
        Get
            Return CInt(Broj("ART_VRSTA"))
        End Get
    End Property
    Public ReadOnly Property Aktivno() As Boolean
        Get
            Return BitUBoolean(Polje("ART_AKTIVNO"))
        End Get
    End Property
    Public ReadOnly Property DatumPrijave() As Object
        Get
            Return NullToDatumPrazan(Polje("ART_DATUMPRIJAVE"))
        End Get
    End Property
    Public ReadOnly Property UslugePrihod() As String
        Get
            Return Tekst("ART_USLUGEPRIHOD")
        End Get
    End Property
    Public ReadOnly Property Instrukcije() As String
        Get
            Return Tekst("ART_INSTRUKCIJE")
        End Get
    End Property
    Public ReadOnly Property FZO() As String
        Get
            Return Tekst("ART_FZO")
        End Get
    End Property
    Public ReadOnly Property TekDok() As String
        Get
            Return Tekst("ART_TEKDOK")
        End Get
    End Property
    Public ReadOnly Property GrupaUslugeReal() As Integer
        Get
            Return CInt(Broj("ART_GRUPAUSLUGEREAL"))
        End Get
    End Property
    Public ReadOnly Property VrstaUslugeReal() As Integer
        Get
            Return CInt(Broj("ART_VRSTAUSLUGEREAL"))
        End Get
    End Property

#Region "Look-ups"
    ''' <summary>Every article of the cache, for the article list.</summary>
    Friend Shared Function PopulateGridSifrarnikaLINQ() As DataTable
        Dim dv As New DataView(cacheArtikli)
        dv.Sort = "ART_SIFRA"
        ' ToTable gives a separate copy sorted by ART_SIFRA, so the list can be sorted or edited
        ' without touching the cache.
        Dim dt As DataTable = dv.ToTable("Artikli")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>The partners named as producer of an article, P_SIFRA/P_NAZIV.</summary>
    Friend Shared Function PopulateProizvodjaceLINQ() As DataTable
        Return PartneriIzKolone("ART_PROIZVID", "Proizvodjaci")
    End Function
    ''' <summary>The partners named as importer of an article, P_SIFRA/P_NAZIV.</summary>
    Friend Shared Function PopulateUvoznikeLINQ() As DataTable
        Return PartneriIzKolone("ART_UVOZNIK", "Uvoznici")
    End Function
    Private Shared Function PartneriIzKolone(ByVal Kolona As String, ByVal ImeTabele As String) As DataTable
        Dim sifre As New HashSet(Of String)
        For Each a As DataRow In cacheArtikli.Rows
            ' The HashSet keeps each code once; empty codes are skipped.
            If NullToPrazno(a(Kolona)) <> "" Then sifre.Add(NullToPrazno(a(Kolona)))
        Next
        Dim dt As New DataTable(ImeTabele)
        dt.Columns.Add("P_SIFRA", GetType(String))
        dt.Columns.Add("P_NAZIV", GetType(String))
        Dim dv As New DataView(classPartneri.cachePartneri)
        ' The result follows partner names and holds only codes found in cachePartneri; a code
        ' with no partner row is dropped.
        dv.Sort = "P_NAZIV"
        For Each p As DataRowView In dv
            If sifre.Contains(NullToPrazno(p("P_SIFRA"))) Then dt.Rows.Add(p("P_SIFRA"), p("P_NAZIV"))
        Next
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>
    ''' A quantity entered in packages as pieces: packages times ART_PAKOVANJE; unchanged when the
    ''' article has no packaging.
    ''' </summary>
    Friend Shared Function VratiKolicinuPoPaketima(ByVal Sifra As String, ByVal Kolicina As Decimal) As Decimal
        ' For example, 3 packages of an article with ART_PAKOVANJE 12 give 36 pieces. An unknown
        ' code, or a packaging of 0 or less, returns 3 unchanged.
        Dim a As New classArtikal(Sifra)
        Dim pakovanje As Decimal = a.Pakovanje
        a.Dispose()
        If pakovanje > 0 Then Return Kolicina * pakovanje
        Return Kolicina
    End Function
    ''' <summary>
    ''' Copies the cached article Sifra (and its barcode rows) under the FEFO code NovaSifra,
    ''' which the service has just created.
    ''' </summary>
    Friend Shared Sub Clone2Cache(ByVal Sifra As String, ByVal NovaSifra As String)
        Dim r As DataRow = cacheArtikli.Rows.Find(Sifra)
        ' Nothing happens when the source article is not cached or NovaSifra is already there, so
        ' a repeated call adds no second row.
        If r Is Nothing OrElse cacheArtikli.Rows.Find(NovaSifra) IsNot Nothing Then Exit Sub
        Dim n As DataRow = cacheArtikli.NewRow
        ' ItemArray copies every column value; the key is overwritten before Add, so the new row
        ' cannot clash with the source row's key.
        n.ItemArray = r.ItemArray
        n("ART_SIFRA") = NovaSifra
        cacheArtikli.Rows.Add(n)
        ' AcceptChanges leaves the new row Unchanged, so the cache holds no pending Added state.
        cacheArtikli.AcceptChanges()
        ' The file is stamped with the local time here, while the refresh methods use the server's
        ' stamp.
        WriteCacheXML_Async(cacheArtikli, "tblArtikli", Now)
    End Sub
#End Region

#Region "Service"
    ''' <summary>Saves the row (new when it is not in the cache yet) and waits for the answer.</summary>
    Public Sub Snimi(ByVal dRow As DataRow)
        ' A row that was never added to a table is Detached, and that is the test for a new
        ' article; SnimiAsync itself blocks on the service call.
        SnimiAsync(dRow.RowState = DataRowState.Detached, dRow)
    End Sub
    ''' <summary>
    ''' Sends the row to CloudArtikli; after a clean answer the till PLU goes into the cache row
    ''' and the cache is written, otherwise the cache is refreshed from the service. The form is
    ''' told through its SnimiEnd when asked for.
    ''' </summary>
    Public Sub SnimiAsync(ByVal isNew As Boolean, ByVal dRow As DataRow)
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim noviPLU As Integer = -1
        Dim Message As String = ""
        ' The row's own code is the fallback, so that when the call throws, SnimiEnd still gets a
        ' code.
        Dim SnimljenaSifra As String = NullToPrazno(dRow("ART_SIFRA"))
        Try
            ' The returned code replaces the row's code and is the one the cache look-up below
            ' uses; noviPLU and Message are filled by the service.
            SnimljenaSifra = cl.Snimi_Artikal(gFirmaGUID, isNew, Drow_DS(dRow, False), noviPLU, Message)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            Message = ex.Message
            GlobalServiceMessage(Me.GetType().Name & "-SnimiAsync", ex.ToString)
        End Try

        ' An empty Message is the only success test, so a message from the service or from an
        ' exception both take the refresh path.
        If String.IsNullOrEmpty(Message) Then
            ' A new article joins the cache, as the other code lists' saves add theirs.
            If isNew AndAlso dRow.RowState = DataRowState.Detached AndAlso dRow.Table Is cacheArtikli AndAlso Not cacheArtikli.Rows.Contains(SnimljenaSifra) Then cacheArtikli.Rows.Add(dRow)
            Dim dr As DataRow = cacheArtikli.Rows.Find(SnimljenaSifra)
            ' -1 is the starting value, so the till PLU is stored only when the service sent one;
            ' AcceptChanges keeps the row Unchanged.
            If dr IsNot Nothing AndAlso noviPLU <> -1 Then
                dr("ART_POS_PLUKASE") = noviPLU
                dr.AcceptChanges()
            End If
            ' The file is written after every successful save, even when the cache did not change.
            WriteCacheXML_Async(cacheArtikli, "tblArtikli", Now)
        Else
            ' A failed save queues a Tip 2 refresh on a thread-pool thread, so the cache moves
            ' back towards the server's state while the caller goes on.
            ThreadPool.QueueUserWorkItem(AddressOf QueueArtikli, 2)
        End If

        ' SnimiEnd is called late-bound through an Object variable, so the form must have a public
        ' SnimiEnd(sifra, PLU, message). Invoke runs it on the form's UI thread and waits for it
        ' to return.
        If _javiFormi AndAlso _clientApp IsNot Nothing Then
            Try
                Dim forma As Object = _clientApp
                ' An exception thrown by the form's SnimiEnd, or by Invoke on a closed form, is
                ' caught and reported here and does not reach the caller.
                _clientApp.Invoke(New MethodInvoker(Sub() forma.SnimiEnd(SnimljenaSifra, noviPLU, Message)))
            Catch ex As Exception
                GlobalServiceMessage(Me.GetType().Name & "-SnimiEnd", ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the article on the service; an empty answer removes it from the cache. Refused
    ''' deletes show the service's reasons.
    ''' </summary>
    Friend Shared Function Brisi(ByVal Sifra As String) As Boolean
        Dim RV As Boolean = True
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            ' An empty or whitespace answer means the article was deleted; text starting with
            ' "ERROR:" is shown as it is.
            Dim res As String = cl.Brisi_Artikal(gFirmaGUID, Sifra, GetFirma.ImageExtenzija)
            cl.Close()
            If Not String.IsNullOrWhiteSpace(res) Then
                RV = False
                If res.StartsWith("ERROR:") Then
                    ErrorMessage(res)
                Else
                    Dim sb As New Text.StringBuilder
                    ' Any other answer is a list of message numbers separated by "|". For example,
                    ' "12|40" gives two lines, " - " followed by LR(12) and " - " followed by
                    ' LR(40), between the texts of LR 432 and LR 433.
                    For Each kod As String In res.Split("|"c)
                        ' A piece that is not a number makes CInt throw, which lands in the catch
                        ' and returns False.
                        sb.AppendLine(" - " & LR(CInt(kod), -1))
                    Next
                    WarningMessage(LR(432, -1) & vbCrLf & sb.ToString & vbCrLf & LR(433, -1))
                End If
                ' A refused delete also queues a Tip 2 refresh of the article cache.
                ThreadPool.QueueUserWorkItem(AddressOf QueueArtikli, 2)
            Else
                ' Rows.Remove takes the row out at once rather than marking it Deleted, and then
                ' the file is rewritten.
                Dim row As DataRow = cacheArtikli.Rows.Find(Sifra)
                If row IsNot Nothing Then cacheArtikli.Rows.Remove(row)
                cacheArtikli.AcceptChanges()
                WriteCacheXML_Async(cacheArtikli, "tblArtikli", Now)
            End If
        Catch ex As Exception
            RV = False
            GlobalServiceMessage("classArtikal-Brisi", ex.ToString)
        End Try
        Return RV
    End Function

    ''' <summary>Deletes the article's pictures on the service (the company's picture extension).</summary>
    Friend Shared Sub DeleteImage(ByVal Sifra As String)
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            cl.DeleteImage(gFirmaGUID, Sifra, GetFirma.ImageExtenzija)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classArtikal-DeleteImage", ex.ToString)
        End Try
    End Sub

    ''' <summary>The next free article code from the service, as text.</summary>
    Friend Shared Function DajSljedeciBroj() As String
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim broj As String = ""
        Try
            ' On an exception this returns "", so callers must treat empty text as "no number".
            broj = cl.Artikli_DajSljedeciBroj(gFirmaGUID).ToString
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classArtikal-DajSljedeciBroj", ex.ToString)
        End Try
        ' Only this method's own exception handling decides between the service's number and "".
        Return broj
    End Function

    ''' <summary>Puts the article into a warehouse's price list (the warehouse kind VS).</summary>
    Friend Shared Function DodajArtikalNaSkladiste(ByVal Sifra As String, ByVal Sklad As String, ByVal VS As Short) As String
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim res As String = ""
        Try
            res = cl.DodajArtikalNaSkladiste(gFirmaGUID, Sifra, Sklad, VS)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            ' The exception message comes back through the same return value as the service's own
            ' answer text.
            res = ex.Message
            GlobalServiceMessage("classArtikal-DodajArtikalNaSkladiste", ex.ToString)
        End Try
        Return res
    End Function

    ''' <summary>Brings the article's active flags in the price lists up to date on the service.</summary>
    Friend Shared Sub OsvjeziStatusAktivnoUArtiklu(ByVal Sifra As String)
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Try
            cl.OsvjeziStatusAktivnouArtiklima(gFirmaGUID, Sifra)
            cl.Close()
        Catch ex As Exception
            cl.Abort()
            GlobalServiceMessage("classArtikal-OsvjeziStatusAktivnoUArtiklu", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Renames the article StaraSifra to NovaSifra on the service (UpdatePostojeceg 1 merges it
    ''' into an existing NovaSifra) and then in the cache; returns the service's result, 0 when
    ''' done.
    ''' </summary>
    Friend Shared Function PromjenaSifre(ByVal StaraSifra As String, ByVal NovaSifra As String, ByVal UpdatePostojeceg As Short) As Integer
        Dim RetValue As Integer = 0
        Dim cl As New CloudArtikli.CloudArtikliClient
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim OutMess As String = String.Empty
        Try
            ' RetValue is 0 until the service answers and becomes -1 on an exception.
            RetValue = cl.PromjenaSifreArtikla(gFirmaGUID, StaraSifra, NovaSifra, UpdatePostojeceg, OutMess)
            cl.Close()
        Catch ex As Exception
            OutMess = ex.ToString
            RetValue = -1
        End Try
        ' Only OutMess decides whether the cache changes; RetValue is not looked at.
        If OutMess = "" Then
            Dim foundRow As DataRow = cacheArtikli.Rows.Find(StaraSifra)
            If foundRow IsNot Nothing Then
                ' With UpdatePostojeceg 0, the old row is renamed in place; any other value
                ' deletes the old row and leaves NovaSifra's row, if cached, as it is.
                If UpdatePostojeceg = 0 Then
                    foundRow.Item("ART_SIFRA") = NovaSifra
                Else
                    foundRow.Delete()
                End If
            End If
            ' AcceptChanges commits the new key, and for a deleted row it takes the row out of the
            ' table before the file is written.
            cacheArtikli.AcceptChanges()
            WriteCacheXML_Async(cacheArtikli, "tblArtikli", Now)
        Else
            WarningMessage(OutMess)
        End If
        ' The service's result is returned, including when the cache was not touched.
        Return RetValue
    End Function
#End Region

    Private disposedValue As Boolean = False        ' To detect redundant calls
    ''' <summary>
    ''' Dispose only drops the references to the cache row and the bar-code collection; the cache
    ''' itself is not touched.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            myRow = Nothing
            myBarKodovi = Nothing
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheArtikli_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueArtikli(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        ' Tip is stored in the shared field and rewritten by the steps below to choose the path;
        ' its final value is what the server receives.
        cacheArtikli_Tip = Tip

        ' Tip 3 ends after the file read with Nacin 1 and makes no service call; without a file,
        ' it falls through as a full load.
        If cacheArtikli_Tip = 3 Then
            cacheArtikli = ReadCacheXML("tblArtikli")
            If cacheArtikli IsNot Nothing Then
                Constructor_Artikli()
                ' Nacin 1 marks a cache filled only from the file, so a later Tip 4 call still
                ' loads from the service.
                cacheArtikli_Nacin = 1
                Exit Sub
            Else
                cacheArtikli_Tip = 1
                cacheArtikli_Nacin = 0
                cacheArtikli_Constructed = False
            End If
        End If

        ' Tip 0, and every call made while offline, reads the file first. A file found turns the
        ' call into an incremental Tip 2 from the saved Datum; no file turns it into a full Tip 1
        ' load.
        If cacheArtikli_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheArtikli_Tip = 1
            cacheArtikli = ReadCacheXML("tblArtikli")
            If cacheArtikli IsNot Nothing Then
                cacheArtikli_Tip = 2
                Constructor_Artikli()
            Else
                cacheArtikli_Constructed = False
            End If
        End If

        ' Offline stops here with the flag set, even when no file was read and cacheArtikli is
        ' Nothing.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheArtikli_Constructed = True
            Exit Sub
        End If

        ' Nacin is set to 2 before every service request, so Tip 4 does nothing after any earlier
        ' request and otherwise becomes a full load.
        If cacheArtikli_Tip = 4 AndAlso cacheArtikli_Nacin = 2 Then
            Exit Sub
        ElseIf cacheArtikli_Tip = 4 Then
            cacheArtikli_Tip = 1
        End If

        cacheArtikli_Nacin = 2

        ' For a full load the date stays at Date's default value (its minimum).
        Dim dfDateTime As Date = Nothing
        If cacheArtikli_Tip = 2 Then
            dfDateTime = cacheArtikli_Datum
            Del_CheckSum_Create(cacheArtikli, "ART_SIFRA", "ART")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' The server returns its time stamp in dfDateTimeTemp and an error text in Greska. On
            ' an exception, Greska holds the exception text and the cache is left unchanged.
            byteResult = proxyRefreshByte.Refresh_Artikli(gFirmaGUID, dfDateTime, cacheArtikli_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            ' The answer is a zipped DataSet: table 0 holds changed or all rows, table 1 the keys.
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("ART_SIFRA")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("ART_SIFRA")}

            ' Only an incremental refresh prunes the cache. The loop runs backwards because
            ' RemoveAt shifts later rows. For example, with cache keys A, B, C and table 1 holding
            ' A and C, B is removed.
            If cacheArtikli_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheArtikli.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheArtikli.Rows(i)("ART_SIFRA")) Then
                        cacheArtikli.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' The first load replaces the cache with a copy of table 0; Copy detaches it from
            ' dsSet, which is disposed below.
            If cacheArtikli_Constructed = False Then
                cacheArtikli = Nothing
                cacheArtikli = dsSet.Tables(0).Copy
                Constructor_Artikli()
                refetch = True
            Else
                ' A full reload keeps the same table object, clears it and merges the new rows,
                ' then drops columns the server no longer sends; a failed merge replaces the table
                ' with a copy.
                If cacheArtikli_Tip = 1 Then
                    cacheArtikli.Rows.Clear()
                    Try
                        cacheArtikli.Merge(dsSet.Tables(0).Copy)
                        For i = cacheArtikli.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheArtikli.Columns(i).ColumnName) Then
                                cacheArtikli.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheArtikli = Nothing
                        cacheArtikli = dsSet.Tables(0).Copy
                        Constructor_Artikli()
                    End Try
                    refetch = True
                Else
                    ' The merge matches rows on the primary key: changed rows are overwritten and
                    ' new rows are added. A merge that fails restarts the whole refresh as a full
                    ' Tip 1 load through recursion.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheArtikli.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueArtikli(1)
                            Exit Sub
                        End Try
                        For i = cacheArtikli.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheArtikli.Columns(i).ColumnName) Then
                                cacheArtikli.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                ' Datum becomes the server's stamp, which is the starting point of the next Tip 2
                ' call.
                cacheArtikli_Datum = dfDateTimeTemp
            Catch
                cacheArtikli_Datum = Now
            End Try

            ' The file is rewritten only when rows were added, removed or merged, and it is
            ' stamped with the server's time.
            If refetch = True Then
                WriteCacheXML(cacheArtikli, "tblArtikli", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            ' The main form is told that the article refresh is done, so it can show progress.
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Artikli")
        End If

    End Sub
    ''' <summary>
    ''' The key on ART_SIFRA is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Artikli()
        Try
            ' Setting the key throws when ART_SIFRA is missing or holds duplicate or null values;
            ' the table then has no key, and Rows.Find on it throws.
            cacheArtikli.PrimaryKey = New DataColumn() {cacheArtikli.Columns("ART_SIFRA")}
        Catch ex As Exception
            MsgBox("Constructor Artikli " & ex.Message)
        End Try
        ' The flag is also what makes the next refresh merge instead of replacing the table.
        cacheArtikli_Constructed = True
    End Sub
    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheArtikalBarkodovi_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueArtikalBarkodovi(ByVal Tip As Integer)
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        ' Follows the same states and steps as QueueArtikli, with ART_BARKOD as the key and
        ' Refresh_BarKode as the call.
        cacheArtikalBarkodovi_Tip = Tip

        ' Tip 3 uses the file alone and sets Nacin 1; without a file, it falls through as a full
        ' load.
        If cacheArtikalBarkodovi_Tip = 3 Then
            cacheArtikalBarkodovi = ReadCacheXML("tblArtikalBarKodovi")
            If cacheArtikalBarkodovi IsNot Nothing Then
                Constructor_ArtikalBarkodovi()
                cacheArtikalBarkodovi_Nacin = 1
                Exit Sub
            Else
                cacheArtikalBarkodovi_Tip = 1
                cacheArtikalBarkodovi_Nacin = 0
                cacheArtikalBarkodovi_Constructed = False
            End If
        End If

        ' Tip 0, and any call made offline, reads the file; a file found continues as an
        ' incremental Tip 2.
        If cacheArtikalBarkodovi_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheArtikalBarkodovi_Tip = 1
            cacheArtikalBarkodovi = ReadCacheXML("tblArtikalBarKodovi")
            If cacheArtikalBarkodovi IsNot Nothing Then
                cacheArtikalBarkodovi_Tip = 2
                Constructor_ArtikalBarkodovi()
            Else
                cacheArtikalBarkodovi_Constructed = False
            End If
        End If

        ' Offline stops here with the flag set, even when cacheArtikalBarkodovi is Nothing.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheArtikalBarkodovi_Constructed = True
            Exit Sub
        End If

        ' Tip 4 does nothing once any request has set Nacin to 2.
        If cacheArtikalBarkodovi_Tip = 4 AndAlso cacheArtikalBarkodovi_Nacin = 2 Then
            Exit Sub
        ElseIf cacheArtikalBarkodovi_Tip = 4 Then
            cacheArtikalBarkodovi_Tip = 1
        End If

        cacheArtikalBarkodovi_Nacin = 2

        ' A full load sends Date's default value; Tip 2 sends the saved stamp.
        Dim dfDateTime As Date = Nothing
        If cacheArtikalBarkodovi_Tip = 2 Then
            dfDateTime = cacheArtikalBarkodovi_Datum
            Del_CheckSum_Create(cacheArtikalBarkodovi, "ART_BARKOD", "ART")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' On an exception, Greska holds the exception text and the bar-code cache stays as it
            ' was.
            byteResult = proxyRefreshByte.Refresh_BarKode(gFirmaGUID, dfDateTime, cacheArtikalBarkodovi_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("ART_BARKOD")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("ART_BARKOD")}

            ' Bar codes missing from table 1 are removed. For example, with cache codes X, Y and
            ' table 1 holding only Y, X goes.
            If cacheArtikalBarkodovi_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheArtikalBarkodovi.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheArtikalBarkodovi.Rows(i)("ART_BARKOD")) Then
                        cacheArtikalBarkodovi.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' The first load replaces the table with a detached copy of table 0.
            If cacheArtikalBarkodovi_Constructed = False Then
                cacheArtikalBarkodovi = Nothing
                cacheArtikalBarkodovi = dsSet.Tables(0).Copy
                Constructor_ArtikalBarkodovi()
                refetch = True
            Else
                ' A full reload clears the same table object and merges into it, replacing the
                ' table only when the merge fails.
                If cacheArtikalBarkodovi_Tip = 1 Then
                    cacheArtikalBarkodovi.Rows.Clear()
                    Try
                        cacheArtikalBarkodovi.Merge(dsSet.Tables(0).Copy)
                        For i = cacheArtikalBarkodovi.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheArtikalBarkodovi.Columns(i).ColumnName) Then
                                cacheArtikalBarkodovi.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheArtikalBarkodovi = Nothing
                        cacheArtikalBarkodovi = dsSet.Tables(0).Copy
                        Constructor_ArtikalBarkodovi()
                    End Try
                    refetch = True
                Else
                    ' A failed incremental merge restarts the whole refresh as a full load.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheArtikalBarkodovi.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            ' The recursive full load sets its own Datum and writes the file, so
                            ' this call returns at once.
                            QueueArtikalBarkodovi(1)
                            Exit Sub
                        End Try
                        For i = cacheArtikalBarkodovi.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheArtikalBarkodovi.Columns(i).ColumnName) Then
                                cacheArtikalBarkodovi.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            Try
                cacheArtikalBarkodovi_Datum = dfDateTimeTemp
            Catch
                cacheArtikalBarkodovi_Datum = Now
            End Try

            ' A new Datum makes cacheBarkodoviSlozeni rebuild itself the next time it is read.
            If refetch = True Then
                WriteCacheXML(cacheArtikalBarkodovi, "tblArtikalBarKodovi", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Barkodovi")
        End If

    End Sub
    ''' <summary>
    ''' The key on ART_BARKOD is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_ArtikalBarkodovi()
        Try
            ' The key on ART_BARKOD means one code can belong to only one cached row; duplicate
            ' codes make this assignment throw.
            cacheArtikalBarkodovi.PrimaryKey = New DataColumn() {cacheArtikalBarkodovi.Columns("ART_BARKOD")}
        Catch ex As Exception
            MsgBox("Constructor ArtikalBarkodovi " & ex.Message)
        End Try
        cacheArtikalBarkodovi_Constructed = True
    End Sub
End Class
