' Reads and writes card groups and special actions through the remote service.
' classEvsazaCardGrupe loads one card group together with its Vrsta and Popusti collections, lists
' groups for a combo editor or a grid, saves a group as a three-table DataSet, and deletes a
' group. When a delete is refused, it turns the card IDs in the reply into a warning.
' classEvsazaCardAkcije saves new or changed actions, lists them for a grid with store and
' article-group names filled in from the cached tables, and deletes one action. Every call builds
' its own client with the ModConstants auto-login credentials and scopes the request with
' gFirmaGUID. The client is closed on success and aborted when an exception is caught.
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Web.Services.Protocols
Imports System.Web.Services
Imports System.Web.HttpContext

Public Class classEvsazaCardGrupe
    Implements IDisposable

    Private _mkgID As Short
    Private _mkgNaziv As String
    ''' <summary>
    ''' These two collections are filled only by Load. A group built with the parameterless
    ''' constructor keeps Vrsta and Popusti as Nothing until they are assigned.
    ''' </summary>
    Private _vrsta As colEvsazaCardVrste
    Private _popusti As colEvsazaCardPopusti

    Public Property mkgID() As Short
        Get
            Return _mkgID
        End Get
        Set(ByVal Value As Short)
            _mkgID = Value
        End Set
    End Property
    Public Property mkgNaziv() As String
        Get
            Return _mkgNaziv
        End Get
        Set(ByVal Value As String)
            _mkgNaziv = Value
        End Set
    End Property
    Public Property Vrsta() As colEvsazaCardVrste
        Get
            Return _vrsta
        End Get
        Set(ByVal Value As colEvsazaCardVrste)
            _vrsta = Value
        End Set
    End Property
    Public Property Popusti() As colEvsazaCardPopusti
        Get
            Return _popusti
        End Get
        Set(ByVal Value As colEvsazaCardPopusti)
            _popusti = Value
        End Set
    End Property

    Public Sub New()
        'kreiramo klasu bez loadovanja
    End Sub

    ''' <summary>
    ''' Loading happens inside the constructor, but service and data failures are caught and
    ''' reported in Load and do not escape. In that case the object keeps its default field values.
    ''' </summary>
    Public Sub New(ByVal idGrupe As Short)
        'kreiramo klasu i odmah loadujemo publike
        Call Load(idGrupe)
    End Sub

    Private Sub Load(ByVal grupa As Short)
        'dohvatanje grupe kartica prema ID-u
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""
        Dim ds As New DataSet("Grupa")

        Try
            ' The reply is read as up to three tables: GrupaKartica for the header, VrsteKartica
            ' and GrupePopusti for the two collections.
            ds = ws.DajGrupuKartica(ModConstants.gFirmaGUID, grupa)
            ws.Close()

            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
            Else
                ' Only GrupaKartica is checked before use. The header comes from its first row, so
                ' an empty table throws and ends in the Catch below. VrsteKartica and GrupePopusti
                ' are then read without their own check.
                If Not ds Is Nothing AndAlso ds.Tables.Contains("GrupaKartica") Then

                    Me.mkgID = ds.Tables("GrupaKartica").Rows(0)("MKG_ID")
                    Me.mkgNaziv = ds.Tables("GrupaKartica").Rows(0)("MKG_NAZIV")

                    ' The Shared helpers key these collections by MKV_PRODAVNICA and
                    ' MKA_GRUPAARTIKALA respectively.
                    Me.Vrsta = classEvsazaCardVrste.colCardVrste_Col_Iz_DT(ds.Tables("VrsteKartica"))
                    Me.Popusti = classEvsazaCardPopusti.colCardPopusti_Col_Iz_DT(ds.Tables("GrupePopusti"))
                End If
            End If
        Catch ex As Exception
            ' The Catch also receives failures from reading the tables after Close, so Abort can
            ' run on a client that is already closed.
            ws.Abort()
            GlobalServiceMessage("classEvsazaCardGrupe-DajGrupu", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the same service call as PopulateGridGrupeKartica but returns only the first table,
    ''' reshaped for the combo editor. It returns Nothing when the call threw, because ds then stays
    ''' the empty set created above.
    ''' </summary>
    Friend Shared Function PopulateCboCheckGrupeKartica() As DataTable
        'dohvatanje GRUPA kartica za cboEditor
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet = New DataSet("Grupe")
        Dim sError As String = ""

        Try
            ds = ws.DajGrupeKartica(ModConstants.gFirmaGUID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            sError = ex.Message
        End Try

        If Not String.IsNullOrEmpty(sError) Then
            WarningMessage(sError)
        End If

        If ds.Tables.Count > 0 Then
            'promijenimo nazive kolona iz WS-a u one koje zahtijeva CBOEditor
            ds.Tables(0).Columns("MKG_ID").ColumnName = "VM"
            ds.Tables(0).Columns("MKG_NAZIV").ColumnName = "DM"
            ' This marks every row Unchanged, so the returned table starts with no pending edits.
            ds.Tables(0).AcceptChanges()
            Return ds.Tables(0)
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' Returns the whole DataSet for a grid with related tables. It returns Nothing after a caught
    ''' exception, since ds is then the empty set from below.
    ''' </summary>
    Friend Shared Function PopulateGridGrupeKartica() As DataSet
        'dohvatanje GRUPA kartica za grid sa dvije DT
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet = New DataSet("Grupe")
        Dim sError As String = ""

        Try
            ds = ws.DajGrupeKartica(ModConstants.gFirmaGUID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            sError = ex.Message
        End Try

        If Not String.IsNullOrEmpty(sError) Then
            WarningMessage(sError)
        End If

        If ds.Tables.Count > 0 Then
            Return ds
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' The caller passes the three tables of the group. mkgID and mkgNaziv must be set first,
    ''' because they become the header row. The result is the service's integer, or -1 when an
    ''' exception was caught.
    ''' </summary>
    Friend Function SnimiGrupu(ByVal isNew As Boolean, ByVal prvaDT As DataTable, ByVal drugaDT As DataTable, ByVal popustiDT As DataTable) As Integer
        'snimanje nove ili postojece GRUPE kartice
        Dim snimiRez As Integer = -1
        Dim WS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        WS.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        'prvu DT napunimo info koji nedostaju
        Dim ddr As DataRow = prvaDT.NewRow
        ' prvaDT must already have MKG_ID and MKG_NAZIV columns, and it receives exactly one new
        ' row here, added before the table joins the DataSet.
        ddr("MKG_ID") = mkgID
        ddr("MKG_NAZIV") = mkgNaziv
        prvaDT.Rows.Add(ddr)

        'sastavimo DS i posaljemo na snimanje
        Dim dsSnimi As New DataSet("Grupa")
        ' DataTables.Add throws if a table already belongs to another DataSet or if two tables
        ' share a name. The caller's three tables must therefore be free and uniquely named. Such
        ' a failure happens before the Try and is not caught here.
        dsSnimi.Tables.Add(prvaDT)
        dsSnimi.Tables.Add(drugaDT)
        dsSnimi.Tables.Add(popustiDT)
        Try
            snimiRez = WS.SnimiGrupuKarticu(ModConstants.gFirmaGUID, dsSnimi, isNew, sError)
            WS.Close()

            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            WS.Abort()
            snimiRez = -1
            GlobalServiceMessage("classEvsazaCardGrupe-Snimi", ex.ToString)
        End Try

        ' This runs both after success and after a caught exception.
        dsSnimi.Dispose()
        Return snimiRez

    End Function

    ''' <summary>
    ''' Returns True only when the service replies with an empty string and nothing throws. Every
    ''' refusal returns False.
    ''' </summary>
    Friend Shared Function BrisiGrupu(ByVal grupaID As Integer) As Boolean
        'brisanje GRUPA preko WS-a. Moguce je brisanje samo neiskoristenih GRUPA
        Dim iret As Boolean = True

        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            sError = ws.BrisiGrupuKartica(ModConstants.gFirmaGUID, grupaID)
            ws.Close()

            If Not String.IsNullOrEmpty(sError) Then
                iret = False
                ' A reply starting with "ERROR" is shown unchanged as an error.
                If sError.StartsWith("ERROR") = True Then
                    ErrorMessage(sError)
                Else
                    'u rezultatu nakon ||| su ID-jevi brojeva kartica koji imaju datu GRUPU kartica i iste se ne smiju obrisati
                    'ovdje ih dešifrujemo i ispišemo ih na message
                    Dim slist() As String = sError.Substring(If(sError.IndexOf("|||") >= 0, sError.IndexOf("|||") + 3, 0)).Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
                    Dim i As Integer = 0
                    Dim msg As New System.Text.StringBuilder

                    ' GetLength(0) is the element count of this one-dimensional array.
                    For i = 0 To slist.GetLength(0) - 1
                        ' Every piece must convert with CInt. A non-numeric piece
                        ' throws, and the user then gets the message from the Catch instead of the
                        ' warning.
                        msg.AppendLine(" - " & LR(CInt(slist(i).ToString), -1))
                    Next

                    ' The list is framed by the texts LR returns for 432 and 433.
                    WarningMessage(LR(432, -1) & vbCrLf & msg.ToString & vbCrLf & LR(433, -1))

                End If
            End If
        Catch ex As Exception
            ws.Abort()
            iret = False
            GlobalServiceMessage("classEvsazaCardGrupe-Brisi", ex.ToString)
        End Try

        Return iret

    End Function

#Region "IDisposable, Dispose New class member"
    Private disposedValue As Boolean

    ''' <summary>
    ''' Nothing is released here; the method only records that it has run.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                'ovdje se mogu disposati sve grupe data set-ovi
            End If
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class

Public Class classEvsazaCardAkcije
    ''' <summary>
    ''' Sends the whole table with the new flag set to True. It returns the service's integer, or -1
    ''' when an exception was caught.
    ''' </summary>
    Friend Function SnimiNoveAkcije(ByVal dtSnimi As DataTable) As Integer
        'snimanje nove akcije
        Dim snimiRez As Integer = -1
        Dim WS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        WS.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            snimiRez = WS.SnimiSpecijalneAkcije(ModConstants.gFirmaGUID, dtSnimi, True, sError)
            WS.Close()

            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            WS.Abort()
            snimiRez = -1
            GlobalServiceMessage("classEvsazaCardAkcije-SnimiNova", ex.ToString)
        End Try

        Return snimiRez
    End Function
    Friend Function SnimiIzmjenuAkcije(ByVal dRow As DataRow) As Integer
        'snimanje izmjene akcije
        Dim snimiRez As Integer = -1
        Dim WS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        WS.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            ' A single changed row goes through Drow_DT and is sent with the new flag set to
            ' False.
            snimiRez = WS.SnimiSpecijalneAkcije(ModConstants.gFirmaGUID, Drow_DT(dRow, False), False, sError)
            WS.Close()

            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            WS.Abort()
            snimiRez = -1
            GlobalServiceMessage("classEvsazaCardAkcije-SnimiIzmjena", ex.ToString)
        End Try

        Return snimiRez
    End Function
    Friend Shared Function PopulateGridAkcije() As DataTable
        'dohvatanje specijalnih akcija za grid
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet = New DataSet("Grupe")
        Dim sError As String = ""

        Try
            ds = ws.DajSpecijalneAkcije(ModConstants.gFirmaGUID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            sError = ex.Message
        End Try

        If Not String.IsNullOrEmpty(sError) Then
            WarningMessage(sError)
        End If

        ' The returned table must have PRODAVNICA and GRUPAARTIKALA columns. Both cache tables
        ' must be loaded.
        If ds.Tables.Count > 0 Then
            'DT-ova vraca UI ID-jeve, a ne šifre. Zbog bržeg performansa GRIDa je dodano polje PRODAVNICA i GRUPAARTIKALA u koji
            'trpamo Nazive iz Cache-ova.
            Dim i As Integer
            Dim skladRow As DataRow
            Dim grupaArtikalaRow As DataRow

            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows.Find needs a primary key on each cache table. When no row matches, the name
                ' column keeps whatever value the service returned.
                skladRow = classSklad.cacheSklad.Rows.Find(ds.Tables(0).Rows(i).Item("MKD_PRODAVNICA"))
                If Not skladRow Is Nothing Then
                    ds.Tables(0).Rows(i).Item("PRODAVNICA") = skladRow("SKL_NAZIV")
                End If

                grupaArtikalaRow = classArtikliKategorije.cacheGrupeArtikala.Rows.Find(ds.Tables(0).Rows(i).Item("MKD_GRUPAARTIKALA"))
                If Not grupaArtikalaRow Is Nothing Then
                    ds.Tables(0).Rows(i).Item("GRUPAARTIKALA") = grupaArtikalaRow("AGP_NAZIV")
                End If
            Next
            ' This marks the rows Unchanged, so the looked-up names do not count as pending edits
            ' in the grid.
            ds.Tables(0).AcceptChanges()
            Return ds.Tables(0)
        Else
            Return Nothing
        End If
    End Function
    ''' <summary>
    ''' The action ID is passed as a string. Any non-empty reply is shown as an error and gives
    ''' False.
    ''' </summary>
    Friend Shared Function BrisiAkciju(ByVal akcijaID As String) As Boolean
        'brisanje AKCIJE preko WS-a.
        Dim iret As Boolean = True

        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            sError = ws.BrisiSpecijalnuAkciju(ModConstants.gFirmaGUID, akcijaID)
            ws.Close()

            If Not String.IsNullOrEmpty(sError) Then
                iret = False
                ErrorMessage(sError)
            End If
        Catch ex As Exception
            ws.Abort()
            iret = False
            GlobalServiceMessage("classEvsazaCardAkcije-Brisi", ex.ToString)
        End Try

        Return iret
    End Function
End Class
