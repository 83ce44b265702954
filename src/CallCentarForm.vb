' Keeps a company's call log through the CloudAlati service, giving every request its own client
' from Klijent that is closed after a successful call and aborted if the call throws, with the
' error passed to GlobalServiceMessage. The grid shows the calls of the year in seGodina. Focusing
' a row copies its fields into the editors and sets myID, which Snimi sends to the service and
' btnBrisi deletes. After a save or a delete the grid is reloaded, and PrikaziRed refills the
' editors from the row that then has focus. The partner balance is fetched separately each time
' the partner is shown or picked.
Imports System.ServiceModel

''' <summary>
''' Call centar (CloudAlati): pozivi za godinu (CallCentar_PopulateGrid); poziv se unosi s
''' partnerom (i njegovim saldom, CallCentar_PartnerSaldo), vrstom, napomenom (ranije napomene iz
''' CallCentar_PopulateMRUNapomene), opisom i oznakom zavrseno, snima (CallCentar_Snimi) i brise
''' (CallCentar_Brisi).
''' </summary>
Public Class CallCentarForm

    ''' <summary>
    ''' ID of the call shown in the editors; Ocisti resets it to 0, and btnBrisi does nothing while
    ''' it is 0.
    ''' </summary>
    Private myID As Integer = 0

    ''' <summary>
    ''' Builds a fresh client with the auto-login credentials and the endpoint from
    ''' Get_BL_Service_URI; each caller must Close it on success or Abort it in its Catch.
    ''' </summary>
    Private Function Klijent() As CloudAlati.CloudAlatiClient
        Dim ws As New CloudAlati.CloudAlatiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Return ws
    End Function

    ''' <summary>The value of a column of the row, whatever case the service names it in; "" if absent.</summary>
    Private Shared Function Polje(ByVal red As DataRow, ByVal ime As String) As Object
        ' A missing row is treated like a missing column, so callers get "" rather than an
        ' exception.
        If red Is Nothing OrElse Not red.Table.Columns.Contains(ime) Then Return ""
        Return red(ime)
    End Function

    Private Sub CallCentarForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        seGodina.EditValue = Year(Today)
        PopulateMRU()
        ' Uses the same year just put into seGodina, so the grid and the spin editor agree on
        ' start.
        PopulateGrid(Year(Today))
        SetHourGlass(False)
    End Sub

    Private Sub PopulateMRU()
        Dim ws = Klijent()
        Try
            Dim ds As DataSet = ws.CallCentar_PopulateMRUNapomene(gFirmaGUID)
            ws.Close()
            ' The list is cleared only after the service has answered, so a failing call keeps the
            ' earlier items.
            cboNapomena.Properties.Items.Clear()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                For Each r As DataRow In ds.Tables(0).Rows
                    ' Only the first column of each returned row is used as a suggestion.
                    cboNapomena.Properties.Items.Add(NullToPrazno(r(0)))
                Next
            End If
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CallCentarForm-PopulateMRU", ex.ToString)
        End Try
    End Sub

    ''' <summary>Loads the calls of year Godina into the grid.</summary>
    Friend Function PopulateGrid(ByVal Godina As Integer) As DataTable
        Dim ws = Klijent()
        Dim dt As DataTable = Nothing
        Try
            Dim ds As DataSet = ws.CallCentar_PopulateGrid(gFirmaGUID, Godina)
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CallCentarForm-PopulateGrid", ex.ToString)
        End Try
        ' dt stays Nothing when the call fails or returns no table, so the grid is emptied rather
        ' than left showing the previous year.
        GControl.DataSource = dt
        btnBrisi.Enabled = (GView.RowCount > 0)
        ' With no rows this reaches Ocisti, which also sets myID back to 0.
        PrikaziRed()
        Return dt
    End Function

    Private Sub PrikaziRed()
        Dim red As DataRow = GView.GetFocusedDataRow
        If red Is Nothing Then
            Ocisti()
            Exit Sub
        End If
        myID = CInt(NullToNula(Polje(red, "ID")))
        txtPartner.Text = NullToPrazno(Polje(red, "Partner"))
        ' The partner name is not read from the row; only PartnerCallBack fills this label.
        lblPartnerNaziv.Text = ""
        txtVrsta.Text = NullToPrazno(Polje(red, "Vrsta"))
        cboNapomena.Text = NullToPrazno(Polje(red, "Napomena"))
        meOpis.Text = NullToPrazno(Polje(red, "Opis"))
        ' Any non-zero Zavrseno counts as finished; Snimi sends it back as 1 or 0.
        ceZavrseno.Checked = (CInt(NullToNula(Polje(red, "Zavrseno"))) <> 0)
        PrikaziSaldo()
    End Sub

    Private Sub Ocisti()
        myID = 0
        txtPartner.Text = ""
        lblPartnerNaziv.Text = ""
        lblSaldo.Text = ""
        txtVrsta.Text = ""
        cboNapomena.Text = ""
        meOpis.Text = ""
        ceZavrseno.Checked = False
    End Sub

    Private Sub PrikaziSaldo()
        lblSaldo.Text = ""
        ' Without a partner no service call is made and the balance stays blank.
        If txtPartner.Text = "" Then Exit Sub
        Dim ws = Klijent()
        Try
            Dim saldo As Decimal = ws.CallCentar_PartnerSaldo(gFirmaGUID, txtPartner.Text)
            ws.Close()
            ' If the call throws, the label stays empty because it was cleared above.
            lblSaldo.Text = "Saldo: " & FMDec(saldo, 2)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CallCentarForm-PartnerSaldo", ex.ToString)
        End Try
    End Sub

    Private Sub GView_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        PrikaziRed()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid(CInt(seGodina.EditValue))
    End Sub

    Private Sub btnPartner_Click(sender As Object, e As EventArgs) Handles btnPartner.Click
        Dim f = New PartneriForm(1)
        ' A partner text starting with "-" opens the picker in VrstaPozivaEnum.Naziv mode.
        If txtPartner.Text.StartsWith("-") Then f.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
        f.SetPartnerCallBack = AddressOf PartnerCallBack
        f.PosiljalacVrijednost = txtPartner.Text
        f.ShowDialog(Me)
    End Sub

    Private Sub PartnerCallBack(ByVal Sifra As String, ByVal Naziv As String)
        txtPartner.Text = Sifra
        lblPartnerNaziv.Text = Naziv
        PrikaziSaldo()
    End Sub

    Private Sub btnNovi_Click(sender As Object, e As EventArgs) Handles btnNovi.Click
        ' Only the editors are cleared, and grid focus is unchanged, so the next Snimi sends myID
        ' 0.
        Ocisti()
        txtPartner.Focus()
    End Sub

    ''' <summary>Saves the fields as a new call (myID 0) or over the focused one; returns the call's ID.</summary>
    Friend Function Snimi() As Integer
        ' Returns 0 like a failed call, so btnSnimi plays no sound.
        If txtPartner.Text = "" Then
            WarningMessage(LR(176, -1) & vbNewLine & " - " & lblPartner.Text)
            Return 0
        End If
        Dim ws = Klijent()
        Dim id As Integer = 0
        Try
            id = ws.CallCentar_Snimi(gFirmaGUID, myID, txtPartner.Text, txtVrsta.Text, cboNapomena.Text, meOpis.Text, If(ceZavrseno.Checked, 1, 0))
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CallCentarForm-Snimi", ex.ToString)
            Return 0
        End Try
        ' Reloading runs PrikaziRed for whichever row the grid focuses; the saved call is then
        ' located by ID, and setting the handle fires FocusedRowChanged again. If no loaded row
        ' has that ID, the editors show the row the grid chose.
        PopulateGrid(CInt(seGodina.EditValue))
        Dim h As Integer = GView.LocateByValue(0, "ID", id)
        If h >= 0 Then GView.FocusedRowHandle = h
        Return id
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() <> 0 Then Sviraj("SNIMI")
    End Sub

    Private Sub btnBrisi_Click(sender As Object, e As EventArgs) Handles btnBrisi.Click
        If myID = 0 Then Exit Sub
        ShowYesNo(LR(2362, -1) & " " & txtPartner.Text, "", LR(21, -1), False)
        ' gYesNo is the global answer that ShowYesNo leaves behind.
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim ws = Klijent()
        Try
            Dim rez As String = ws.CallCentar_Brisi(gFirmaGUID, myID)
            ws.Close()
            ' A non-empty string from the service is shown as a warning, and the grid is still
            ' reloaded.
            If Not String.IsNullOrEmpty(rez) Then WarningMessage(rez)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("CallCentarForm-Brisi", ex.ToString)
        End Try
        ' Reloaded even when the call failed, so the grid reflects what the service now holds.
        PopulateGrid(CInt(seGodina.EditValue))
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
