''' <summary>
''' Fills an import specification grouped by customs tariff for one document header, all in the
''' constructor. It calls the CloudRMServisi2 service with the firm GUID and header ID, then sets
''' the title, the subtitle, the column labels from LR and the footer from FixedResursi. Finally it
''' copies the returned table into DS_UCD1. If the call fails, the title shows the error message and
''' nothing else is filled.
''' </summary>
Public Class UCD_UlazSpedicijaReport
#Region "Konstruktor"
    Public Sub New(ByVal ZagID As Integer, ByVal Dok As String, ByVal DatDok As String, ByVal FakturaDobavljaca As String, ByVal UCD_JCI As String)

        InitializeComponent()

        Dim vError As String = String.Empty

        Dim dsReport As New DataSet("DS_UCD")
        Dim MyCF As New LineWin.CloudRMServisi2.CloudRMServisi2Client

        MyCF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        MyCF.ClientCredentials.UserName.Password = gAutoLoginPassword
        MyCF.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi2"))

        Try

            dsReport = MyCF.UCD_PrintUlazSpedicija(gFirmaGUID, ZagID)

        Catch ex As Exception
            vError = ex.Message
        Finally
            ' A faulted WCF channel throws on Close, so it is aborted instead.
            If MyCF.State = System.ServiceModel.CommunicationState.Faulted Then MyCF.Abort() Else MyCF.Close()
        End Try

        If vError <> "" Then
            txtTitle.Text = vError
            Exit Sub
        End If

        txtTitle.Text = "SPECIFIKACIJA UVOZA PO CARINSKIM TARIFAMA"

        ' With Dok "A", DatDok "B", FakturaDobavljaca "C" and UCD_JCI "D", this gives "A (B)
        ' Faktura: C JCI:D".
        Dim vSubTitle As String = Dok & " (" & DatDok & ")" & " Faktura: " & FakturaDobavljaca
        If Not String.IsNullOrWhiteSpace(UCD_JCI) Then vSubTitle &= " JCI:" & UCD_JCI

        txtSubTitle.Text = vSubTitle

        lblRBR.Text = LR(481, -1)
        lblTarifa.Text = LR(200, -1)
        lblNaziv.Text = LR(336, -1)
        lblJM.Text = LR(338, -1)
        lblKol.Text = LR(929, -1)
        lblVrijednost.Text = LR(1308, -1)
        lblTezina.Text = LR(342, -1)
        lblZP.Text = LR(2306, -1)
        lblUkupno.Text = LR(557, -1).ToUpper

        lblPotpis.Text = ""

        FixedResursi()


        DS_UCD1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet, and only the first
        ' returned table is used.
        DS_UCD1.Tables.Add(dsReport.Tables(0).Copy)

    End Sub
#End Region

#Region "Funkcije"

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme

        txtCopyRight.Text = My.Application.Info.Copyright

        ' When set, the current date and time follow the user's name.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of the surname is shown; an empty surname shows none.
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub
#End Region

End Class
