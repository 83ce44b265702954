' Shows the lines of a consolidated order for one supplier at a time. On load it fetches the
' suppliers on order myNAZID and binds them to a lookup. The show button then fetches the chosen
' supplier's lines into the grid, and the Excel button exports them. Each service call builds a
' fresh client with the auto-login credentials and closes it afterwards. On a service error a
' message is shown and the controls keep their previous content.
Imports System.IO
Imports System.ServiceModel

''' <summary>
''' Pregled zbirne narudzbe myNAZID po dobavljacu: dobavljaci na narudzbi (ZbirneNar_CboDobavljacaNaNarudzbi),
''' pa stavke izabranog dobavljaca (ZbirneNar_PregledPoDobavljacu); izvoz u Excel.
''' </summary>
Public Class NarudzbeDobavWizardPregled
    ''' <summary>
    ''' Read during Load for the title and the supplier query, so it has to be set before the form
    ''' is shown.
    ''' </summary>
    Friend myNAZID As Integer

    Private Sub NarudzbeDobavWizardPregled_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
        Text = Text & " " & myNAZID
        PopulateDobavljaci()
    End Sub

    Private Function Klijent() As CloudRMServisi4.CloudRMServisi4Client
        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Return ws
    End Function

    ''' <summary>Dobavljaci na narudzbi; prva kolona je sifra, druga naziv dobavljaca.</summary>
    Friend Sub PopulateDobavljaci()
        Dim podaci As Byte() = Nothing
        Try
            Dim ws As CloudRMServisi4.CloudRMServisi4Client = Klijent()
            podaci = ws.ZbirneNar_CboDobavljacaNaNarudzbi(gFirmaGUID, myNAZID)
            ws.Close()
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
            Exit Sub
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNar_CboDobavljacaNaNarudzbi", ex.ToString)
            Exit Sub
        End Try
        If podaci Is Nothing Then Exit Sub
        ' The supplier list arrives as a compressed byte array and is unpacked into a DataSet.
        Dim ds As DataSet = UnZip_MS_HDD(New MemoryStream(podaci))
        If ds.Tables.Count = 0 OrElse ds.Tables(0).Columns.Count = 0 Then Exit Sub
        Dim dt As DataTable = ds.Tables(0)
        lueDobavljac.Properties.DataSource = dt
        ' The first column becomes the value and the second the display text. With a single
        ' column, both use column 0.
        lueDobavljac.Properties.ValueMember = dt.Columns(0).ColumnName
        lueDobavljac.Properties.DisplayMember = dt.Columns(If(dt.Columns.Count > 1, 1, 0)).ColumnName
    End Sub

    Friend Sub PopulateGrid()
        Try
            Dim ws As CloudRMServisi4.CloudRMServisi4Client = Klijent()
            Dim ds As DataSet = ws.ZbirneNar_PregledPoDobavljacu(gFirmaGUID, myNAZID, NullToPrazno(lueDobavljac.EditValue))
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                ' Clearing the columns lets the grid rebuild them from the new table's schema, so
                ' columns from an earlier result do not remain.
                gvPregled.Columns.Clear()
                gcPregled.DataSource = ds.Tables(0)
            End If
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNar_PregledPoDobavljacu", ex.ToString)
        End Try
    End Sub

    Private Sub btnPrikazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrikazi.Click
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If gvPregled.RowCount = 0 Then Exit Sub
        ' The file name carries the order number, for example order 57 gives ZbirnaNarudzba_57.
        Export_GV_Excel(gvPregled, "ZbirnaNarudzba_" & myNAZID)
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
