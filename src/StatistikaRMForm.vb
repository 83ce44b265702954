' Loads a goods-trading statistics dataset from the CloudRM service and shows it in a grid the
' user can group by dragging columns onto its group panel, then exports that grid to Excel. The
' selected index of cboKnjizeno is passed straight to the service as the posting-state argument,
' so the order of the three items added on load is part of the call. Data is fetched only when the
' load button calls PopulateGrid; nothing here reloads the grid after the settings dialog closes.
Imports System.ServiceModel
''' <summary>
''' Statistika robnog poslovanja svih skladista (RM_Statistika): knjizeni, neknjizeni ili svi dokumenti,
''' fakture ili predracuni; grupisanje po kolonama u gridu, izvoz u Excel. Postavke otvara StatistikaRMPostavke.
''' </summary>
Public Class StatistikaRMForm

    Private Sub StatistikaRMForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Resursi()
        ' Clearing first keeps the index-to-state mapping at exactly 0, 1 and 2, whatever items
        ' the designer left in the list.
        cboKnjizeno.Properties.Items.Clear()
        cboKnjizeno.Properties.Items.Add("Neknjizeni")
        cboKnjizeno.Properties.Items.Add("Knjizeni")
        cboKnjizeno.Properties.Items.Add(LR(997, -1))
        ' Index 1 makes posted documents the default filter when the form opens.
        cboKnjizeno.SelectedIndex = 1
        gvStatistika.OptionsView.ShowGroupPanel = True
        SetHourGlass(False)
    End Sub

    Private Sub Resursi()
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
    End Sub

    ''' <summary>Ucitava statistiku za izabrano stanje knjizenja (0 ne, 1 da, 2 svi), za sve vrste skladista.</summary>
    Friend Sub PopulateGrid()
        Dim sMessage As String = ""
        Dim ds As DataSet = Nothing
        SetHourGlass(True)
        Try
            Dim ws As New CloudRM.CloudRMClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            ' SelectedIndex becomes the Short state argument (for example "Knjizeni" is 1), and
            ' sMessage is read afterwards as the service's own message.
            ds = ws.RM_Statistika(gFirmaGUID, gLanguage, CShort(cboKnjizeno.SelectedIndex), chkPredracuni.Checked, -1, sMessage)
            ws.Close()
        Catch ex As System.Net.WebException
            SetHourGlass(False)
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            SetHourGlass(False)
            GlobalServiceMessage("RM_Statistika", ex.ToString)
            Exit Sub
        End Try
        SetHourGlass(False)
        ' A service message means the grid keeps its previous contents.
        If sMessage <> "" Then
            WarningMessage(sMessage)
            Exit Sub
        End If
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            ' Columns are cleared so the view rebuilds them from the new table's schema instead of
            ' keeping those of an earlier result.
            gvStatistika.Columns.Clear()
            gcStatistika.DataSource = ds.Tables(0)
        End If
    End Sub

    Private Sub btnUcitaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUcitaj.Click
        PopulateGrid()
    End Sub

    Private Sub btnPostavke_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPostavke.Click
        Dim f As New StatistikaRMPostavke
        f.ShowDialog(Me)
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        ' An empty grid produces no file.
        If gvStatistika.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvStatistika, "Statistika")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
