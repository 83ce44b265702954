' Records Eurostat amounts (a date and an amount) for lease contracts through the CloudReal
' service. PopulateUgovori loads the contract grid and then calls PopulateEurostat, which shows
' the amounts of the focused contract, whose ID is its first column. Moving the focus reloads
' those amounts. Snimi sends the date and amount for the focused contract together with the
' Primijeni flag and the comma-joined IDs of all selected contracts, then reloads the amounts;
' each call uses a fresh client from Klijent.
Imports System.ServiceModel

''' <summary>
''' Eurostat (indeksacija) ugovora o zakupu: ugovori kroz Eurostat_PopulateUgovori, eurostat stavke
''' izabranog ugovora kroz Eurostat_PopulateEurostat, nova stavka (datum, iznos) kroz EuroStat_Snimi
''' za izabrani ugovor; sa "Primijeni" servis dobija i niz ID-jeva svih oznacenih ugovora (NizID).
''' Prva kolona ugovora je ID ugovora.
''' </summary>
Public Class RealEurostatForm

    Private Function Klijent() As CloudRealEstate.CloudRealClient
        Dim xws As New CloudRealEstate.CloudRealClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Return xws
    End Function

    Private Sub RealEurostatForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnSnimi.Text = LR(162, 0)
        btnIzlaz.Text = LR(56, 1)
        ' Multi-select lets several contracts be marked so that Snimi can pass all their IDs in
        ' one call.
        GVUgovori.OptionsSelection.MultiSelect = True
        ' Defaults for a new entry: today's date and an amount of 0.
        deDatum.EditValue = Now.Date
        seIznos.EditValue = 0
        PopulateUgovori()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateUgovori()
        Dim sMessage As String = ""
        Dim ds As DataSet
        Try
            Dim xws = Klijent()
            ds = xws.Eurostat_PopulateUgovori(gFirmaGUID, gLanguage, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealEurostatForm-PopulateUgovori", ex.ToString)
            Exit Sub
        End Try
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GCUgovori.DataSource = ds.Tables(0)
        ' Refreshes the amounts for whichever contract is focused after the reload.
        PopulateEurostat()
    End Sub

    Private Function UgovorID() As Integer
        Dim Red As DataRow = GVUgovori.GetFocusedDataRow
        If Red Is Nothing Then Return 0
        ' Gives 0 when no row is focused or the first column is null; callers treat 0 as no
        ' contract.
        Return CInt(NullToNula(Red(0)))
    End Function

    Friend Sub PopulateEurostat()
        Dim ID As Integer = UgovorID()
        ' With no contract, the amounts grid is cleared and no call is made.
        If ID = 0 Then
            GControl.DataSource = Nothing
            Exit Sub
        End If
        Dim sMessage As String = ""
        Dim ds As DataSet
        Try
            Dim xws = Klijent()
            ds = xws.Eurostat_PopulateEurostat(gFirmaGUID, ID, sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealEurostatForm-PopulateEurostat", ex.ToString)
            Exit Sub
        End Try
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
    End Sub

    Friend Function Snimi() As Integer
        Dim ID As Integer = UgovorID()
        ' Nothing is saved without a focused contract and a date, and 0 is returned.
        If ID = 0 OrElse deDatum.EditValue Is Nothing Then Return 0
        Dim Niz As New List(Of String)
        ' Negative handles are group rows, which have no data row, so they are skipped; for
        ' example, selected contracts 5 and 9 give "5,9", and the list is sent whether or not
        ' chkPrimjeni is checked.
        For Each h As Integer In GVUgovori.GetSelectedRows
            If h >= 0 Then Niz.Add(NullToPrazno(GVUgovori.GetDataRow(h)(0)))
        Next
        Dim sMessage As String = ""
        Dim rez As Integer
        Try
            Dim xws = Klijent()
            rez = xws.EuroStat_Snimi(gFirmaGUID, ID, CDate(deDatum.EditValue), NullToNula(seIznos.EditValue), chkPrimjeni.Checked, String.Join(",", Niz), sMessage)
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealEurostatForm-Snimi", ex.ToString)
            Return 0
        End Try
        If sMessage <> "" Then
            WarningMessage(sMessage)
            ' On a service warning the amounts are not reloaded and 0 is returned.
            Return 0
        End If
        Sviraj("STAVKA")
        PopulateEurostat()
        ' Returns the service's result; the button handler ignores it.
        Return rez
    End Function

    Private Sub GVUgovori_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVUgovori.FocusedRowChanged
        PopulateEurostat()
    End Sub

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        Snimi()
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateUgovori()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub
End Class
