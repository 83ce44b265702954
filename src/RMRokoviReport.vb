' Builds a DevExpress report from Rok_Report service data. The constructor calls the service with
' the filter arguments and copies its "RobnoTablica" table into the report dataset as "DTRokovi".
' It then fills the title, the filter subtitle, the column captions and the footer text. A service
' error or exception ends the constructor early, so the report has no data.
Imports DevExpress.XtraReports.UI
Imports LineWin.modPomocneFunkcije
Imports LineWin.modBindings
Imports LineWin.modMain
Imports LineWin.modConstants

Public Class RMRokoviReport
    ''' <summary>
    ''' Metod 0 shows RokFefo in the subtitle and "FEFO Metoda" as the caption; any other value
    ''' shows the RokKMetod date and "K Metoda".
    ''' </summary>
    Public Sub New(Partner As String, Sifra As String, RokFefo As String, RokKMetod As Date, Metod As Int16)
        InitializeComponent()

        Dim dData As New DataSet("Izvjestaji1")

        Dim RMService As New CloudRMServisi4.CloudRMServisi4Client
        RMService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMService.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The endpoint address is resolved by name at runtime, replacing the configured one,
        ' before the first call.
        RMService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))

        Dim sError As String = ""
        Try
            dData = RMService.Rok_Report(gFirmaGUID, Partner, Sifra, RokFefo, RokKMetod, Metod, sError)
            RMService.Close()
            ' A non-empty sError after the call ends construction after the warning, leaving the
            ' report unbound.
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                Exit Sub
            End If
        Catch ex As Exception
            ' On a faulted channel Close can throw again, so Abort is used instead.
            RMService.Abort()
            GlobalServiceMessage("RMRokoviReport", ex.ToString)
            Exit Sub
        End Try

        Dim sTekstFilter As String

        RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so the table is copied before it is added,
        ' and the copy outlives the Dispose below. The layout binds "DTRokovi", so the copy takes that name.
        RmIzvjestaji1.Tables.Add(dData.Tables("RobnoTablica").Copy)
        RmIzvjestaji1.Tables("RobnoTablica").TableName = "DTRokovi"
        dData.Dispose()

        txtTitle.Text = LR(1663, True).ToUpper
        sTekstFilter = ""
        ' Each non-empty filter adds its caption, a colon and its value, followed by four spaces
        ' as a separator.
        If NullToPrazno(Partner) <> "" Then
            sTekstFilter &= LR(495, True) & ": " & Partner & "    "
        End If
        If NullToPrazno(Sifra) <> "" Then
            sTekstFilter &= LR(346, True) & ": " & Sifra & "    "
        End If
        If Metod = 0 Then
            If NullToPrazno(RokFefo) <> "" Then
                sTekstFilter &= LR(1663, True) & ": " & RokFefo & "    "
            End If
        Else
            If NullToPrazno(RokKMetod) <> "" Then
                sTekstFilter &= LR(1663, True) & ": " & FormatDateTime(RokKMetod, DateFormat.ShortDate) & "    "
            End If
        End If
        txtSubTitle.Text = sTekstFilter

        lblPartner.Text = LR(495, True)
        lblPrimalac.Text = LR(686, True)
        lblSifra.Text = LR(346, True)
        lblKatBr.Text = LR(340, True)
        lblNaziv.Text = LR(1118, True)
        lblJM.Text = LR(338, True)
        lblDOK.Text = LR(451, True)
        lblDatDok.Text = LR(445, True)
        lblROK.Text = LR(1663, True)
        lblKOL.Text = LR(929, True)

        FixedResursi()

        If Metod = 0 Then
            txtMetod.Text = "FEFO Metoda"
        Else
            txtMetod.Text = "K Metoda"
        End If
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima = True Then
            ' An empty surname gives an empty initial, so the text becomes the first name, a space
            ' and ". ".
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
