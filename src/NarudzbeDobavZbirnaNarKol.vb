' Shows in a grid the quantities returned by the CloudRMServisi4 web service for the values in
' myNasID and myDobav. A caller must set both fields before the form loads, because Load sets the
' captions and then queries the service once.
Imports System.ServiceModel
Imports DevExpress.XtraEditors

Public Class NarudzbeDobavZbirnaNarKol

    Friend myNasID As Integer
    Friend myDobav As String

    Private Sub NarudzbeDobavZbirnaNarKol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGrid()
    End Sub

    Public Sub New()
        ' ovaj poziv je potreban za Windows Form Designer.
        InitializeComponent()

        ' The decimal places of the quantity and price columns come from gK and gNC; for example,
        ' gK = 3 gives the format "n3".
        colNASX_KOLICINA.DisplayFormat.FormatString = "n" & CInt(gK)
        colNASX_NC.DisplayFormat.FormatString = "n" & CInt(gNC)

    End Sub

    Private Sub Resursi()

        Me.Text = "Pregled - Ukupna naručena količina raspored po prodavnici/skladištu"
        btnIzlaz.Text = LR(56, 0)

        colSKL_NAZIV.Caption = LR(1041, -1)
        colNASX_KOLICINA.Caption = LR(3119, -1)
        colNASX_NC.Caption = LR(1208, -1)

    End Sub

    Private Sub PopulateGrid()

        Dim ds As New DataSet("Narudzba")

        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try

            ' If the call fails, the client is aborted instead of closed, and the error text goes
            ' to GlobalServiceMessage.
            ds = ws.ZbirneNar_PregledNarucenihKolicinaPoProdavnicama(gFirmaGUID, myNasID, myDobav)
            ws.Close()

            ' If the service returns no tables, the grid is cleared.
            If ds.Tables.Count > 0 Then
                GCSta.DataSource = ds.Tables(0)
            Else
                GCSta.DataSource = Nothing
            End If

        Catch EX As Exception
            ws.Abort()
            GlobalServiceMessage("NarudzbeDobavZbirnaNarKol-PopulateGrid", EX.ToString)
        End Try

    End Sub

End Class
