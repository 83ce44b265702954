''' <summary>
''' Builds a warehouse in/out document report. The constructor sets up the designer controls and
''' then calls the CloudRM service with the auto-login credentials. It copies the returned
''' RobnoTablica table into the report's data set, then fills the title, the footer and localized
''' labels from LR, and sets number formats from the global decimal counts. Controls are only
''' touched after InitializeComponent has run.
''' </summary>
Public Class RMOstaliUlazIzlazReport

    Public Sub New(ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, ByVal Naslov As String)
        MyBase.New()
        InitializeComponent()
        Dim reportDs As New DataSet("Izvjestaji1")
        Dim ws As New CloudRM.CloudRMClient()
        Dim xmlParams As String = String.Empty

        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim plainText As String
        Dim cipherText As String
        Dim key As String = String.Empty
        plainText = mySort
        ' The sort text is sent encrypted, with the key string placed in front of the cipher text.
        cipherText = EncryptString(plainText, key)
        cipherText = key + cipherText

        Try
            ' Any text left in xmlParams after this call is shown to the user as a warning; the
            ' report still uses whatever data came back.
            reportDs = ws.PrintReports(gFirmaGUID, RMZ_ID, cipherText, xmlParams)
            If Not String.IsNullOrEmpty(xmlParams) Then
                WarningMessage(xmlParams)
            End If
            ws.Close()

        Catch ex As Exception
            ' Abort is used here because a faulted WCF channel cannot be closed cleanly; the error
            ' is reported and construction continues.
            ws.Abort()
            GlobalServiceMessage("RMOstaliDokReport", ex.ToString)
        End Try
        ' If the service call failed, reportDs is still the empty set created above, so this copy
        ' is skipped and RmIzvjestaji1 keeps its existing tables.
        If reportDs.Tables.Contains("RobnoTablica") Then
            RmIzvjestaji1.Tables.Clear()
            ' A DataTable can belong to only one DataSet, so it is copied. The name must stay
            ' RobnoTablica because the report's DataMember and every binding use it.
            RmIzvjestaji1.Tables.Add(reportDs.Tables("RobnoTablica").Copy)
        End If
        ' The copy above is independent of reportDs, so reportDs can be disposed here.
        reportDs.Dispose()
        FixedResursi()
        txtTitle.Text = Naslov
        ' Production and wholesale share resource 1040. Any other document type leaves the
        ' designer text "lblSkladiste".
        Select Case myVD
            Case VrsteDokumenata.OstaliDokumentiMaloprodaje
                lblSkladiste.Text = LR(1041, -1)
            Case VrsteDokumenata.OstaliDokumentiProizvodnje
                lblSkladiste.Text = LR(1040, -1)
            Case VrsteDokumenata.OstaliDokumentiVeleprodaje
                lblSkladiste.Text = LR(1040, -1)
        End Select
        lblBroj.Text = LR(369, -1)
        lblDatum.Text = LR(261, -1)
        lblObrJed.Text = LR(932, -1)

        lblRbr.Text = LR(481, -1)
        lblSifra.Text = LR(181, -1)
        lblKataloski.Text = LR(340, -1)
        lblNaziv.Text = LR(336, -1) & " (" & LR(338, -1) & ") " & LR(200, -1)
        lblNC.Text = LR(1081, -1)
        lblVPC.Text = LR(1995, -1)
        lblMPC.Text = LR(1998, -1)
        ' The in and out column groups share their sub-labels; only these two headings tell them
        ' apart.
        lblUlazH.Text = LR(209, -1).ToUpper
        lblIzlazH.Text = LR(56, -1).ToUpper
        lblUlaz.Text = LR(929, -1)
        lblIzlaz.Text = LR(929, -1)
        lblUlazNV.Text = LR(741, -1)
        lblIzlazNV.Text = LR(741, -1)
        lblUlazVPV.Text = LR(1209, -1)
        lblIzlazVPV.Text = LR(1209, -1)
        lblUlazMPV.Text = LR(1210, -1)
        lblIzlazMPV.Text = LR(1210, -1)
        lblKreirao.Text = LR(1226, -1)
        lblKontrolisao.Text = LR(1227, -1)
        ' These override the designer's {0:n2} with the global decimal counts; each field has only
        ' this one binding. With gK = 3, a quantity of 12.5 prints as 12.500.
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' The user line is the first name plus the surname's initial, with the current date and
        ' time appended only when the company enables it.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub

End Class
