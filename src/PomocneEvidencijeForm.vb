' Loads the auxiliary records of one type for a serial number and/or article code from a cloud
' service and shows them in the grid. The Show button, or Enter in either text box, calls Prikazi
' with the hourglass cursor around it, using type 0 until the user changes it.
Imports System.ServiceModel

''' <summary>
''' Pomocne evidencije: zapisi pomocne evidencije (serijski brojevi i ostale evidencije po tipu)
''' za serijski broj i/ili sifru artikla (CloudRMServisi.PopulateGridPomocneEvidencije).
''' </summary>
Public Class PomocneEvidencijeForm

    Private Sub PomocneEvidencijeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        seTip.EditValue = 0
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the records of the given kind for a serial number and/or article code.</summary>
    Friend Function Prikazi(ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short) As DataTable
        ' Each call builds a new client with the auto-login credentials and the endpoint looked up
        ' by service name.
        Dim ws As New CloudRMServisi.CloudRMServisiClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim dt As DataTable = Nothing
        Dim sOdgovor As String = ""
        Try
            dt = ws.PopulateGridPomocneEvidencije(gFirmaGUID, SerBr, Sifra, TipEvidencije, sOdgovor)
            ws.Close()
            ' A non-blank service message is shown as a warning even when rows come back.
            If Not String.IsNullOrWhiteSpace(sOdgovor) Then WarningMessage(sOdgovor)
        Catch ex As Exception
            ' On failure the channel is aborted, dt stays Nothing, and the grid is emptied.
            ws.Abort()
            GlobalServiceMessage("PomocneEvidencijeForm-Prikazi", ex.ToString)
        End Try
        GControl.DataSource = dt
        Return dt
    End Function

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        SetHourGlass(True)
        Prikazi(txtSerBr.Text, txtSifra.Text, CShort(seTip.EditValue))
        SetHourGlass(False)
    End Sub

    Private Sub txt_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSerBr.KeyDown, txtSifra.KeyDown
        ' Enter goes through the button, so the hourglass handling stays in one place.
        If e.KeyCode = Keys.Enter Then btnPrikazi.PerformClick()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
