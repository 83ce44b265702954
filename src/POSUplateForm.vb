' Lets the user pick a partner, loads that partner's invoices for one warehouse from the CloudRM
' service into a grid, and records a payment against the focused invoice before showing a receipt
' report. On load it fills the order-type lookup and then asks the service for a suggested order
' type. Partner validation resolves the typed code through classPartneri or a PartneriForm dialog,
' and either path ends by refilling the grid. Each service call builds its own client with the
' auto-login credentials and endpoint, closes it on success and aborts it on an exception.
' mySkladID is passed to every call and to the report, so a caller sets it before the form loads.
Imports System.ComponentModel
Imports System.ServiceModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Public Class POSUplateForm

    ''' <summary>
    ''' Holds the partner looked up while the partner field validates; it is disposed at the end of
    ''' every non-empty validation.
    ''' </summary>
    Private cPartner As classPartneri
    ''' <summary>
    ''' Stays 0 unless set from outside the form; it is sent to all three service methods and passed
    ''' as a Short to the report.
    ''' </summary>
    Friend mySkladID As Integer = 0

    Private Sub POSUplateForm_Load(sender As Object, e As EventArgs) Handles Me.Load


        Resursi()
        ' The lookup must have its data source before PrijedlogVN assigns a suggested value, so
        ' the value can match a row.
        PopulateVN(True)

        ceDuguje.EditValue = FMDec(Decimal.Zero, 2)
        lbnPartner.Text = ""

        ' Only the prefix is filled here; clicking the description label appends the focused
        ' invoice's document number.
        MruOpisKnjizenja.Text = "Uplata po RN "

        PrijedlogVN()

    End Sub
    Private Sub Resursi()
        Me.Text = LR(3263, -1)  '"Uplata Fakture"
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        lblDuguje.Text = LR(709, -1) & " " & GetFirma.DomVal & ":"
        lblOpisKnjizenja.Text = LR(337, -1) & ":"        '"Opis knjizenja:"
        lblPartner.Text = LR(495, -1) & ":"         'partner
        lblVN.Text = LR(171, -1) & ":"         'vn

        colRMZ_ID.Caption = "ID"          '"ID"
        colRMZ_DOK.Caption = LR(1522, -1)    '"Dokument"
        colRMZ_DATDOK.Caption = LR(261, -1)  '"Datum Dok:"
        colRMZ_PRIMALACOPIS.Caption = LR(686, -1) '"Primalac:"
        colMPV.Caption = LR(2032, -1)    '"Iznos"

    End Sub
    ''' <summary>
    ''' Each call appends another DM column to the lookup, so it is meant to run once, at load.
    ''' </summary>
    Private Sub PopulateVN(ByVal bSamoAktivne As Boolean)

        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(bSamoAktivne, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"

        Dim aTempKolona As New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489, -1), 200)
        LookUpVN.Properties.Columns.Add(aTempKolona)

    End Sub
    Private Sub PrijedlogVN()

        Dim strPrijedlogVN As String = ""

        Dim myService As New CloudRM.CloudRMClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword

        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim err As String = ""

        Try
            ' The service reports failures through err as well as by throwing, so a non-empty err
            ' is treated as an error even without an exception.
            strPrijedlogVN = myService.POS_Fakture_Otplatni_PrijedlogVN(gFirmaGUID, mySkladID, err)

            myService.Close()

            If err <> "" Then
                WarningMessage(err)
                Exit Sub
            End If

        Catch ex As Exception
            ' Abort is used instead of Close because closing a faulted WCF channel throws again.
            myService.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' An empty suggestion leaves the lookup unchanged.
        If strPrijedlogVN <> "" Then
            LookUpVN.EditValue = strPrijedlogVN
        End If

    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Printaj_i_Snimi()
    End Sub

    Private Sub txtPartner_Validating(sender As Object, e As CancelEventArgs) Handles txtPartner.Validating

        If txtPartner.Text <> "" Then

            ' The partner is looked up by the typed code, and an empty Naziv means no match.
            cPartner = New classPartneri(txtPartner.Text)

            'found partner by sifra
            If cPartner.Naziv <> "" Then

                lbnPartner.Text = cPartner.Naziv
                PopulateGrid()

            Else
                'partner is not found by sifra

                Dim OpenPartneriForm As New PartneriForm(1)

                ' A leading minus sign makes the dialog search by name instead of by code.
                If txtPartner.Text.StartsWith("-") Then
                    OpenPartneriForm.VrstaPoziva = modConstants.VrstaPozivaEnum.Naziv
                End If

                OpenPartneriForm.SetPartnerPuniCallBack = AddressOf PartnerPuniCallBack
                OpenPartneriForm.PosiljalacVrijednost = txtPartner.Text
                ' On OK the callback has already set the code, name and grid; on cancel the fields
                ' and grid are cleared and e.Cancel keeps focus in the field.
                If OpenPartneriForm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then
                    txtPartner.Text = ""
                    lbnPartner.Text = ""
                    PopulateGrid()
                    e.Cancel = True
                End If

                OpenPartneriForm.Close()

            End If

            cPartner.Dispose()

        Else
            lbnPartner.Text = ""
            PopulateGrid()
        End If

    End Sub
    ''' <summary>
    ''' Only the code and name are used; the remaining partner attributes are ignored.
    ''' </summary>
    Private Sub PartnerPuniCallBack(ByVal PartnerSifra As String,
                                    ByVal partnerNaziv As String,
                                    ByVal knjigaKUF As Short,
                                    ByVal knjigaKIF As Short,
                                    ByVal isPDVObveznik As Boolean,
                                    ByVal isDomaci As Boolean,
                                    ByVal porukaUpozorenja As String, ByVal TipPartnera As String, ByVal isZabranjeneFakture As Boolean, ByVal DPO As Integer)

        'Set sifra and description of partner
        txtPartner.Text = PartnerSifra
        lbnPartner.Text = partnerNaziv
        PopulateGrid()

    End Sub
    Private Sub PopulateGrid()

        Dim sPartner As String = ""

        If txtPartner.Text <> "" Then
            sPartner = txtPartner.Text
        Else
            ' With no partner code, this fixed literal is sent instead of an empty string.
            sPartner = "AFLJASOA"
        End If

        Dim ds As New DataSet

        Dim myService As New CloudRM.CloudRMClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword

        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim err As String = ""

        Try
            ds = myService.POS_Fakture_Otplatni_GRID(gFirmaGUID, mySkladID, sPartner, err)

            myService.Close()

            If err <> "" Then
                WarningMessage(err)
                Exit Sub
            End If

            ' Only the first returned table is bound; on the error paths ds is left undisposed.
            GControl.DataSource = ds.Tables(0)

        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ds.Dispose()


    End Sub
    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click

        Dim strMyBrojRN As String = ""
        Try
            ' Conversion errors, such as a DBNull cell, are caught, and an empty number leaves the
            ' current description untouched.
            strMyBrojRN = CStr(GView.GetFocusedRowCellValue(colRMZ_DOK))
        Catch
            strMyBrojRN = ""
        End Try

        If strMyBrojRN <> "" Then
            MruOpisKnjizenja.Text = "Uplata po RN " & strMyBrojRN
        End If


    End Sub

    Private Sub Printaj_i_Snimi()

        Dim msgTekst As String = ""

        Dim intMyID As Integer = 0
        Dim MyDok As String = ""
        Dim MyDatDok As Date = Nothing
        Dim MyPrimalac As String = ""
        Dim Myiznos As Decimal
        Dim MyKontoPar As String = ""
        Dim MyIstiPrimalac As Short = 0

        Try
            ' Any failed conversion sets intMyID to 0, which the checks below report as a missing
            ' invoice; fields read before the failure keep their values.
            intMyID = CInt(GView.GetFocusedRowCellValue(colRMZ_ID))
            MyDok = CStr(GView.GetFocusedRowCellValue(colRMZ_DOK))
            MyDatDok = CDate(GView.GetFocusedRowCellValue(colRMZ_DATDOK))
            MyPrimalac = CStr(GView.GetFocusedRowCellValue(colRMZ_PRIMALACOPIS))
            Myiznos = CDec(GView.GetFocusedRowCellValue(colMPV))
            MyKontoPar = NullToPrazno(GView.GetFocusedRowCellValue(colRMZ_KONTOPAR))
            MyIstiPrimalac = CShort(GView.GetFocusedRowCellValue(colISTI_PRIMALAC))
        Catch
            intMyID = 0
        End Try

        ' All missing inputs are collected into one warning, using the labels' own captions as
        ' field names, before anything is sent to the service.
        If txtPartner.Text = "" Then
            msgTekst &= lblPartner.Text & vbNewLine
        End If

        If LookUpVN.Text = "" Then
            msgTekst &= lblVN.Text & vbNewLine
        End If

        If MruOpisKnjizenja.Text = "" Then
            msgTekst &= lblOpisKnjizenja.Text & vbNewLine
        End If

        If intMyID = 0 Then
            msgTekst &= "Odaberite fakturu" & vbNewLine
        End If

        If msgTekst <> "" Then
            WarningMessage(LR(19, -1) & vbNewLine & msgTekst)
            Exit Sub
        End If

        Dim myService As New CloudRM.CloudRMClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword

        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Dim err As String = ""

        Try
            ' The amount posted is the one typed in ceDuguje, not the invoice total, and the
            ' report is built only after the save returns no error.
            err = myService.POS_Fakture_Otplatni_Snimi(gFirmaGUID, mySkladID, intMyID, CStr(LookUpVN.EditValue),
                                                       CDec(ceDuguje.EditValue), MruOpisKnjizenja.Text, MyKontoPar)

            myService.Close()

            If err <> "" Then
                WarningMessage(err)
                Exit Sub
            End If

        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.Message)
            Exit Sub
        End Try

        ' The report receives both the invoice total Myiznos and the paid amount, with today's
        ' date as the print date.
        Dim _Report As New RMPOSUplateReport(MyDok, MyDatDok, Myiznos, txtPartner.Text, lbnPartner.Text, MyPrimalac, CDec(ceDuguje.EditValue), MruOpisKnjizenja.Text, FMDT(Now, DateFormat.ShortDate), 0, False, MyIstiPrimalac, CShort(mySkladID))

        Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = New DevExpress.XtraReports.UI.ReportPrintTool(_Report, False)
        printTool.ShowRibbonPreview()

        ' The form closes right after the preview call, so each successful payment ends the
        ' session.
        Me.Close()

    End Sub

End Class
