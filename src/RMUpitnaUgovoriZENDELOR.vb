' Form that reports how customer or supplier contracts were carried out over a period. On load it
' defaults the period to the start of the year through today, selects every warehouse of type myVS
' and loads the contract list. A query needs at least one selected contract and one selected
' warehouse. It sends their comma-joined IDs along with the group text, dates, open-only flag, VI,
' party side and price kind. The returned table replaces the grid, which can then be exported to
' Excel.
Imports System.ServiceModel

''' <summary>
''' Realizacija ugovora kupaca i dobavljaca za period (Ugovori_ZENDELOR_Report): izbor ugovora
''' (UgovoriKupacaDobav_MRU) i skladista vrste myVS; VI = 1 daje pregled po kontima. Izvoz u Excel.
''' </summary>
Public Class RMUpitnaUgovoriZENDELOR
    ''' <summary>
    ''' Never assigned here, so it must be set before the form loads. It selects which warehouses
    ''' are listed.
    ''' </summary>
    Friend myVS As VrsteSkladista
    ''' <summary>
    ''' Sent unchanged with every query. It defaults to 0 unless the caller sets it.
    ''' </summary>
    Friend VI As Short = 0

    Private Sub RMUpitnaUgovoriZENDELOR_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        ' Opened on 17 March, this gives 1 January to 17 March.
        dtOdDat.DateTime = New Date(Now.Year, 1, 1)
        dtDoDat.DateTime = Now.Date
        gcSkladista.DataSource = classSklad.PopulateGridSklad(True, myVS)
        gvSkladista.SelectAll()
        ' The contracts load after the warehouses. If loading fails, a message is shown, the grid
        ' stays empty and the form still opens.
        PopulateUgovori()
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        lblOdDat.Text = LR(608)
        lblDoDat.Text = LR(609)
        cboKupDob.Properties.Items.Clear()
        cboKupDob.Properties.Items.Add(LR(495))
        cboKupDob.Properties.Items.Add(LR(497))
        ' The selected index (0 or 1) is sent as the party side.
        cboKupDob.SelectedIndex = 0
        cboVrstaCijene.Properties.Items.Clear()
        cboVrstaCijene.Properties.Items.Add("NC")
        cboVrstaCijene.Properties.Items.Add("VPC")
        cboVrstaCijene.Properties.Items.Add("MPC")
        ' The index 0 to 2 of NC, VPC and MPC is sent as the price kind, so the order must match
        ' what the service expects.
        cboVrstaCijene.SelectedIndex = 0
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
    End Sub

    ''' <summary>
    ''' Each call gets a fresh client with the shared credentials and endpoint. The caller must
    ''' close it.
    ''' </summary>
    Private Function NoviKlijent3() As CloudRMServisi3.CloudRMServisi3Client
        Dim ws As New CloudRMServisi3.CloudRMServisi3Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))
        Return ws
    End Function

    ''' <summary>Ugovori kupaca i dobavljaca (posljednji korisceni prvi).</summary>
    Friend Sub PopulateUgovori()
        Try
            Dim ws As New CloudRMServisi7.CloudRMServisi7Client
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi7"))
            Dim ds As DataSet = ws.UgovoriKupacaDobav_MRU(gFirmaGUID)
            ws.Close()
            ' A null or empty result leaves the contract grid unbound.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then gcUgovori.DataSource = ds.Tables(0)
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("UgovoriKupacaDobav_MRU", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Comma-joins the given field from each selected row and skips negative handles, which are
    ''' group rows. Two selected contracts give something like "12,15".
    ''' </summary>
    Private Shared Function Oznaceni(ByVal gv As DevExpress.XtraGrid.Views.Grid.GridView, ByVal polje As String) As String
        Dim niz As New List(Of String)
        For Each rh As Integer In gv.GetSelectedRows()
            If rh >= 0 Then niz.Add(NullToPrazno(gv.GetDataRow(rh)(polje)))
        Next
        Return String.Join(",", niz)
    End Function

    ''' <summary>Pregled realizacije za oznacene ugovore i skladista.</summary>
    Friend Sub PopulateGrid()
        Dim nizUgovora As String = Oznaceni(gvUgovori, "UG_ID")
        Dim nizSkladista As String = Oznaceni(gvSkladista, "SKL_ID")
        ' With no contract or no warehouse selected, the query is not sent.
        If nizUgovora = "" OrElse nizSkladista = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim sMessage As String = ""
        Dim ds As DataSet = Nothing
        SetHourGlass(True)
        Try
            Dim ws As CloudRMServisi3.CloudRMServisi3Client = NoviKlijent3()
            ' The group text is trimmed but not checked. An empty string is passed as it is.
            ds = ws.Ugovori_ZENDELOR_Report(gFirmaGUID, nizUgovora, nizSkladista, txtGrupe.Text.Trim, dtOdDat.DateTime.Date, dtDoDat.DateTime.Date,
                                            chkSamoOtvoreni.Checked, VI, CShort(cboKupDob.SelectedIndex), CShort(cboVrstaCijene.SelectedIndex), sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("Ugovori_ZENDELOR_Report", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A non-empty message is a warning and leaves the previous grid in place.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            ' Clearing the columns lets the grid rebuild them for whatever schema this query
            ' returns.
            gvPregled.Columns.Clear()
            gcPregled.DataSource = ds.Tables(0)
        End If
    End Sub

    Private Sub btnUcitaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUcitaj.Click
        If dtOdDat.DateTime > dtDoDat.DateTime Then
            WarningMessage(LR(608) & " > " & LR(609))
            Exit Sub
        End If
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If gvPregled.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvPregled, "Ugovori")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
