' Shows an article's history from the CloudArtikli service in a grid. A caller may set mySifra
' before showing the form so that Load fills the grid at once. Otherwise the code comes from the
' text box or from ArtikliForm, whose callback fills the box and the name label and then loads the
' journal. Every load goes through Prikazi, which also stores the code in mySifra.
Imports System.ServiceModel

''' <summary>
''' CRM zurnal artikla: sve sto se desavalo s artiklom (CloudArtikli.CRM_Artikal_Journal) za sifru
''' koju pozivalac da (mySifra, npr. iz RMArtikalInfoForm) ili koja se izabere ovdje.
''' </summary>
Public Class CRMArtikalForm

    ''' <summary>
    ''' When left empty, Load shows nothing until a code is typed or picked.
    ''' </summary>
    Friend mySifra As String = ""

    Private Sub CRMArtikalForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnIzlaz.Text = LR(56, 1)
        If mySifra <> "" Then
            txtSifra.Text = mySifra
            Prikazi(mySifra)
        End If
        SetHourGlass(False)
    End Sub

    ''' <summary>Loads the journal of article Sifra into the grid.</summary>
    Friend Function Prikazi(ByVal Sifra As String) As DataTable
        Dim ws As New CloudArtikli.CloudArtikliClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudArtikli"))
        Dim dt As DataTable = Nothing
        Dim sMessage As String = ""
        Try
            ' The service can return a message through sMessage, and it is shown as a warning even
            ' when data also comes back.
            Dim ds As DataSet = ws.CRM_Artikal_Journal(gFirmaGUID, Sifra, gLanguage, sMessage)
            ws.Close()
            If Not String.IsNullOrEmpty(sMessage) Then WarningMessage(sMessage)
            ' A call with no tables, or one that throws, leaves dt as Nothing, so the grid is
            ' cleared.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then dt = ds.Tables(0)
        Catch ex As Exception
            ' Abort rather than Close, because a faulted channel cannot be closed normally.
            ws.Abort()
            GlobalServiceMessage("CRMArtikalForm-Prikazi", ex.ToString)
        End Try
        ' mySifra is updated even when the call failed.
        mySifra = Sifra
        GControl.DataSource = dt
        Return dt
    End Function

    Private Sub IzaberiArtikal()
        Dim f As New ArtikliForm
        f.VrstaPoziva = VrstaPozivaEnum.Sifra
        f.SetArtikalCallBack = AddressOf ArtikalCallBack
        f.PosiljalacVrijednost = txtSifra.Text
        f.ShowDialog(Me)
        f.Close()
    End Sub

    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtSifra.Text = Sifra
        lblNaziv.Text = Naziv
        Prikazi(Sifra)
    End Sub

    Private Sub btnIzaberi_Click(sender As Object, e As EventArgs) Handles btnIzaberi.Click
        IzaberiArtikal()
    End Sub

    Private Sub txtSifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSifra.KeyDown
        If e.KeyCode = Keys.Enter Then btnPrikazi.PerformClick()
    End Sub

    Private Sub btnPrikazi_Click(sender As Object, e As EventArgs) Handles btnPrikazi.Click
        ' An empty code opens the article picker instead of loading.
        If txtSifra.Text = "" Then
            IzaberiArtikal()
        Else
            SetHourGlass(True)
            Prikazi(txtSifra.Text)
            SetHourGlass(False)
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

End Class
