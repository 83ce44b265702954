' Lists a company's compensations by year, loads one into the editors when its list row is
' focused, and saves or deletes it through the CloudGK service. myID is the shared state: 0 means
' a new compensation, and any other value is the ID loaded from the list or returned by the last
' save. That value decides whether PopulateRacuni asks for open items and whether Snimi creates or
' overwrites. Each service call opens its own client, closes it after a successful call, and
' reports exceptions through GlobalServiceMessage instead of rethrowing.
Imports System.ServiceModel

''' <summary>
''' Kompenzacije: lista za godinu (Kompenzacije_Grid), otvorene stavke partnera
''' (Kompenzacije_PartnerRacuni), unos i izmjena (Kompenzacije_Load, Kompenzacije_Snimi) i brisanje
''' (Kompenzacije_Brisi). Izabrane stavke partnera idu u kompenzaciju (Niz1 = njihovi ID).
''' </summary>
Public Class GKKompenzacijeForm

    Private myID As Integer

    ''' <summary>
    ''' A new client is built for every call, logged in with the auto-login credentials and pointed
    ''' at the address resolved for CloudGK; each caller closes it.
    ''' </summary>
    Private Function Klijent() As CloudGK.CloudGKClient
        Dim xws As New CloudGK.CloudGKClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Return xws
    End Function

    ''' <summary>
    ''' Returns Nothing both for a missing row and for a column the returned table lacks, so callers
    ''' can read optional columns without checking the schema; a DBNull value is returned unchanged.
    ''' </summary>
    Private Shared Function Polje(ByVal red As DataRow, ByVal kolona As String) As Object
        If red Is Nothing OrElse Not red.Table.Columns.Contains(kolona) Then Return Nothing
        Return red(kolona)
    End Function

    Private Sub GKKompenzacijeForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        seGodina.EditValue = Now.Year
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        ' Multi-select lets several partner items be marked at once, and IzabraneStavke reads
        ' every selected row.
        GVRacuni.OptionsSelection.MultiSelect = True
        PopulateGrid()
    End Sub

    ''' <summary>Loads the year's compensations; year 0 loads all.</summary>
    Friend Sub PopulateGrid()
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            ' NullToNula turns an empty year editor into 0, which requests all years.
            Dim ds As DataSet = xws.Kompenzacije_Grid(gFirmaGUID, CInt(NullToNula(seGodina.EditValue)))
            xws.Close()
            ' When the service returns no table, the list keeps its previous contents.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCLista.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKKompenzacijeForm-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    Private Sub btnUcitaj_Click(sender As Object, e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    ''' <summary>The partner's open items for a new compensation, or the items of the loaded one.</summary>
    Friend Sub PopulateRacuni()
        If txtPartner.Text.Trim = "" Then Exit Sub
        Dim poruka As String = String.Empty
        Try
            Dim xws = Klijent()
            ' The Boolean argument is True only while no compensation is loaded (myID 0). The
            ' service fills poruka, which is shown when not blank.
            Dim ds As DataSet = xws.Kompenzacije_PartnerRacuni(gFirmaGUID, txtPartner.Text.Trim, myID = 0, poruka)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCRacuni.DataSource = ds.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("GKKompenzacijeForm-PopulateRacuni", ex.ToString)
        End Try
    End Sub

    Private Sub btnRacuni_Click(sender As Object, e As EventArgs) Handles btnRacuni.Click
        PopulateRacuni()
    End Sub

    Private Sub GVLista_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVLista.FocusedRowChanged
        Dim red As DataRow = GVLista.GetFocusedDataRow
        ' Rows with no ID column or a null ID give 0 and are ignored, so the editors keep what
        ' they showed.
        Dim id As Integer = CInt(NullToNula(Polje(red, "ID")))
        If id = 0 Then Exit Sub
        Dim poruka As String = String.Empty
        Try
            Dim xws = Klijent()
            Dim ds As DataSet = xws.Kompenzacije_Load(gFirmaGUID, id, poruka)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then WarningMessage(poruka)
            If ds Is Nothing OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Exit Sub
            Dim r As DataRow = ds.Tables(0).Rows(0)
            ' myID changes only after a header row actually came back, so a failed load cannot
            ' make the next save overwrite another record.
            myID = id
            txtPartner.Text = NullToPrazno(Polje(r, "Partner"))
            txtBroj.Text = NullToPrazno(Polje(r, "Broj"))
            ' A null date leaves the date the editor already shows.
            If Polje(r, "Datum") IsNot Nothing AndAlso Not IsDBNull(Polje(r, "Datum")) Then deDatum.EditValue = Polje(r, "Datum")
            seIznos.EditValue = NullToNula(Polje(r, "Iznos"))
            txtNapomena.Text = NullToPrazno(Polje(r, "Napomena"))
            ' When a second table comes back, the compensation's own items replace whatever the
            ' partner grid showed.
            If ds.Tables.Count > 1 Then GCRacuni.DataSource = ds.Tables(1)
        Catch ex As Exception
            GlobalServiceMessage("GKKompenzacijeForm-Load", ex.ToString)
        End Try
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' Resetting myID makes the next Snimi create a record and the next PopulateRacuni ask for
        ' open items.
        myID = 0
        For Each t As DevExpress.XtraEditors.TextEdit In {txtPartner, txtBroj, txtNapomena}
            t.Text = ""
        Next
        seIznos.EditValue = 0D
        deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        GCRacuni.DataSource = Nothing
        txtPartner.Focus()
    End Sub

    ''' <summary>IDs of the selected partner items, comma-joined.</summary>
    Private Function IzabraneStavke() As String
        Dim lista As New List(Of String)
        ' GetSelectedRows gives view row handles, and rows without a data row or an ID column are
        ' skipped; selected items with IDs 12 and 15 give "12,15".
        For Each h As Integer In GVRacuni.GetSelectedRows
            Dim r As DataRow = GVRacuni.GetDataRow(h)
            If r IsNot Nothing AndAlso Polje(r, "ID") IsNot Nothing Then lista.Add(NullToPrazno(r("ID")))
        Next
        Return String.Join(",", lista)
    End Function

    ''' <summary>Saves the fields as a new compensation (ID 0) or over the loaded one; returns the ID.</summary>
    Friend Function Snimi() As Integer
        If txtPartner.Text.Trim = "" Then
            WarningMessage("Unesite partnera.")
            Return 0
        End If
        ' An empty date editor is set to today before CDate converts it.
        If deDatum.Text = "" Then deDatum.EditValue = FMDT(Now, DateFormat.ShortDate)
        Try
            SetHourGlass(True)
            Dim xws = Klijent()
            ' The flag myID = 0 is sent alongside myID itself, and the fifth argument is always an
            ' empty string here.
            Dim id As Integer = xws.Kompenzacije_Snimi(gFirmaGUID, myID, txtPartner.Text.Trim, IzabraneStavke, "", CDec(NullToNula(seIznos.EditValue)),
                                                       txtBroj.Text.Trim, CDate(deDatum.EditValue), myID = 0, txtNapomena.Text)
            xws.Close()
            ' Keeping the returned ID means a second Save updates the record just created instead
            ' of inserting another.
            myID = id
            Return id
        Catch ex As Exception
            GlobalServiceMessage("GKKompenzacijeForm-Snimi", ex.ToString)
            ' Both a missing partner and a failed call return 0, which btnSnimi_Click treats as
            ' not saved.
            Return 0
        Finally
            SetHourGlass(False)
        End Try
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() > 0 Then
            Sviraj("SNIMI")
            PopulateGrid()
        End If
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        ' With no compensation loaded or saved there is nothing to delete.
        If myID = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & txtBroj.Text & "?", "", LR(21, -1), False)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Try
            Dim xws = Klijent()
            xws.Kompenzacije_Brisi(gFirmaGUID, myID)
            xws.Close()
            ' myID is cleared only when the delete call did not throw, but the list is refreshed
            ' either way.
            myID = 0
        Catch ex As Exception
            GlobalServiceMessage("GKKompenzacijeForm-Brisi", ex.ToString)
        End Try
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Close()
    End Sub

End Class
