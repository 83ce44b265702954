' Shows, for the supplier in myDobavljac and the store in mySkladPreneseno, the table that the
' CloudRMServisi7 service's Narudzbe_KontrolniSaCentralnimSkladistem returns for a date range, a
' day count, a central store picked in lueCentralno and a mode, and lets the user export it to
' Excel. The caller sets the Friend fields before the form loads, since Load reads them for the
' label and the store lookup. btnPrikazi checks that a central store is chosen, then PopulateGrid
' calls the service, shows any returned message, binds the first table and last invokes
' RepopulateCallback with an empty string.
Imports System.ServiceModel

''' <summary>
''' Kontrola kolicina narudzbe dobavljacu myDobavljac za skladiste mySkladPreneseno u odnosu na centralno
''' skladiste (Narudzbe_KontrolniSaCentralnimSkladistem), za period i broj dana; izvoz u Excel. Nakon
''' svake obrade pozivalac osvjezava stavke narudzbe myZagID kroz RepopulateCallback.
''' </summary>
Public Class KontrolaKolicinaZaNarudzbe
    Friend myDobavljac As String = ""
    Friend myDobavNazivSamoZaFormu As String = ""
    Friend mySkladPreneseno As Short
    Friend myZagID As Integer
    ''' <summary>
    ''' Invoked by each PopulateGrid that gets past the service call, even when no table came back;
    ''' a call that throws exits before it, and when left Nothing nothing is invoked.
    ''' </summary>
    Friend RepopulateCallback As SetNapomeneDelegat

    Private Sub KontrolaKolicinaZaNarudzbe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
        lblDobavljac.Text = myDobavljac & " - " & myDobavNazivSamoZaFormu
        ' The range opens on the last month up to today, e.g. opened on 15 March it spans 15
        ' February to 15 March; only the date parts are sent.
        dtOdDat.DateTime = Now.Date.AddMonths(-1)
        dtDoDat.DateTime = Now.Date
        spnDani.EditValue = 7
        spnNacin.EditValue = 0
        ' Filled with mySkladPreneseno, so that field must be set before the form loads; the
        ' chosen SKL_ID is what goes to the service as the central store.
        lueCentralno.Properties.DataSource = classSklad.PopulateLookupSklad(0, mySkladPreneseno)
        lueCentralno.Properties.DisplayMember = "SKL_NAZIV"
        lueCentralno.Properties.ValueMember = "SKL_ID"
    End Sub

    Friend Sub PopulateGrid()
        Dim sMsg As String = ""
        Dim ds As DataSet = Nothing
        ' The hourglass is cleared on every path: in each catch before leaving, and after the Try
        ' otherwise.
        SetHourGlass(True)
        Try
            Dim ws As New CloudRMServisi7.CloudRMServisi7Client
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
            ' Empty editors go to the service as 0 through NullToNula; sMsg is checked after the
            ' call.
            ds = ws.Narudzbe_KontrolniSaCentralnimSkladistem(gFirmaGUID, mySkladPreneseno, myDobavljac, dtOdDat.DateTime.Date, dtDoDat.DateTime.Date,
                                                             CInt(NullToNula(spnDani.EditValue)), CShort(NullToNula(lueCentralno.EditValue)), CShort(NullToNula(spnNacin.EditValue)), sMsg)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Narudzbe_KontrolniSaCentralnimSkladistem", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A message is only a warning: a returned table is still bound below.
        If NullToPrazno(sMsg) <> "" Then WarningMessage(sMsg)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            ' Columns are cleared so the grid builds them from the new table instead of keeping
            ' those of an earlier result.
            gvKontrola.Columns.Clear()
            gcKontrola.DataSource = ds.Tables(0)
        End If
        If RepopulateCallback IsNot Nothing Then RepopulateCallback.Invoke("")
    End Sub

    Private Sub btnPrikazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrikazi.Click
        ' Only the central store is required; dates, day count and mode are sent as they stand.
        If lueCentralno.EditValue Is Nothing Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ' An empty grid produces no export.
        If gvKontrola.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvKontrola, "KontrolaKolicina")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
