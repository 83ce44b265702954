' Lets the user maintain the club's card members in an editable grid and look up one member's
' points. Loading runs on a pool thread through classKontakti, which is given this form, and the
' result is bound as dtMain in PopulateGridCallback. Snimi and Novi do nothing until that callback
' has set dtMain. Deletes and points go to the CloudKlubPotrosaca service through clients made by
' Klijent, while saves go through classKontakti.SnimiKontakt.
Imports System.ServiceModel

''' <summary>
''' Korisnici potrosackih kartica (kontakti kluba), izmjenjivi u gridu: lista kroz
''' classKontakti.PopulateGridASYNC (DajKontakte) koja vraca tabelu kroz PopulateGridCallback,
''' snimanje novih i izmijenjenih redova kroz classKontakti.SnimiKontakt, brisanje kroz BrisiKontakt,
''' stanje i pregled bodova izabranog korisnika kroz StanjeBodova i PregledBodova.
''' </summary>
Public Class MALKorisniciKartica
    Private dtMain As DataTable

    ''' <summary>
    ''' A new client for each call, with the shared auto-login credentials and service address; the
    ''' caller closes it.
    ''' </summary>
    Private Function Klijent() As CloudKlubPotrosaca.CloudKlubPotrosacaClient
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Return ws
    End Function

    Private Sub MALKorisniciKartica_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = LR(3317, -1)
        btnNovi.Text = LR(157, 0)
        btnSnimi.Text = LR(162, 0)
        btnBrisi.Text = LR(159, 0)
        btnIzlaz.Text = LR(56, 1)
        lblBodovi.Text = ""
        GView.OptionsBehavior.Editable = True
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the members on a pool thread; the table comes back through PopulateGridCallback.</summary>
    Friend Sub PopulateGrid()
        ' The form is handed over so the result can come back to PopulateGridCallback; this method
        ' returns at once, before the grid is filled.
        Dim Kontakti As New classKontakti(Me)
        System.Threading.ThreadPool.QueueUserWorkItem(Sub(o)
                                                           Kontakti.PopulateGridASYNC()
                                                       End Sub)
    End Sub

    Friend Sub PopulateGridCallback(ByVal myDT As DataTable, ByVal sMessage As String)
        ' The message is shown first; a Nothing table then leaves dtMain and the grid as they
        ' were.
        If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
        If myDT Is Nothing Then Exit Sub
        dtMain = myDT
        GControl.DataSource = dtMain
    End Sub

    Private Sub Novi()
        ' Until the first load arrives dtMain is Nothing and no row can be added.
        If dtMain Is Nothing Then Exit Sub
        dtMain.Rows.Add(dtMain.NewRow)
        GView.FocusedRowHandle = GView.RowCount - 1
    End Sub

    ''' <summary>Snima nove i izmijenjene korisnike; vraca broj snimljenih.</summary>
    Friend Function Snimi() As Integer
        If dtMain Is Nothing Then Return 0
        Dim Kontakti As New classKontakti
        Dim Snimljeno As Integer = 0
        ' Only new and changed rows are taken, in table order.
        For Each Red As DataRow In dtMain.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            ' A negative result stops the loop; earlier rows stay counted as saved.
            If Kontakti.SnimiKontakt(Red.RowState = DataRowState.Added, Red) < 0 Then Exit For
            Snimljeno += 1
        Next
        Kontakti.Dispose()
        If Snimljeno > 0 Then
            Sviraj("STAVKA")
            ' The reload is asynchronous, so the grid shows the edited table until the callback
            ' replaces it.
            PopulateGrid()
        End If
        Return Snimljeno
    End Function

    Friend Function Brisi() As Boolean
        Dim Red As DataRow = GView.GetFocusedDataRow
        If Red Is Nothing Then Return False
        ' A row never saved is only removed locally, without asking.
        If Red.RowState = DataRowState.Added Then
            dtMain.Rows.Remove(Red)
            Return True
        End If
        ShowYesNo(LR(2362, -1) & " " & NullToPrazno(Red("Prezime")) & " " & NullToPrazno(Red("Ime")), "", LR(21, -1), False)
        ' Only NO cancels; any other gYesNo value goes on to delete.
        If gYesNo = ENUM_YES_NO.NO Then Return False
        Dim vrati As String
        Try
            Dim ws = Klijent()
            ' An empty reply means deleted; any other text is shown as the reason and the row is
            ' kept.
            vrati = ws.BrisiKontakt(gFirmaGUID, CInt(Red("KontaktID")))
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("MALKorisniciKartica-Brisi", ex.ToString)
            Return False
        End Try
        If NullToPrazno(vrati) <> "" Then
            WarningMessage(vrati)
            Return False
        End If
        ' The row is removed from dtMain directly, with no reload.
        dtMain.Rows.Remove(Red)
        Return True
    End Function

    ''' <summary>Stanje i promet bodova izabranog korisnika.</summary>
    Friend Sub Bodovi()
        Dim Red As DataRow = GView.GetFocusedDataRow
        ' A row not yet saved has no KontaktID to ask about.
        If Red Is Nothing OrElse Red.RowState = DataRowState.Added Then Exit Sub
        Dim KontaktID As Integer = CInt(Red("KontaktID"))
        Dim Stanje As Decimal
        Dim ds As DataSet
        Try
            Dim ws = Klijent()
            ' Both calls share one client; if either fails, the label and points grid keep their
            ' previous contents.
            Stanje = ws.StanjeBodova(gFirmaGUID, KontaktID)
            ds = ws.PregledBodova(gFirmaGUID, KontaktID)
            ws.Close()
        Catch ex As Exception
            GlobalServiceMessage("MALKorisniciKartica-Bodovi", ex.ToString)
            Exit Sub
        End Try
        ' Shows card number, surname and name, then the balance with two decimals.
        lblBodovi.Text = NullToPrazno(Red("BrojKartice")) & " - " & NullToPrazno(Red("Prezime")) & " " & NullToPrazno(Red("Ime")) & ": " & FMDec(Stanje, 2)
        ' A Nothing or table-less result keeps the previous points grid.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCBodovi.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        Novi()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        Brisi()
    End Sub

    Private Sub btnBodovi_Click(sender As Object, e As EventArgs) Handles btnBodovi.Click
        Bodovi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
