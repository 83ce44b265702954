' Shows how an item's expiry dates moved through the documents of one chosen year, fetched from
' CloudAlati, with Excel export. The year list holds the current year and the nine years before
' it, with the current year selected. On load the grid is filled only when the caller set mySifra;
' otherwise the user types a code and presses Prikazi.
Imports System.ServiceModel

''' <summary>
''' Kretanje rokova trajanja artikla mySifra kroz dokumente jedne godine (ROK_PopulateROKKRetanje); izvoz u Excel.
''' </summary>
Public Class KnjigaRokovaKretanje
    Friend mySifra As String = ""

    Private Sub KnjigaRokovaKretanje_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(15, 0)
        btnExport.Text = "Excel"
        txtSifra.Text = mySifra
        cboGodina.Properties.Items.Clear()
        ' Ten entries, counting down from Now.Year to Now.Year - 9.
        For g As Integer = Now.Year To Now.Year - 9 Step -1
            cboGodina.Properties.Items.Add(CStr(g))
        Next
        cboGodina.SelectedIndex = 0
        If mySifra <> "" Then PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        Try
            Dim ws As New CloudAlati.CloudAlatiClient
            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            ' The year is parsed from the combo's text, and the code is sent trimmed.
            Dim ds As DataSet = ws.ROK_PopulateROKKRetanje(gFirmaGUID, txtSifra.Text.Trim, CInt(cboGodina.Text), gLanguage, 0)
            ws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                ' Clearing the columns makes the grid build them from the new table instead of
                ' keeping those of an earlier load.
                gvKretanje.Columns.Clear()
                gcKretanje.DataSource = ds.Tables(0)
            End If
        Catch ex As System.Net.WebException
            GlobalWebServiceMessage()
        Catch ex As Exception
            GlobalServiceMessage("ROK_PopulateROKKRetanje", ex.ToString)
        End Try
    End Sub

    Private Sub btnPrikazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrikazi.Click
        ' A blank code is ignored without a message.
        If txtSifra.Text.Trim = "" Then Exit Sub
        PopulateGrid()
    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
        If gvKretanje.RowCount = 0 Then Exit Sub
        Export_GV_Excel(gvKretanje, "KretanjeRokova")
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
