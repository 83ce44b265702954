Public Class RMOstaliDokReport2

    Sub New(ByVal RMZ_ID As Integer, ByVal mySort As String, ByVal myVD As VrsteDokumenata, ByVal Naslov As String, Optional ByVal bkaoIzlaz As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim myDS As DataSet = New DataSet("Izvjestaji1")

        Dim BL_Service As CloudRM.CloudRMClient
        BL_Service = New CloudRM.CloudRMClient()

        Dim MessageString As String = String.Empty

        BL_Service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL_Service.ClientCredentials.UserName.Password = gAutoLoginPassword

        BL_Service.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim sortEncrypted As String
        Dim OUT_Message As String = String.Empty
        ' EncryptString returns the ciphertext and sets OUT_Message, and the message is prepended,
        ' so the service receives both in one string.
        sortEncrypted = EncryptString(mySort, OUT_Message)
        sortEncrypted = OUT_Message & sortEncrypted

        Try
            ' A non-empty MessageString is only shown as a warning; the report is still built.
            myDS = BL_Service.PrintReports(gFirmaGUID, RMZ_ID, sortEncrypted, MessageString)

            If Not String.IsNullOrEmpty(MessageString) Then
                WarningMessage(MessageString)
            End If

            BL_Service.Close()
        Catch ex As Exception
            ' Abort rather than Close, since a faulted WCF channel throws on Close.
            BL_Service.Abort()
            GlobalServiceMessage("RMOstaliDokReport", ex.ToString)
            Exit Sub
        End Try

        ' Each row's outgoing quantity and values overwrite the ULAZ columns, and AcceptChanges
        ' marks the rows unchanged. The captions at the end of the constructor switch to match.
        If bkaoIzlaz = True Then '1.6.2017.
            Dim i As Integer
            For i = 0 To myDS.Tables(0).Rows.Count - 1
                myDS.Tables(0).Rows(i)("RMS_ULAZ") = myDS.Tables(0).Rows(i)("RMS_IZLAZ")
                myDS.Tables(0).Rows(i)("RMS_ULAZNV") = myDS.Tables(0).Rows(i)("RMS_IZLAZNV") 'ovo polje sadrži iznos nabavne vrijednosti zbir ukupno 
                myDS.Tables(0).Rows(i)("RMS_ULAZVPV") = myDS.Tables(0).Rows(i)("RMS_IZLAZVPV")
                myDS.Tables(0).Rows(i)("RMS_ULAZMPV") = myDS.Tables(0).Rows(i)("RMS_IZLAZMPV")
            Next
            myDS.AcceptChanges()
        End If

        'privremeno za preslikavanje
        Me.RmIzvjestaji1.Tables.Clear()
        ' Copy is required because a DataTable can belong to only one DataSet, and myDS is
        ' disposed right after.
        Me.RmIzvjestaji1.Tables.Add(myDS.Tables("RobnoTablica").Copy)
        myDS.Dispose()

        FixedResursi()

        Me.txtTitle.Text = Naslov

        ' Any other document kind leaves lblSkladiste with its designer text.
        Select Case myVD
            Case VrsteDokumenata.OstaliDokumentiMaloprodaje
                Me.lblSkladiste.Text = LR(1041, -1) 'MP Objekat
            Case VrsteDokumenata.OstaliDokumentiProizvodnje
                Me.lblSkladiste.Text = LR(1040, -1) 'Skladiste
            Case VrsteDokumenata.OstaliDokumentiVeleprodaje
                Me.lblSkladiste.Text = LR(1040, -1) 'Skladiste
        End Select

        Me.lblBroj.Text = LR(369, -1)
        Me.lblDatum.Text = LR(261, -1)
        Me.lblObrJed.Text = LR(932, -1)

        Me.lblRBr.Text = LR(481, -1)
        Me.lblSifra.Text = LR(181, -1)
        Me.lblNaziv.Text = LR(336, -1) & " (" & LR(338, -1) & ") " & LR(200, -1)
        Me.lblUlaz.Text = LR(1309, -1)
        Me.lblNC.Text = LR(1081, -1)
        Me.lblIznos.Text = LR(741, -1)

        Me.lblKreirao.Text = LR(1226, -1)
        Me.lblKontrolisao.Text = LR(1227, -1)

        Me.lblRbrP.Text = LR(481, -1)
        Me.lblSifraP.Text = LR(181, -1)
        Me.lblNazivP.Text = LR(336, -1) & " (" & LR(338, -1) & ") " & LR(200, -1)
        Me.lblUlazP.Text = LR(1309, -1)
        Me.lblNCP.Text = LR(1081, -1)
        Me.lblIznos2.Text = LR(741, -1)

        If bkaoIzlaz = True Then '6.12.2017.
            Me.lblUlaz.Text = LR(1310, -1)
            Me.lblUlazP.Text = LR(1310, -1)
        End If


        ' With gK = 3 the format is "{0:n3}", so 1234.5 prints as 1,234.500, grouped per the
        ' current culture.
        fldUlaz.DataBindings(0).FormatString = "{0:n" & gK & "}"

        fldNC.DataBindings(0).FormatString = "{0:n" & gNC & "}"
    End Sub

    Private Sub FixedResursi()

        Me.txtMojaFirma.Text = GetFirma.FirmaIme
        Me.txtCopyRight.Text = My.Application.Info.Copyright.ToString

        If GetFirma.DatumNaDokumentima = True Then
            ' This is the first name, the surname's first letter and a period, plus the current
            ' date and time only when the company enables dates on documents.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

End Class
