' Builds an installment-invoice report form from the CloudRM service. When asked, it first closes
' the invoice by one of two service methods, then fetches the report rows and header values in a
' second call. Any non-empty message string returned by either call is shown and ends construction
' early, leaving the form unfilled. On success, the first returned table is copied into
' RmIzvjestaji1 and the header boxes, localized labels and FixedResursi footer are filled.
Imports System.Drawing.Printing

Public Class RMFaktureOtplatniReport

    Public Sub New(RMZ_ID As Integer, xDOK As String, xDATDOK As DateTime, xPARTNERID As String, Optional PrvoZatvori As Boolean = False)
        InitializeComponent()

        Dim xOpis As String = ""
        Dim xDATUM As Date
        Dim xKNJIG_OZNAKA As String = ""
        Dim xVPV As Decimal = 0
        Dim xMPV As Decimal = 0
        Dim xPDV As Decimal = 0
        Dim xPrimalac As String = ""


        Dim mBrojDokumenta As String = ""

        Dim DS_FakturaOtplatni As New DataSet("RmIzvjestaji1")

        Dim BL As New CloudRM.CloudRMClient

        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' The service returns an empty string on success. Any other text is a message to show, so
        ' the constructor exits before fetching the report.
        If PrvoZatvori Then

            Try

                ' The company setting chooses whether the invoice is closed per invoice or
                ' chronologically. Both calls take the same arguments.
                If GetFirma.ZatvaranjeHronoloski = False Then
                    mBrojDokumenta = BL.Fakture_OP_Zatvori_PoRacunu(gFirmaGUID, RMZ_ID, xDOK, xDATDOK, xPARTNERID)
                Else
                    mBrojDokumenta = BL.Fakture_OP_Zatvori_Hronoloski(gFirmaGUID, RMZ_ID, xDOK, xDATDOK, xPARTNERID)
                End If


                BL.Close()

                If mBrojDokumenta <> "" Then
                    WarningMessage(mBrojDokumenta)
                    Exit Sub
                End If

            Catch ex As Exception
                BL.Abort()
                WarningMessage(ex.Message)
                Exit Sub
            End Try

        Else
            ' Without a close request the first client is never used, so it is aborted here. A
            ' separate client makes the report call.
            BL.Abort()
        End If

        Try
            Dim sBL As New CloudRM.CloudRMClient
            sBL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            sBL.ClientCredentials.UserName.Password = gAutoLoginPassword
            sBL.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            ' mBrojDokumenta is always empty here, because any earlier message exits. The x
            ' variables keep their defaults unless the call sets them, and they are read
            ' afterwards as header values.
            DS_FakturaOtplatni = sBL.Fakture_OP_Report(gFirmaGUID, RMZ_ID, xOpis, xDATUM, xKNJIG_OZNAKA, xVPV, xMPV, xPDV, xPrimalac, mBrojDokumenta)

            sBL.Close()


            If mBrojDokumenta <> "" Then
                GlobalServiceMessage("RMFaktureOtplatniReport", mBrojDokumenta)
                Exit Sub
            End If


        Catch ex As Exception
            GlobalServiceMessage("RMFaktureOtplatniReport", ex.ToString)
            Exit Sub
        End Try

        ' Clearing first leaves only the fresh table. Copy keeps it usable after
        ' DS_FakturaOtplatni is disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS_FakturaOtplatni.Tables(0).Copy)
        DS_FakturaOtplatni.Dispose()

        txtDok.Text = xOpis
        txtDatDok.Text = xDATUM
        txtPartner.Text = xKNJIG_OZNAKA
        txtPrimalac.Text = xPrimalac

        ' FormatNumber uses the current culture and two decimals. Under en-US, 1234.5 shows as
        ' 1,234.50.
        txtVPV.Text = FormatNumber(xVPV, 2)
        txtMPV.Text = FormatNumber(xMPV, 2)
        txtPDV.Text = FormatNumber(xPDV, 2)


        txtTitle.Text = LR(3194)
        lblDok.Text = LR(1203) + ":"
        lblDatDok.Text = LR(939) + ":"
        lblPartner.Text = LR(495) + ":"

        lblVPV.Text = LR(2031) + ":"
        lblMPV.Text = LR(2032) + ":"
        lblPDV.Text = LR(1970) + ":"

        lblRBr.Text = LR(481)
        lblDatum.Text = LR(261)
        lblRata.Text = LR(1900)
        lblPlaceno.Text = LR(1329)

        lblRazlika.Text = LR(1355)


        txtOvlastena.Text = "(" + LR(2238).ToLower + ")"
        txtKlijent.Text = "(" + LR(495).ToLower + ")"


        FixedResursi()

    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The signature uses the first name and surname initial. When the company setting is on,
        ' the current date and time from Now is appended.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". " + Now
        Else
            txtUser.Text = GetUser.Ime + " " + Strings.Left(GetUser.Prezime, 1) + ". "
        End If

    End Sub
End Class
