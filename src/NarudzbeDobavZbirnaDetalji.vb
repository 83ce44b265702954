' Shows one item of a consolidated order broken down per store and lets the user save or reject
' it. PopulateGrid loads dsDetalji from the CloudRMServisi4 service and binds its first table to
' the grid. Save sends that dataset back together with the chosen warehouse. Reject, after the
' user confirms, rejects the whole quantity. On success, each action reports quantities through
' SifraCallback and closes the form. The caller must fill the Friend fields before the form loads,
' because Load reads them.
Imports System.ServiceModel

''' <summary>
''' Detalji jedne stavke (myNASID, sifra mySifra) zbirne narudzbe myNAZID po prodavnicama
''' (ZbirneNar_DetaljiStavke): izmjene se snimaju (ZbirneNar_DetaljiStavke_Snimi) za izabrano dolazno
''' skladiste, Odbij sve odbija svu kolicinu stavke (ZbirneNar_OdbijSvuKolicinuJedneStavke). Arhivska
''' narudzba se samo gleda. Nove kolicine idu pozivaocu kroz SifraCallback.
''' </summary>
Public Class NarudzbeDobavZbirnaDetalji
    Friend myNASID As Integer
    Friend myNAZID As Integer
    Friend mySifra As String = ""
    Friend myNazivArtikla As String = ""
    Friend myKolicina As Decimal
    Friend myNaruciti As Decimal
    Friend myZaPrenos As Decimal
    Friend myZaostaci As Decimal
    Friend myOdbijeno As Decimal
    ''' <summary>
    ''' Optional. Both actions pass the for-transfer, rejected and outstanding amounts, then the
    ''' item id, in that order.
    ''' </summary>
    Friend SifraCallback As TriDecimalaIntegerDelegat

    ''' <summary>
    ''' Set only in the constructor, so archive mode cannot change while the form is open.
    ''' </summary>
    Private ReadOnly isArhivska As Boolean
    ''' <summary>
    ''' The grid binds to this dataset's first table, so grid edits land here, and Save sends this
    ''' same object. It stays Nothing if the fetch failed, which blocks Save.
    ''' </summary>
    Friend dsDetalji As DataSet

    Public Sub New(ByVal isArhivska As Boolean)
        InitializeComponent()
        Me.isArhivska = isArhivska
    End Sub

    Private Sub NarudzbeDobavZbirnaDetalji_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        lblArtikal.Text = mySifra & " - " & myNazivArtikla
        ' Shows the five quantities in the order of the fields above, separated by two spaces.
        lblKolicine.Text = String.Format("{0}  {1}  {2}  {3}  {4}", FMDec(myKolicina), FMDec(myNaruciti), FMDec(myZaPrenos), FMDec(myZaostaci), FMDec(myOdbijeno))
        lueSkladiste.Properties.DataSource = classSklad.PopulateLookupSklad(0, -1)
        lueSkladiste.Properties.DisplayMember = "SKL_NAZIV"
        lueSkladiste.Properties.ValueMember = "SKL_ID"
        btnSnimi.Enabled = Not isArhivska
        btnOdbij.Enabled = Not isArhivska
        gvDetalji.OptionsBehavior.Editable = Not isArhivska
        PopulateGrid()
    End Sub

    ''' <summary>
    ''' Builds a new client for each call, using the auto-login credentials and the configured
    ''' endpoint. Each caller closes it after its single request.
    ''' </summary>
    Private Function Klijent() As CloudRMServisi4.CloudRMServisi4Client
        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Return ws
    End Function

    Friend Sub PopulateGrid()
        Try
            Dim ws As CloudRMServisi4.CloudRMServisi4Client = Klijent()
            dsDetalji = ws.ZbirneNar_DetaljiStavke(gFirmaGUID, myNAZID, myNASID, mySifra)
            ws.Close()
            ' Binds only when at least one table came back; otherwise the grid keeps its previous
            ' source.
            If dsDetalji IsNot Nothing AndAlso dsDetalji.Tables.Count > 0 Then gcDetalji.DataSource = dsDetalji.Tables(0)
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNar_DetaljiStavke", ex.ToString)
        End Try
    End Sub

    Private Sub btnSnimi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSnimi.Click
        ' Refuses to save before data is loaded or a warehouse is picked.
        If dsDetalji Is Nothing OrElse lueSkladiste.EditValue Is Nothing Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim ok As Boolean
        Try
            Dim ws As CloudRMServisi4.CloudRMServisi4Client = Klijent()
            ' The lookup's SKL_ID value is narrowed with CShort, so it must fit a Short.
            ok = ws.ZbirneNar_DetaljiStavke_Snimi(gFirmaGUID, dsDetalji, myNASID, CShort(lueSkladiste.EditValue))
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNar_DetaljiStavke_Snimi", ex.ToString)
            Exit Sub
        End Try
        If Not ok Then Exit Sub
        ' Passes the quantities as they were when the form opened; nothing in this form recomputes
        ' them from the grid edits.
        If SifraCallback IsNot Nothing Then SifraCallback.Invoke(myZaPrenos, myOdbijeno, myZaostaci, myNASID)
        Me.Close()
    End Sub

    Private Sub btnOdbij_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOdbij.Click
        ShowYesNo(mySifra & " - " & myNazivArtikla, "?", "", True)
        ' ShowYesNo reports the answer through gYesNo; any answer except YES cancels.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim ok As Boolean
        Try
            Dim ws As CloudRMServisi4.CloudRMServisi4Client = Klijent()
            ok = ws.ZbirneNar_OdbijSvuKolicinuJedneStavke(gFirmaGUID, myNAZID, myNASID, mySifra)
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNar_OdbijSvuKolicinuJedneStavke", ex.ToString)
            Exit Sub
        End Try
        ' A false result leaves the form open. On success, for example, rejected 2 and outstanding
        ' 5 are reported as rejected 7 and outstanding 0, while the transfer amount is unchanged.
        If Not ok Then Exit Sub
        ' Ono sto je ostalo za naruciti postaje odbijeno.
        If SifraCallback IsNot Nothing Then SifraCallback.Invoke(myZaPrenos, myOdbijeno + myZaostaci, 0D, myNASID)
        Me.Close()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        ' Closes without calling SifraCallback.
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
