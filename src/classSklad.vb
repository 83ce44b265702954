' Holds four process-wide DataTables about warehouses, each refreshed by its own Queue method in
' the same way. The method may first load a local XML file, then asks CloudRefreshByte for all
' rows or for those changed since the stored server time. It then removes the rows whose keys the
' server no longer lists, merges the rest and rewrites the file. An instance wraps one cached
' tblSklad row and serves its columns through Polje, Tekst and Broj, which turn a missing row,
' column or DBNull into "" or 0. The shared look-ups build filtered views, tables and trees from
' cacheSklad, limited by the users' rights read from cacheSkladUserRights.
Imports System.ServiceModel
Imports System.Threading

''' <summary>
''' Warehouses: the shared caches cacheSklad ("tblSklad", key SKL_ID), cacheSkladUserRights
''' (the users' rights on warehouses, SUR_*), cacheSkladPOS and cacheSkladKasaGrupaPrint (the till
''' printers per article group, SKG_*), refreshed through CloudRefreshByte; the look-ups and
''' trees built from them; and one warehouse with its document header data (SKH_*) read from the
''' cache (New classSklad(id)).
''' </summary>
Public Class classSklad
    Implements IDisposable

    ''' <summary>
    ''' Each of these four lines declares one cache with its Constructed, Datum, Tip and Nacin
    ''' fields, which work as in classSitni. cacheSklad is keyed on SKL_ID, which the instance
    ''' constructor's Find and DajVrstuSkladistaSamo depend on.
    ''' </summary>
    Public Shared cacheSklad As New DataTable, cacheSklad_Constructed As Boolean = False, cacheSklad_Datum As Date, cacheSklad_Tip As Integer = 0, cacheSklad_Nacin As Int16 = 0
    ''' <summary>
    ''' Keyed on its first column. SkladistaKorisnika and PopulateSkladistaTLV scan all of its rows
    ''' by SUR_USERID, so they do not depend on that key.
    ''' </summary>
    Public Shared cacheSkladUserRights As New DataTable, cacheSkladUserRights_Constructed As Boolean = False, cacheSkladUserRights_Datum As Date, cacheSkladUserRights_Tip As Integer = 0, cacheSkladUserRights_Nacin As Int16 = 0
    ''' <summary>
    ''' Filled and keyed only by QueueSkladPOS, on its first column.
    ''' </summary>
    Public Shared cacheSkladPOS As New DataTable, cacheSkladPOS_Constructed As Boolean = False, cacheSkladPOS_Datum As Date, cacheSkladPOS_Tip As Integer = 0, cacheSkladPOS_Nacin As Int16 = 0
    ''' <summary>
    ''' Filled and keyed only by QueueSkladKasaGrupaPrint, on its first column.
    ''' </summary>
    Public Shared cacheSkladKasaGrupaPrint As New DataTable, cacheSkladKasaGrupaPrint_Constructed As Boolean = False, cacheSkladKasaGrupaPrint_Datum As Date, cacheSkladKasaGrupaPrint_Tip As Integer = 0, cacheSkladKasaGrupaPrint_Nacin As Int16 = 0

    ''' <summary>
    ''' Rows.Find returns the cached row itself, so the properties read cacheSklad's current values,
    ''' not a snapshot. myRow is Nothing when the warehouse was not found.
    ''' </summary>
    Private myRow As DataRow
    Private myIDSklad As Integer

    ''' <summary>
    ''' Matches RefreshSlikaThreadEnd, so Invoke can run that call on the form's thread.
    ''' </summary>
    Private Delegate Sub CallClientSlika(ByVal MyMessage As String, ByVal JeLiHeader As Boolean, ByVal ms As IO.MemoryStream)
    Private _clientApp As Windows.Forms.Form
    Private _jeLiHeader As Boolean

    ''' <summary>
    ''' Leaves myRow Nothing, so every property gives "" or 0.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>Reads the warehouse from the cache; an unknown ID leaves NazivSkladista empty.</summary>
    Public Sub New(ByVal Skladiste As Integer)
        ' The ID is stored before the look-up, so IDSklad reports it even when the warehouse is
        ' unknown or the cache is missing.
        myIDSklad = Skladiste
        ' The Queue methods can leave cacheSklad Nothing between a failed file read and the
        ' service load.
        If cacheSklad Is Nothing Then Exit Sub
        ' Find needs the SKL_ID key from Constructor_Sklad; no match leaves myRow Nothing.
        myRow = cacheSklad.Rows.Find(Skladiste)
    End Sub
    ''' <summary>
    ''' For LoadImages on a background thread: ClientApp must be a SkladForm, whose
    ''' RefreshSlikaThreadEnd gets the header (JeLiHeader) or footer picture.
    ''' </summary>
    Public Sub New(ByVal ClientApp As Windows.Forms.Form, ByVal JeLiHeader As Boolean)
        ' Sets neither myIDSklad nor myRow, so the data properties give "" or 0 on such an
        ' instance.
        _clientApp = ClientApp
        _jeLiHeader = JeLiHeader
    End Sub

    ''' <summary>
    ''' Gives Nothing for a missing row, a column the table does not have, or DBNull, so every
    ''' property below can read a column safely absent from older cache files.
    ''' </summary>
    Private Function Polje(ByVal Kolona As String) As Object
        If myRow Is Nothing OrElse Not myRow.Table.Columns.Contains(Kolona) Then Return Nothing
        If IsDBNull(myRow(Kolona)) Then Return Nothing
        Return myRow(Kolona)
    End Function
    Private Function Tekst(ByVal Kolona As String) As String
        Return NullToPrazno(Polje(Kolona))
    End Function
    Private Function Broj(ByVal Kolona As String) As Decimal
        Return NullToNula(Polje(Kolona))
    End Function

    Public Property IDSklad() As Integer
        Get
            Return myIDSklad
        End Get
        Set(ByVal value As Integer)
            ' Changes only the ID; myRow stays on the warehouse found by the constructor, so the
            ' data properties do not follow a new value.
            myIDSklad = value
        End Set
    End Property
    Public ReadOnly Property NazivSkladista() As String
        Get
            Return Tekst("SKL_NAZIV")
        End Get
    End Property
    Public ReadOnly Property VrstaSkladista() As Byte
        Get
            ' A missing value gives 0; a stored value outside 0–255 makes CByte throw.
            Return CByte(Broj("SKL_VRSTA_SKLADISTA"))
        End Get
    End Property
    ''' <summary>True when documents of this warehouse print its own header data instead of the firm's.</summary>
    Public ReadOnly Property SKH_InUse() As Boolean
        Get
            ' A missing or null SKH_INUSE reaches BitUBoolean as 0.
            Return BitUBoolean(Broj("SKH_INUSE"))
        End Get
    End Property
    Public ReadOnly Property SKH_Naziv() As String
        Get
            Return Tekst("SKH_NAZIV")
        End Get
    End Property
    Public ReadOnly Property SKH_Adresa() As String
        Get
            Return Tekst("SKH_ADRESA")
        End Get
    End Property
    Public ReadOnly Property SKH_ZIP() As String
        Get
            Return Tekst("SKH_ZIP")
        End Get
    End Property
    Public ReadOnly Property SKH_GradIme() As String
        Get
            Return Tekst("SKH_GRADIME")
        End Get
    End Property
    Public ReadOnly Property SKH_Telefon() As String
        Get
            Return Tekst("SKH_TEL")
        End Get
    End Property
    Public ReadOnly Property SKH_Fax() As String
        Get
            Return Tekst("SKH_FAX")
        End Get
    End Property
    Public ReadOnly Property SKH_Email() As String
        Get
            Return Tekst("SKH_EMAIL")
        End Get
    End Property
    Public ReadOnly Property SKH_WWW() As String
        Get
            Return Tekst("SKH_WEB")
        End Get
    End Property
    Public ReadOnly Property SKH_JIB() As String
        Get
            Return Tekst("SKH_JIB")
        End Get
    End Property
    Public ReadOnly Property SKH_PDV() As String
        Get
            Return Tekst("SKH_PDV")
        End Get
    End Property
    Public ReadOnly Property SKH_SUD() As String
        Get
            Return Tekst("SKH_SUD")
        End Get
    End Property
    Public ReadOnly Property SKH_Banka() As String
        Get
            Return Tekst("SKH_BANKA")
        End Get
    End Property
    Public ReadOnly Property SKH_Racun() As String
        Get
            Return Tekst("SKH_RACUN")
        End Get
    End Property
    Public ReadOnly Property SKH_Direktor() As String
        Get
            Return Tekst("SKH_DIREKTOR")
        End Get
    End Property
    Public ReadOnly Property SKH_RTF() As String
        Get
            Return Tekst("SKH_RTF")
        End Get
    End Property
    ''' <summary>The warehouse's organisational unit (its code).</summary>
    Public ReadOnly Property SKH_ObrJedID() As String
        Get
            Return Tekst("SKH_OBRJED")
        End Get
    End Property
    ''' <summary>The organisational unit's name.</summary>
    Public ReadOnly Property SKH_ObrJed() As String
        Get
            ' The name is looked up by code; an empty code is passed on as "".
            Return classObrJed.GetObrJedNaziv(Tekst("SKH_OBRJED"))
        End Get
    End Property
    ''' <summary>Header and footer heights of the printed documents, in millimetres.</summary>
    Public ReadOnly Property SKH_VisinaHeadera() As Decimal
        Get
            ' 0 when the column is missing or null.
            Return Broj("SKH_VISINAHEADERA")
        End Get
    End Property
    Public ReadOnly Property SKH_VisinaFootera() As Decimal
        Get
            Return Broj("SKH_VISINAFOOTERA")
        End Get
    End Property

#Region "Look-ups, grids and trees"
    ''' <summary>
    ''' SKL_ID/SKL_NAZIV of the warehouses of kind Vrsta (0 every kind), leaving out BezSkladista
    ''' (-1 none).
    ''' </summary>
    Friend Shared Function PopulateLookupSklad(ByVal Vrsta As Integer, ByVal BezSkladista As Integer) As DataTable
        ' The filter string is built from integers, so it needs no quoting. Example: Vrsta 2 and
        ' BezSkladista 5 give "SKL_AKTIVNO <> 0 AND SKL_VRSTA_SKLADISTA = 2 AND SKL_ID <> 5".
        ' Inactive warehouses are always left out here.
        Dim dv As New DataView(cacheSklad)
        Dim filter As String = "SKL_AKTIVNO <> 0"
        If Vrsta > 0 Then filter &= " AND SKL_VRSTA_SKLADISTA = " & Vrsta
        If BezSkladista <> -1 Then filter &= " AND SKL_ID <> " & BezSkladista
        dv.RowFilter = filter
        dv.Sort = "SKL_ID"
        ' ToTable copies the two columns into a new table named "Skladista", so the result is
        ' independent of the cache; the view is disposed once it has been copied.
        Dim dt As DataTable = dv.ToTable("Skladista", False, "SKL_ID", "SKL_NAZIV")
        dv.Dispose()
        Return dt
    End Function
    ''' <summary>The warehouses of kind VS (0 every kind), only the active ones with SamoAktivna.</summary>
    Friend Shared Function PopulateGridSklad(ByVal SamoAktivna As Boolean, ByVal VS As Byte) As DataView
        ' Returns the view itself on the cacheSklad object present at the call, not a copy. A
        ' refresh that replaces that object leaves the view on the old table.
        Dim dv As New DataView(cacheSklad)
        Dim filter As New List(Of String)
        If SamoAktivna Then filter.Add("SKL_AKTIVNO <> 0")
        If VS > 0 Then filter.Add("SKL_VRSTA_SKLADISTA = " & VS)
        ' With no conditions, Join gives "", which is no filter. Example: SamoAktivna False and VS
        ' 0 list every warehouse.
        dv.RowFilter = String.Join(" AND ", filter)
        dv.Sort = "SKL_ID"
        Return dv
    End Function
    ''' <summary>As PopulateGridSklad, limited to the warehouses the user has a right on.</summary>
    Friend Shared Function PopulateGridSklad_PoPravima(ByVal SamoAktivna As Boolean, ByVal VS As Byte) As DataView
        ' ToTable copies the filtered rows, so the removals below never touch the cache; the loop
        ' runs backwards to keep indexes valid.
        Dim dt As DataTable = PopulateGridSklad(SamoAktivna, VS).ToTable
        Dim prava As HashSet(Of Integer) = SkladistaKorisnika(GetUser.UserID)
        For i As Integer = dt.Rows.Count - 1 To 0 Step -1
            If Not prava.Contains(CInt(dt.Rows(i)("SKL_ID"))) Then dt.Rows.RemoveAt(i)
        Next
        Return dt.DefaultView
    End Function
    ''' <summary>The active warehouses the user has a right on, in a DataSet (table 0).</summary>
    Friend Shared Function PopulateGridSkladZaArtikle(ByVal UserID As String, ByVal SamoVeleprodaja As Boolean) As DataSet
        ' Always active warehouses only. SamoVeleprodaja limits them to the wholesale kind,
        ' otherwise all kinds are included. The copy is named "Sklad" inside a DataSet also named
        ' "Sklad".
        Dim dt As DataTable = PopulateGridSklad(True, If(SamoVeleprodaja, CByte(VrsteSkladista.VeleprodajnoSkladiste), CByte(0))).ToTable("Sklad")
        Dim prava As HashSet(Of Integer) = SkladistaKorisnika(UserID)
        For i As Integer = dt.Rows.Count - 1 To 0 Step -1
            If Not prava.Contains(CInt(dt.Rows(i)("SKL_ID"))) Then dt.Rows.RemoveAt(i)
        Next
        Dim ds As New DataSet("Sklad")
        ds.Tables.Add(dt)
        Return ds
    End Function
    ''' <summary>The IDs of the warehouses on which the user has a right (SUR_VRSTAPRAVA not 0).</summary>
    Private Shared Function SkladistaKorisnika(ByVal UserID As String) As HashSet(Of Integer)
        ' With no rights cache the set is empty, so the callers' filters remove every warehouse.
        Dim prava As New HashSet(Of Integer)
        If cacheSkladUserRights Is Nothing Then Return prava
        For Each r As DataRow In cacheSkladUserRights.Rows
            ' Example: rows (A, 3, 2) and (A, 4, 0) for user A give {3}; a right of 0 does not
            ' count.
            If NullToPrazno(r("SUR_USERID")) = UserID AndAlso NullToNula(r("SUR_VRSTAPRAVA")) <> 0 Then prava.Add(CInt(r("SUR_SKLADISTE")))
        Next
        Return prava
    End Function
    ''' <summary>
    ''' The warehouse tree of the document forms: a root row (ID 0) and one row per active
    ''' warehouse of kind VS under it (ID, ParentID, SKL_ID, SKL_NAZIV, VrstaPrava, SAMOOPIS); with
    ''' PoPravima only the warehouses the user has a right on, with that right in VrstaPrava.
    ''' Dodatno is passed on by the callers (-1 mostly); nothing shows what it limits, so it is
    ''' not used.
    ''' </summary>
    Friend Shared Function PopulateSkladistaTLV(ByVal VS As Integer, ByVal PoPravima As Boolean, ByVal Dodatno As Integer) As DataTable
        ' The tree's ParentID links each row to the ID of its parent; warehouse rows point at the
        ' root's 0.
        Dim dt As New DataTable("TLV")
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("ParentID", GetType(Integer))
        dt.Columns.Add("SKL_ID", GetType(Integer))
        dt.Columns.Add("SKL_NAZIV", GetType(String))
        dt.Columns.Add("VrstaPrava", GetType(Short))
        dt.Columns.Add("SAMOOPIS", GetType(Boolean))

        ' Every right of the current user is collected, 0 included. When a warehouse has several
        ' rows for that user, the last one read wins.
        Dim prava As New Dictionary(Of Integer, Short)
        If cacheSkladUserRights IsNot Nothing Then
            For Each r As DataRow In cacheSkladUserRights.Rows
                If NullToPrazno(r("SUR_USERID")) = GetUser.UserID Then prava(CInt(r("SUR_SKLADISTE"))) = CShort(NullToNula(r("SUR_VRSTAPRAVA")))
            Next
        End If

        ' Only active warehouses of kind VS (0 for every kind), in SKL_ID order.
        Dim dv As DataView = PopulateGridSklad(True, CByte(VS))
        ' Warehouse nodes are numbered 1, 2, … in that order; 0 is kept for the root.
        Dim id As Integer = 0
        For Each s As DataRowView In dv
            Dim skl As Integer = CInt(s("SKL_ID"))
            Dim pravo As Short = 0
            ' Each node carries the user's right on its warehouse (the screens' edits read it); PoPravima leaves out those without one.
            prava.TryGetValue(skl, pravo)
            ' Example: warehouse 3 with right 2 is kept with VrstaPrava 2. Warehouse 4 with no row
            ' gets 0, so it is dropped with PoPravima and kept with 0 without it.
            If PoPravima AndAlso pravo = 0 Then Continue For
            id += 1
            ' Shown as "3 - name"; SAMOOPIS is False on warehouse rows and True only on the root.
            dt.Rows.Add(id, 0, skl, s("SKL_ID") & " - " & NullToPrazno(s("SKL_NAZIV")), pravo, False)
        Next
        dv.Dispose()
        ' The root is added only when there is a warehouse under it, so an empty tree means no right.
        If dt.Rows.Count > 0 Then dt.Rows.Add(0, -1, -1, LR(253, -1), 0, True)
        Return dt
    End Function
    ''' <summary>
    ''' Passes -1 for Dodatno, which PopulateSkladistaTLV does not read.
    ''' </summary>
    Friend Shared Function PopulateSkladistaTLVNarudzbe(ByVal VS As Integer, ByVal PoPravima As Boolean) As DataTable
        Return PopulateSkladistaTLV(VS, PoPravima, -1)
    End Function
    ''' <summary>
    ''' Passes everything straight to PopulateSkladistaTLV.
    ''' </summary>
    Friend Shared Function PopulateSkladistaTLV_Cjenovnik(ByVal VS As Integer, ByVal PoPravima As Boolean, ByVal Dodatno As Integer) As DataTable
        Return PopulateSkladistaTLV(VS, PoPravima, Dodatno)
    End Function
    ''' <summary>The kind of the warehouse (SKL_VRSTA_SKLADISTA), 0 when it is not in the cache.</summary>
    Friend Shared Function DajVrstuSkladistaSamo(ByVal Skladiste As Integer) As Byte
        ' Unlike the instance constructor, there is no Nothing check here: the cache must exist
        ' and be keyed on SKL_ID.
        Dim r As DataRow = cacheSklad.Rows.Find(Skladiste)
        If r Is Nothing Then Return 0
        ' A null kind gives 0; a value outside 0–255 makes CByte throw.
        Return CByte(NullToNula(r("SKL_VRSTA_SKLADISTA")))
    End Function
#End Region

    Private disposedValue As Boolean = False        ' To detect redundant calls
    ''' <summary>
    ''' Only drops the row reference; the disposing flag is not consulted, and a second call changes
    ''' nothing.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            myRow = Nothing
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Dispose(True) has already run, so the runtime need not finalise the object.
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSklad_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSklad(ByVal Tip As Integer)
        ' Snimi and Brisi call this with 1 after each change, so the warehouse list is rebuilt
        ' from the server. dfDateTimeTemp is passed to Refresh_Sklad and later stored as
        ' cacheSklad_Datum and as the file stamp.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheSklad_Tip = Tip

        ' With a readable file, mode 3 ends here without a service call; Nacin 1 lets a later mode
        ' 4 still fetch.
        If cacheSklad_Tip = 3 Then
            cacheSklad = ReadCacheXML("tblSklad")
            If cacheSklad IsNot Nothing Then
                Constructor_Sklad()
                cacheSklad_Nacin = 1
                Exit Sub
            Else
                ' No file: go on as a full reload with Constructed False, so the service result
                ' becomes the table.
                cacheSklad_Tip = 1
                cacheSklad_Nacin = 0
                cacheSklad_Constructed = False
            End If
        End If

        ' Mode 0, or any mode while offline, reads the file first. Success turns the rest into an
        ' incremental refresh (mode 2); no file turns it into a full reload.
        If cacheSklad_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSklad_Tip = 1
            cacheSklad = ReadCacheXML("tblSklad")
            If cacheSklad IsNot Nothing Then
                cacheSklad_Tip = 2
                Constructor_Sklad()
            Else
                cacheSklad_Constructed = False
            End If
        End If

        ' Offline stops after the file attempt, and Constructed is set True even without a file.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSklad_Constructed = True
            Exit Sub
        End If

        ' Mode 4 returns at once once a service refresh has started (Nacin 2); otherwise it
        ' becomes a full reload.
        If cacheSklad_Tip = 4 AndAlso cacheSklad_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSklad_Tip = 4 Then
            cacheSklad_Tip = 1
        End If

        ' Set before the call, so a failed call still counts as started for mode 4.
        cacheSklad_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheSklad_Tip = 2 Then
            dfDateTime = cacheSklad_Datum
            ' Only mode 2 sends the stored server time, after Del_CheckSum_Create on the SKL_ID
            ' keys with prefix "SKL"; other modes send DateTime.MinValue.
            Del_CheckSum_Create(cacheSklad, "SKL_ID", "SKL")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' A service-side error and an exception both land in Greska, which the single test
            ' below checks.
            byteResult = proxyRefreshByte.Refresh_Sklad(gFirmaGUID, dfDateTime, cacheSklad_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        ' On any error the cache, its date and the file are left as they were.
        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns("SKL_ID")}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns("SKL_ID")}

            ' Removes cached warehouses whose SKL_ID is missing from table 1. Example: cache 1, 2,
            ' 3 and table 1 with 1, 3 removes 2. Walking from the last index keeps indexes valid.
            If cacheSklad_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSklad.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSklad.Rows(i)("SKL_ID")) Then
                        cacheSklad.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' A cache not built yet is replaced by a keyed copy of table 0.
            If cacheSklad_Constructed = False Then
                cacheSklad = Nothing
                cacheSklad = dsSet.Tables(0).Copy
                Constructor_Sklad()
                refetch = True
            Else
                ' A full reload empties the existing table, merges the answer and drops the
                ' columns the server no longer sends; a failure there replaces the table object
                ' with a fresh keyed copy.
                If cacheSklad_Tip = 1 Then
                    cacheSklad.Rows.Clear()
                    Try
                        cacheSklad.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSklad.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSklad.Columns(i).ColumnName) Then
                                cacheSklad.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSklad = Nothing
                        cacheSklad = dsSet.Tables(0).Copy
                        Constructor_Sklad()
                    End Try
                    refetch = True
                Else
                    ' Incremental: Merge matches the changed or new rows on SKL_ID; an empty
                    ' answer leaves the cache as the pruning left it.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSklad.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            ' A failed merge restarts as a full reload on the same thread and ends
                            ' this run.
                            QueueSklad(1)
                            Exit Sub
                        End Try
                        For i = cacheSklad.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSklad.Columns(i).ColumnName) Then
                                cacheSklad.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            ' The server time becomes the starting point of the next mode-2 refresh.
            Try
                cacheSklad_Datum = dfDateTimeTemp
            Catch
                cacheSklad_Datum = Now
            End Try

            ' The file is rewritten only after a change, stamped with the server's time.
            If refetch = True Then
                WriteCacheXML(cacheSklad, "tblSklad", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            ' Progress is reported only when the main form exists.
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Skladista")
        End If

    End Sub
    ''' <summary>
    ''' The key on SKL_ID is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_Sklad()
        Try
            ' A missing SKL_ID column or duplicate IDs make this throw; the message box reports it
            ' without stopping the load.
            cacheSklad.PrimaryKey = New DataColumn() {cacheSklad.Columns("SKL_ID")}
        Catch ex As Exception
            MsgBox("Constructor Sklad " & ex.Message)
        End Try
        cacheSklad_Constructed = True
    End Sub
    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSkladUserRights_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSkladUserRights(ByVal Tip As Integer)
        ' Same flow as QueueSklad for the user rights, which are keyed on the first column,
        ' whatever its name.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheSkladUserRights_Tip = Tip

        If cacheSkladUserRights_Tip = 3 Then
            ' A readable file ends mode 3 here without a service call.
            cacheSkladUserRights = ReadCacheXML("tblSkladUserRights")
            If cacheSkladUserRights IsNot Nothing Then
                Constructor_SkladUserRights()
                cacheSkladUserRights_Nacin = 1
                Exit Sub
            Else
                ' No file: full reload with Constructed False, so the answer becomes the table.
                cacheSkladUserRights_Tip = 1
                cacheSkladUserRights_Nacin = 0
                cacheSkladUserRights_Constructed = False
            End If
        End If

        ' Mode 0, or offline, reads the file first; success turns the rest into mode 2, no file
        ' into a full reload.
        If cacheSkladUserRights_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladUserRights_Tip = 1
            cacheSkladUserRights = ReadCacheXML("tblSkladUserRights")
            If cacheSkladUserRights IsNot Nothing Then
                cacheSkladUserRights_Tip = 2
                Constructor_SkladUserRights()
            Else
                cacheSkladUserRights_Constructed = False
            End If
        End If

        ' Offline stops after the file attempt, marking the cache built even without a file.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladUserRights_Constructed = True
            Exit Sub
        End If

        ' Mode 4 returns at once after a service refresh has begun, otherwise it becomes a full
        ' reload.
        If cacheSkladUserRights_Tip = 4 AndAlso cacheSkladUserRights_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSkladUserRights_Tip = 4 Then
            cacheSkladUserRights_Tip = 1
        End If

        cacheSkladUserRights_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheSkladUserRights_Tip = 2 Then
            dfDateTime = cacheSkladUserRights_Datum
            ' The key column's name is taken from the first column of the cached table, so in mode
            ' 2 the cache must already exist.
            Del_CheckSum_Create(cacheSkladUserRights, cacheSkladUserRights.Columns(0).ColumnName, "SUR")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' dfDateTimeTemp is passed with the mode; errors and exceptions both end up in Greska.
            byteResult = proxyRefreshByte.Refresh_SkladUserRights(gFirmaGUID, dfDateTime, cacheSkladUserRights_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns(0)}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns(0)}

            ' Mode 2 removes the cached rights whose first-column key table 1 no longer lists,
            ' walking backwards.
            If cacheSkladUserRights_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSkladUserRights.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSkladUserRights.Rows(i)(0)) Then
                        cacheSkladUserRights.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' Not built yet: a keyed copy of table 0 becomes the cache.
            If cacheSkladUserRights_Constructed = False Then
                cacheSkladUserRights = Nothing
                cacheSkladUserRights = dsSet.Tables(0).Copy
                Constructor_SkladUserRights()
                refetch = True
            Else
                ' Full reload: empty, merge, drop the columns not sent; on failure a fresh keyed
                ' copy replaces the table.
                If cacheSkladUserRights_Tip = 1 Then
                    cacheSkladUserRights.Rows.Clear()
                    Try
                        cacheSkladUserRights.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSkladUserRights.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladUserRights.Columns(i).ColumnName) Then
                                cacheSkladUserRights.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSkladUserRights = Nothing
                        cacheSkladUserRights = dsSet.Tables(0).Copy
                        Constructor_SkladUserRights()
                    End Try
                    refetch = True
                Else
                    ' Incremental merge of the changed rows on the first-column key; a failed
                    ' merge restarts as a full reload.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSkladUserRights.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueSkladUserRights(1)
                            Exit Sub
                        End Try
                        For i = cacheSkladUserRights.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladUserRights.Columns(i).ColumnName) Then
                                cacheSkladUserRights.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            ' Stored as the starting point of the next mode-2 refresh.
            Try
                cacheSkladUserRights_Datum = dfDateTimeTemp
            Catch
                cacheSkladUserRights_Datum = Now
            End Try

            ' Rewritten only after a change, with the server's time as the stamp.
            If refetch = True Then
                WriteCacheXML(cacheSkladUserRights, "tblSkladUserRights", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Prava na skladistima")
        End If

    End Sub
    ''' <summary>
    ''' The first column is the key; it is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_SkladUserRights()
        Try
            ' Duplicate values in the first column make this throw; the flag below is set anyway.
            cacheSkladUserRights.PrimaryKey = New DataColumn() {cacheSkladUserRights.Columns(0)}
        Catch ex As Exception
            MsgBox("Constructor SkladUserRights " & ex.Message)
        End Try
        cacheSkladUserRights_Constructed = True
    End Sub
    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSkladPOS_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSkladPOS(ByVal Tip As Integer)
        ' Same flow as QueueSklad for cacheSkladPOS, keyed on the first column.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheSkladPOS_Tip = Tip

        ' A readable file ends mode 3 without asking the service.
        If cacheSkladPOS_Tip = 3 Then
            cacheSkladPOS = ReadCacheXML("tblSkladPOS")
            If cacheSkladPOS IsNot Nothing Then
                Constructor_SkladPOS()
                cacheSkladPOS_Nacin = 1
                Exit Sub
            Else
                ' No file: full reload with Constructed False.
                cacheSkladPOS_Tip = 1
                cacheSkladPOS_Nacin = 0
                cacheSkladPOS_Constructed = False
            End If
        End If

        ' Mode 0, or offline, reads the file first; a file turns the rest into mode 2.
        If cacheSkladPOS_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladPOS_Tip = 1
            cacheSkladPOS = ReadCacheXML("tblSkladPOS")
            If cacheSkladPOS IsNot Nothing Then
                cacheSkladPOS_Tip = 2
                Constructor_SkladPOS()
            Else
                cacheSkladPOS_Constructed = False
            End If
        End If

        ' Offline ends here, and the cache counts as built even without a file.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladPOS_Constructed = True
            Exit Sub
        End If

        ' Mode 4 is skipped once a service refresh has started, otherwise it becomes a full
        ' reload.
        If cacheSkladPOS_Tip = 4 AndAlso cacheSkladPOS_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSkladPOS_Tip = 4 Then
            cacheSkladPOS_Tip = 1
        End If

        cacheSkladPOS_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheSkladPOS_Tip = 2 Then
            dfDateTime = cacheSkladPOS_Datum
            ' Mode 2 needs an existing cache: the key name comes from its first column, with
            ' prefix "SKP".
            Del_CheckSum_Create(cacheSkladPOS, cacheSkladPOS.Columns(0).ColumnName, "SKP")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' Errors and exceptions from the call both end up in Greska.
            byteResult = proxyRefreshByte.Refresh_SkladPOS(gFirmaGUID, dfDateTime, cacheSkladPOS_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns(0)}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns(0)}

            ' Removes cached rows whose key table 1 no longer lists, walking backwards.
            If cacheSkladPOS_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSkladPOS.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSkladPOS.Rows(i)(0)) Then
                        cacheSkladPOS.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' Not built yet: a keyed copy of table 0 becomes the cache.
            If cacheSkladPOS_Constructed = False Then
                cacheSkladPOS = Nothing
                cacheSkladPOS = dsSet.Tables(0).Copy
                Constructor_SkladPOS()
                refetch = True
            Else
                ' Full reload: empty, merge, drop the columns not sent; on failure a fresh keyed
                ' copy replaces the table.
                If cacheSkladPOS_Tip = 1 Then
                    cacheSkladPOS.Rows.Clear()
                    Try
                        cacheSkladPOS.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSkladPOS.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladPOS.Columns(i).ColumnName) Then
                                cacheSkladPOS.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSkladPOS = Nothing
                        cacheSkladPOS = dsSet.Tables(0).Copy
                        Constructor_SkladPOS()
                    End Try
                    refetch = True
                Else
                    ' Incremental merge of the returned rows; a failed merge restarts as a full
                    ' reload.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSkladPOS.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueSkladPOS(1)
                            Exit Sub
                        End Try
                        For i = cacheSkladPOS.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladPOS.Columns(i).ColumnName) Then
                                cacheSkladPOS.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            ' Next mode-2 refresh starts from this server time.
            Try
                cacheSkladPOS_Datum = dfDateTimeTemp
            Catch
                cacheSkladPOS_Datum = Now
            End Try

            ' Rewritten only after a change.
            If refetch = True Then
                WriteCacheXML(cacheSkladPOS, "tblSkladPOS", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Skladista POS")
        End If

    End Sub
    ''' <summary>
    ''' The first column is the key; it is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_SkladPOS()
        Try
            ' Duplicate first-column values make this throw; the flag is set regardless.
            cacheSkladPOS.PrimaryKey = New DataColumn() {cacheSkladPOS.Columns(0)}
        Catch ex As Exception
            MsgBox("Constructor SkladPOS " & ex.Message)
        End Try
        cacheSkladPOS_Constructed = True
    End Sub
    ''' <summary>
    ''' Tip 3 reads only the cache file (a full refresh if there is none), 0 reads the file and then
    ''' refreshes incrementally, 1 reloads everything, 2 refreshes from cacheSkladKasaGrupaPrint_Datum, 4 loads
    ''' only if the service has not filled the cache yet.
    ''' </summary>
    Public Shared Sub QueueSkladKasaGrupaPrint(ByVal Tip As Integer)
        ' Same flow as QueueSklad for the printers per article group, keyed on the first column;
        ' the service call is Refresh_SkladKasaPrint.
        Dim dfDateTimeTemp As Date, i As Int32 = 0, refetch As Boolean = False

        cacheSkladKasaGrupaPrint_Tip = Tip

        ' A readable file ends mode 3 without a service call.
        If cacheSkladKasaGrupaPrint_Tip = 3 Then
            cacheSkladKasaGrupaPrint = ReadCacheXML("tblSkladKasaGrupaPrint")
            If cacheSkladKasaGrupaPrint IsNot Nothing Then
                Constructor_SkladKasaGrupaPrint()
                cacheSkladKasaGrupaPrint_Nacin = 1
                Exit Sub
            Else
                ' No file: full reload with Constructed False.
                cacheSkladKasaGrupaPrint_Tip = 1
                cacheSkladKasaGrupaPrint_Nacin = 0
                cacheSkladKasaGrupaPrint_Constructed = False
            End If
        End If

        ' Mode 0, or offline, reads the file first; a file turns the rest into mode 2.
        If cacheSkladKasaGrupaPrint_Tip = 0 Or gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladKasaGrupaPrint_Tip = 1
            cacheSkladKasaGrupaPrint = ReadCacheXML("tblSkladKasaGrupaPrint")
            If cacheSkladKasaGrupaPrint IsNot Nothing Then
                cacheSkladKasaGrupaPrint_Tip = 2
                Constructor_SkladKasaGrupaPrint()
            Else
                cacheSkladKasaGrupaPrint_Constructed = False
            End If
        End If

        ' Offline stops here, and the cache is marked built.
        If gOnlineOffLine = OnlineOffLine.OffLine Then
            cacheSkladKasaGrupaPrint_Constructed = True
            Exit Sub
        End If

        ' Mode 4 is skipped once a service refresh has begun, otherwise it becomes a full reload.
        If cacheSkladKasaGrupaPrint_Tip = 4 AndAlso cacheSkladKasaGrupaPrint_Nacin = 2 Then
            Exit Sub
        ElseIf cacheSkladKasaGrupaPrint_Tip = 4 Then
            cacheSkladKasaGrupaPrint_Tip = 1
        End If

        cacheSkladKasaGrupaPrint_Nacin = 2

        Dim dfDateTime As Date = Nothing
        If cacheSkladKasaGrupaPrint_Tip = 2 Then
            dfDateTime = cacheSkladKasaGrupaPrint_Datum
            ' Mode 2 needs an existing cache: the key name comes from its first column, with
            ' prefix "SKG".
            Del_CheckSum_Create(cacheSkladKasaGrupaPrint, cacheSkladKasaGrupaPrint.Columns(0).ColumnName, "SKG")
        End If

        Dim proxyRefreshByte As New CloudRefreshByte.CloudRefreshByteClient
        proxyRefreshByte.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxyRefreshByte.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxyRefreshByte.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRefreshByte"))

        Dim Greska As String = ""
        Dim dsSet As DataSet, byteResult() As Byte = Nothing

        Try
            ' Errors and exceptions both end up in Greska; only an empty Greska goes on.
            byteResult = proxyRefreshByte.Refresh_SkladKasaPrint(gFirmaGUID, dfDateTime, cacheSkladKasaGrupaPrint_Tip, dfDateTimeTemp, Greska)
            proxyRefreshByte.Close()
        Catch ex As Exception
            Greska = ex.ToString
        End Try

        If Greska = "" Then
            dsSet = UnZip_MS_HDD(New IO.MemoryStream(byteResult))

            ' Table 0 holds the returned rows, table 1 the keys the server still holds.
            If dsSet.Tables.Count > 0 Then dsSet.Tables(0).PrimaryKey = New DataColumn() {dsSet.Tables(0).Columns(0)}
            If dsSet.Tables.Count > 1 Then dsSet.Tables(1).PrimaryKey = New DataColumn() {dsSet.Tables(1).Columns(0)}

            ' Removes cached rows whose key table 1 no longer lists, walking backwards.
            If cacheSkladKasaGrupaPrint_Tip = 2 And dsSet.Tables.Count > 1 Then
                For i = cacheSkladKasaGrupaPrint.Rows.Count - 1 To 0 Step -1
                    If Not dsSet.Tables(1).Rows.Contains(cacheSkladKasaGrupaPrint.Rows(i)(0)) Then
                        cacheSkladKasaGrupaPrint.Rows.RemoveAt(i)
                        refetch = True
                    End If
                Next
            End If

            ' Not built yet: a keyed copy of table 0 becomes the cache.
            If cacheSkladKasaGrupaPrint_Constructed = False Then
                cacheSkladKasaGrupaPrint = Nothing
                cacheSkladKasaGrupaPrint = dsSet.Tables(0).Copy
                Constructor_SkladKasaGrupaPrint()
                refetch = True
            Else
                ' Full reload: empty, merge, drop the columns not sent; on failure a fresh keyed
                ' copy replaces the table.
                If cacheSkladKasaGrupaPrint_Tip = 1 Then
                    cacheSkladKasaGrupaPrint.Rows.Clear()
                    Try
                        cacheSkladKasaGrupaPrint.Merge(dsSet.Tables(0).Copy)
                        For i = cacheSkladKasaGrupaPrint.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladKasaGrupaPrint.Columns(i).ColumnName) Then
                                cacheSkladKasaGrupaPrint.Columns.RemoveAt(i)
                            End If
                        Next
                    Catch ex As Exception
                        cacheSkladKasaGrupaPrint = Nothing
                        cacheSkladKasaGrupaPrint = dsSet.Tables(0).Copy
                        Constructor_SkladKasaGrupaPrint()
                    End Try
                    refetch = True
                Else
                    ' Incremental merge; a failed merge restarts as a full reload and ends this
                    ' run.
                    If dsSet.Tables(0).Rows.Count > 0 Then
                        Try
                            cacheSkladKasaGrupaPrint.Merge(dsSet.Tables(0).Copy)
                        Catch ex As Exception
                            QueueSkladKasaGrupaPrint(1)
                            Exit Sub
                        End Try
                        For i = cacheSkladKasaGrupaPrint.Columns.Count - 1 To 0 Step -1
                            If Not dsSet.Tables(0).Columns.Contains(cacheSkladKasaGrupaPrint.Columns(i).ColumnName) Then
                                cacheSkladKasaGrupaPrint.Columns.RemoveAt(i)
                            End If
                        Next
                        refetch = True
                    End If
                End If
            End If
            ' Next mode-2 refresh starts from this server time.
            Try
                cacheSkladKasaGrupaPrint_Datum = dfDateTimeTemp
            Catch
                cacheSkladKasaGrupaPrint_Datum = Now
            End Try

            ' Rewritten only after a change, stamped with the server's time.
            If refetch = True Then
                WriteCacheXML(cacheSkladKasaGrupaPrint, "tblSkladKasaGrupaPrint", dfDateTimeTemp)
            End If
            dsSet.Dispose()
            If fmain IsNot Nothing Then fmain.PrikazProgresaOsvjezavanja("Kase grupe print")
        End If

    End Sub
    ''' <summary>
    ''' The first column is the key; it is what Find, Contains and Merge match on. The flag is set even if this
    ''' block fails.
    ''' </summary>
    Private Shared Sub Constructor_SkladKasaGrupaPrint()
        Try
            ' Duplicate first-column values make this throw; the flag below is set regardless.
            cacheSkladKasaGrupaPrint.PrimaryKey = New DataColumn() {cacheSkladKasaGrupaPrint.Columns(0)}
        Catch ex As Exception
            MsgBox("Constructor SkladKasaGrupaPrint " & ex.Message)
        End Try
        cacheSkladKasaGrupaPrint_Constructed = True
    End Sub
End Class
