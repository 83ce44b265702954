Imports System.ServiceModel

''' <summary>
''' Panel kontrolne ploce (DashboardForm): promet i saldo izabranih konta po mjesecima
''' (CloudDashboard Dashboard_KontaMjeseci) za zadnjih n mjeseci. Nacin: 1 prvi panel, 2 svaki
''' sljedeci (DashboardForm).
''' </summary>
Public Class ucKontaMjeseci

    Private myNacin As Short

    Public Sub New(ByVal Nacin As Short)
        InitializeComponent()
        myNacin = Nacin
    End Sub

    Private Sub ucKontaMjeseci_Load(sender As Object, e As EventArgs) Handles Me.Load
        GView.OptionsView.ShowViewCaption = True
        GView.ViewCaption = "Konta po mjesecima"
        seMjeseci.EditValue = 12
        PopulateKonta()
    End Sub

    ''' <summary>Loads the accounts given (comma-separated codes) for the last months given.</summary>
    Friend Sub PopulateKonta()
        If gOnlineOffLine <> OnlineOffLine.OnLine Then Exit Sub
        Dim poruka As String = String.Empty
        Try
            Dim xws As New CloudDashboard.CloudDashboardClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDashboard"))
            Dim ds As DataSet = xws.Dashboard_KontaMjeseci(gFirmaGUID, txtKonta.Text.Trim, CInt(NullToNula(seMjeseci.EditValue)), myNacin, poruka)
            xws.Close()
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
        Catch ex As Exception
            ' The dashboard stays usable without this panel's rows.
        End Try
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateKonta()
    End Sub

End Class
