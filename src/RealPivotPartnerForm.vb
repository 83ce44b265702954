' Shows a partner statistics table from the CloudReal service, either customers or suppliers
' depending on MyPosiljalc, with refresh and print.
Imports System.ServiceModel

''' <summary>
''' Izvjestaj o partnerima zakupa: kupci (MyPosiljalc "Kupci") kroz Statistika_Kup, dobavljaci
''' ("Dobavljaci") kroz Statistika_Dob.
''' </summary>
Public Class RealPivotPartnerForm
    ''' <summary>
    ''' Set by the caller before the form is shown; only "Dobavljaci" selects suppliers and any
    ''' other value gives customers, and the value also becomes the window title.
    ''' </summary>
    Friend MyPosiljalc As String = "Kupci"

    Private Sub RealPivotPartnerForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = MyPosiljalc
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(56, 1)
        PopulateGrid()
        SetHourGlass(False)
    End Sub

    Friend Sub PopulateGrid()
        Dim xws As New CloudRealEstate.CloudRealClient
        xws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        xws.ClientCredentials.UserName.Password = gAutoLoginPassword
        xws.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Dim sMessage As String = ""
        Dim ds As DataSet
        Try
            If MyPosiljalc = "Dobavljaci" Then
                ds = xws.Statistika_Dob(gFirmaGUID, gLanguage, sMessage)
            Else
                ds = xws.Statistika_Kup(gFirmaGUID, gLanguage, sMessage)
            End If
            xws.Close()
        Catch ex As Exception
            GlobalServiceMessage("RealPivotPartnerForm-PopulateGrid", ex.ToString)
            ' When the call fails, the grid keeps its previous table.
            Exit Sub
        End Try
        ' A warning is shown, but any table returned with it is still bound.
        If sMessage <> "" Then WarningMessage(sMessage)
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then GControl.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnOsvjezi_Click(sender As Object, e As EventArgs) Handles btnOsvjezi.Click
        PopulateGrid()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        ' Prints the grid as currently shown, using the form's look and feel.
        PrintajGrid(GControl, Me.LookAndFeel)
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub
End Class
