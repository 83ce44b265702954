Imports System.ServiceModel

''' <summary>
''' Zakljucavanje poslovnih godina firme: godine iz glavne knjige (CloudGK
''' GKGodineZbogZakljucavanja) s oznakom zakljucane godine koja se mijenja u tabeli; Snimi salje
''' godine servisu (CloudSifrarnici2 MojaFirma_SnimiGodine) i osvjezava podatke firme.
''' </summary>
Public Class MojaFirmaGodine

    Private dsGodine As DataSet

    Private Sub MojaFirmaGodine_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnIzlaz.Text = LR(15, 0)
        GVGodine.OptionsBehavior.Editable = True
        PopulateGrid()
    End Sub

    Friend Sub PopulateGrid()
        Try
            SetHourGlass(True)
            Dim xws As New CloudGK.CloudGKClient
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudGK"))
            dsGodine = xws.GKGodineZbogZakljucavanja(gFirmaGUID)
            xws.Close()
            If dsGodine IsNot Nothing AndAlso dsGodine.Tables.Count > 0 Then GCGodine.DataSource = dsGodine.Tables(0)
        Catch ex As Exception
            GlobalServiceMessage("MojaFirmaGodine-PopulateGrid", ex.ToString)
        Finally
            SetHourGlass(False)
        End Try
    End Sub

    ''' <summary>Sends the years with their lock flags; True when the service took them.</summary>
    Friend Function Snimi() As Boolean
        If dsGodine Is Nothing Then Return False
        Try
            SetHourGlass(True)
            Dim xws As New CloudSifrarnici2.CloudSifrarnici2Client
            xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            xws.ClientCredentials.UserName.Password = gAutoLoginPassword
            xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudSifrarnici2"))
            Dim poruka As String = xws.MojaFirma_SnimiGodine(gFirmaGUID, dsGodine, "Poslovne godine: " & GetUser.Ime & " " & GetUser.Prezime)
            xws.Close()
            If Not String.IsNullOrWhiteSpace(poruka) Then
                WarningMessage(poruka)
                Return False
            End If
        Catch ex As Exception
            GlobalServiceMessage("MojaFirmaGodine-Snimi", ex.ToString)
            Return False
        Finally
            SetHourGlass(False)
        End Try
        ' The locked years are read from GetFirma.FirmaGodine, so the firm is read again.
        OsvjeziMojaFirma(gFirmaGUID)
        Return True
    End Function

    Private Sub btnSnimi_Click(sender As Object, e As EventArgs) Handles btnSnimi.Click
        If Snimi() Then
            Sviraj("SNIMI")
            Close()
        End If
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Close()
    End Sub

End Class
