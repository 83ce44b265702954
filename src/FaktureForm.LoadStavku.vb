' Loads the stock line focused in GVSta into the invoice form's line editors. The line's ID builds
' a classRMSta record, and GVSta2 is moved to the row with the same ID. The record's fields then
' fill the quantity, price, margin, tax, discount and detail editors. Margin percentages and
' per-unit discounted prices are worked out from the stored values rather than read directly.
Imports System.ServiceModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Stavke"
    Private Sub LoadStavku()
        '-----------------------------------------------------------------------
        staid = CInt(GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID))
        clSta = New classRMSta(staid)
        '-----------------------------------------------------------------------
        Dim hand As Integer = GVSta2.LocateByValue(0, colRMS_ID, staid)
        If hand <> Integer.MinValue Then
            GVSta2.FocusedRowHandle = hand
            GVSta2.SelectRow(hand)
        End If
        '-----------------------------------------------------------------------
        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myUneseniBarKod = .P06_RMS_UNESENIBARKOD
            ' Barcode multiplier and barcode discount go back to neutral values, so state left
            ' over from a previously scanned barcode does not carry into this line.
            myBarKodMultiplikator = 1
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            myBarKodPopust = 0
            '--------------------------------------------------------------------------------
            lbnNaziv.Text = String.Format("{0} ({1})", myArtikalStruktura.Naziv, myArtikalStruktura.JM)
            lbnKataloski.Text = myArtikalStruktura.KatBr
            lbnPakovanje.Text = myArtikalStruktura.Pakovanje
            lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
            lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
            '--------------------------------------------------------------------------------
            ceKolicina.EditValue = FMDec(.P05_RMS_IZLAZ, myGK)
            ceNC.EditValue = FMDec(.P09_RMS_NC, gNC)

            If .P09_RMS_NC <> 0 Then
                ' Margin is computed as a percentage of the purchase price, shown with one more
                ' decimal than gZ; for example NC 80 and VPC 100 gives 25. A zero NC would divide
                ' by zero, so 100 is shown instead.
                ceMarzaPos.EditValue = FMDec((.P11_RMS_VPC - .P09_RMS_NC) / .P09_RMS_NC * 100, gZ + 1)
            Else
                ceMarzaPos.EditValue = FMDec(100D, gZ + 1)
            End If
            ceMarza.EditValue = FMDec(.P10_RMS_MARZA, gZ)
            ceVPC.EditValue = FMDec(.P11_RMS_VPC, gZ)
            ceMPC.EditValue = FMDec(.P12_RMS_MPC, 2)
            '--------------------------------------------------------------------------------
            ceVPCPopust.EditValue = FMDec(0D, gZ)
            ceMPCPopust.EditValue = FMDec(0D, 2)
            '--------------------------------------------------------------------------------
            isLoading = True
            LookUpTarifa.EditValue = .P17_RMS_TARIFA
            isLoading = False
            txtPorezPos.EditValue = .P18_RMS_POREZPOS
            txtPorez.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' The Tag keeps the tax to 10 decimals, while the visible value is rounded to 2.
            txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            ' Retail invoices and retail pro-formas show the discount percent with 2 decimals;
            ' every other document type uses gZ + 1.
            If (vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture) Or (vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni) Then
                cePopustPos.EditValue = FMDec(.P13_RMS_POPUSTPOS, 2)
            Else
                cePopustPos.EditValue = FMDec(.P13_RMS_POPUSTPOS, gZ + 1)
            End If


            cePopust.EditValue = FMDec(.P14_RMS_POPUSTV, gZ)
            ' The editor shows the display form of the discount description and calculation, while
            ' each Tag keeps the stored value.
            txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(.P16_RMS_POPUSTOPIS)
            txtPopustOpis.Tag = .P16_RMS_POPUSTOPIS
            txtPopustRacunica.EditValue = classPolitike.BazaToDisplay_Broj(.P15_RMS_POPUSTRACUNICA)
            txtPopustRacunica.Tag = .P15_RMS_POPUSTRACUNICA
            '-------------------------------------------------------------------------------
            lblVPCCijen.Text = "VPC:" & FormatNumber(myArtikalStruktura.VPC, CInt(gZ))
            lblMPCCijen.Text = "MPC:" & FormatNumber(myArtikalStruktura.MPC, 2)
            lbnMinMarza.Text = LR(2775, -1) & ":" & FormatNumber(myArtikalStruktura.MinimalnaMarza, 2)

            '-------------------------------------------------------------------------------
            ceIznos.EditValue = FMDec(.P29_RMS_IZLAZMPV, 2)
            ceIznosBez.EditValue = FMDec(.P27_RMS_IZLAZVPV, 2)
            '-------------------------------------------------------------------------------
            If ceKolicina.EditValue <> 0D Then
                ceVPCPopust.EditValue = FMDec(.P27_RMS_IZLAZVPV / .P05_RMS_IZLAZ, gZ)
                ceMPCPopust.EditValue = FMDec(.P29_RMS_IZLAZMPV / .P05_RMS_IZLAZ, 2)
            Else
                ceVPCPopust.EditValue = FMDec(0D, gZ)
                ceMPCPopust.EditValue = FMDec(0D, 2)
            End If


            If .P09_RMS_NC <> 0 Then
                ' With no discounted VPC, the list margin is reused. Otherwise the margin is taken
                ' over NC, so NC 80 and a discounted VPC of 90 gives 12.5.
                If ceVPCPopust.EditValue = 0D Then
                    ceMarzaPosPopust.EditValue = FMDec(ceMarzaPos.EditValue, gZ + 1)
                Else
                    ceMarzaPosPopust.EditValue = FMDec((ceVPCPopust.EditValue - .P09_RMS_NC) / .P09_RMS_NC * 100, gZ + 1)
                End If

            Else
                ceMarzaPosPopust.EditValue = FMDec(100D, gZ + 1)

            End If

            txtSerBr.EditValue = .P30_RMS_SERBR
            txtGarancija.EditValue = .P31_RMS_GARANCIJA
            txtDodatniOpis.EditValue = .P33_RMS_DODATNIOPIS
            ' The production warehouse, when that licence check passes, shows the share with 6
            ' decimals; otherwise 2.
            If VrstaSkladista = VrsteSkladista.ProizvodnoSkladiste AndAlso ImaLicencuLomPoslova() Then
                cePOSUdioZavoda.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, 6)
            Else
                cePOSUdioZavoda.EditValue = FMDec(.P35_RMS_POS_UDIOZAVODA, 2)
            End If
            ' The same stored field is read as a date for service orders and as a plain value for
            ' offers and orders. Other document types leave both editors unchanged.
            Select Case vrstaDokumenta
                Case VrsteDokumenata.Servisni_nalog, VrsteDokumenata.Servisni_nalog_u_popravku, VrsteDokumenata.Servisni_nalog_zatvoren
                    deRokTrajanja.EditValue = NullToDatumPrazan(.P32_RMS_ROK)
                Case VrsteDokumenata.Ponude, VrsteDokumenata.Narudzbe, VrsteDokumenata.Narudzbe_zatvorene
                    txtRokIsporuke.EditValue = .P32_RMS_ROK
            End Select

            lblRMS_ID.Text = .P38_RMS_OTACID

        End With
    End Sub
#End Region


End Class
