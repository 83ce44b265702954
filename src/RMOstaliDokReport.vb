Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class RMOstaliDokReport

    Public Sub New(ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, ByVal Naslov As String, Optional ByVal bkaoIzlaz As Boolean = False)
        InitializeComponent()
        Dim myDataSet As New DataSet("Izvjestaji1")
        ' The client needs credentials and an endpoint address set before PrintReports is called.
        Dim CloudRMClient As New CloudRM.CloudRMClient
        Dim strError As String = String.Empty
        CloudRMClient.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        CloudRMClient.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        CloudRMClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))
        Dim strEncryptedSort As String
        Dim strPatch As String = String.Empty
        ' strPatch, which EncryptString may fill, is prefixed to the encrypted sort before
        ' sending.
        strEncryptedSort = modPomocneFunkcije.EncryptString(mySort, strPatch)
        strEncryptedSort = strPatch & strEncryptedSort
        Try
            myDataSet = CloudRMClient.PrintReports(modConstants.gFirmaGUID, RMZ_ID, strEncryptedSort, strError)
            ' An error text from the service is only shown as a warning, and building the report
            ' continues.
            If Not String.IsNullOrEmpty(strError) Then modPomocneFunkcije.WarningMessage(strError)
            CloudRMClient.Close()
        Catch ex As Exception
            modPomocneFunkcije.GlobalServiceMessage("RMOstaliDokReport", ex.ToString)
            ' Abort rather than Close, because a faulted WCF channel cannot be closed gracefully;
            ' the rest of the setup below is then skipped.
            CloudRMClient.Abort()
            Return
        End Try

        ' Outgoing quantity and values are copied over the incoming columns so the same layout
        ' shows outflow; for example, a row with RMS_IZLAZ 5 and RMS_ULAZ 0 prints 5.
        ' AcceptChanges then marks the rows unchanged.
        If bkaoIzlaz = True Then
            For I As Integer = 0 To myDataSet.Tables(0).Rows.Count - 1
                myDataSet.Tables(0).Rows(I)("RMS_ULAZ") = myDataSet.Tables(0).Rows(I)("RMS_IZLAZ")
                myDataSet.Tables(0).Rows(I)("RMS_ULAZNV") = myDataSet.Tables(0).Rows(I)("RMS_IZLAZNV")
                myDataSet.Tables(0).Rows(I)("RMS_ULAZVPV") = myDataSet.Tables(0).Rows(I)("RMS_IZLAZVPV")
                myDataSet.Tables(0).Rows(I)("RMS_ULAZMPV") = myDataSet.Tables(0).Rows(I)("RMS_IZLAZMPV")
            Next
            myDataSet.AcceptChanges()
        End If

        ' Clearing first avoids a duplicate table name on Add, and the Copy keeps the data alive
        ' after myDataSet is disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(myDataSet.Tables("RobnoTablica").Copy)
        myDataSet.Dispose()
        FixedResursi()
        txtTitle.Text = Naslov

        ' Two document kinds share one caption; any other kind leaves lblSkladiste as it is.
        Select Case myVD
            Case VrsteDokumenata.OstaliDokumentiMaloprodaje
                lblSkladiste.Text = modPomocneFunkcije.LR(1041, -1)
            Case VrsteDokumenata.OstaliDokumentiProizvodnje
                lblSkladiste.Text = modPomocneFunkcije.LR(1040, -1)
            Case VrsteDokumenata.OstaliDokumentiVeleprodaje
                lblSkladiste.Text = modPomocneFunkcije.LR(1040, -1)
        End Select

        lblBroj.Text = modPomocneFunkcije.LR(369, -1)
        lblDatum.Text = modPomocneFunkcije.LR(261, -1)
        lblObrJed.Text = modPomocneFunkcije.LR(932, -1)
        lblRBr.Text = modPomocneFunkcije.LR(481, -1)
        lblSifra.Text = modPomocneFunkcije.LR(181, -1)
        lblKataloski.Text = modPomocneFunkcije.LR(340, -1)
        lblNaziv.Text = modPomocneFunkcije.LR(336, -1) & " (" & modPomocneFunkcije.LR(338, -1) & ") " & modPomocneFunkcije.LR(200, -1)
        lblUlaz.Text = modPomocneFunkcije.LR(1309, -1)
        lblNC.Text = modPomocneFunkcije.LR(1081, -1)
        lblVPC.Text = modPomocneFunkcije.LR(1995, -1)
        lblMPC.Text = modPomocneFunkcije.LR(1998, -1)
        lblKreirao.Text = modPomocneFunkcije.LR(1226, -1)
        lblKontrolisao.Text = modPomocneFunkcije.LR(1227, -1)

        ' A second set of column captions gets the same texts as the first.
        lblRbrP.Text = modPomocneFunkcije.LR(481, -1)
        lblSifraP.Text = modPomocneFunkcije.LR(181, -1)
        lblKataloskiP.Text = modPomocneFunkcije.LR(340, -1)
        lblNazivP.Text = modPomocneFunkcije.LR(336, -1) & " (" & modPomocneFunkcije.LR(338, -1) & ") " & modPomocneFunkcije.LR(200, -1)
        lblUlazP.Text = modPomocneFunkcije.LR(1309, -1)
        lblNCP.Text = modPomocneFunkcije.LR(1081, -1)
        lblVPCP.Text = modPomocneFunkcije.LR(1995, -1)
        lblMPCP.Text = modPomocneFunkcije.LR(1998, -1)

        ' This runs after both entry captions are set so that it overrides them.
        If bkaoIzlaz = True Then
            lblUlaz.Text = modPomocneFunkcije.LR(1310, -1)
            lblUlazP.Text = modPomocneFunkcije.LR(1310, -1)
        End If

        ' The digit count is put into the pattern; with gK at 3 the string is "{0:n3}" and 12.5
        ' prints as 12.500 in the current culture.
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"
        fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"

    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString
        ' With this company setting, the current date and time follow the user's initials.
        If GetFirma.DatumNaDokumentima Then
            ' Only the surname's first letter is taken; an empty surname gives none.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
