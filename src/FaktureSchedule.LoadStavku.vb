' Fills this form's item editors from the row focused in GVSta. It reads that row's id, loads a
' classSCHSta record for it and moves GVSta2's focus to the row with the same id. It then copies
' the record's quantity, prices, tax, discount and text fields into the editors, and adds article
' details from classCjenovnik.GetArtikalNameEx. Margins and per-unit discounted prices are worked
' out from stored amounts, and vrstaDokumenta decides how some fields are shown.
Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadStavku()
        ' staid and clSta are not declared in this method, so the id and the loaded record stay
        ' set after it returns.
        staid = CInt(GVSta.GetRowCellValue(GVSta.FocusedRowHandle, colRMS_ID))
        clSta = New classSCHSta(staid)
        Dim myFindRow As Integer = GVSta2.LocateByValue(0, colRMS_ID, staid)
        ' LocateByValue returns Integer.MinValue when no row of GVSta2 holds staid, and in that
        ' case GVSta2's focus is left as it was.
        If myFindRow <> Integer.MinValue Then
            GVSta2.FocusedRowHandle = myFindRow
            GVSta2.SelectRow(myFindRow)
        End If
        With clSta
            txtSifra.EditValue = .P03_RMS_SIFRA
            myUneseniBarKod = .P06_RMS_UNESENIBARKOD
            myBarKodMultiplikator = 1
            myArtikalStruktura = classCjenovnik.GetArtikalNameEx(.P03_RMS_SIFRA, _Konto, False)
            myBarKodPopust = 0.0
            lbnNaziv.Text = String.Format("{0} ({1})", myArtikalStruktura.Naziv, myArtikalStruktura.JM)
            lbnKataloski.Text = myArtikalStruktura.KatBr
            lbnPakovanje.Text = myArtikalStruktura.Pakovanje
            lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
            lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
            ceKolicina.EditValue = FMDec(.P05_RMS_IZLAZ, myGK)
            ceNC.EditValue = FMDec(.P09_RMS_NC, gNC)
            ' The margin is markup over the purchase price: with VPC 120 and NC 100, (120 - 100) /
            ' 100 * 100 = 20. A zero NC would divide by zero, so 100 is shown instead.
            If (.P09_RMS_NC <> 0) Then
                ceMarzaPos.EditValue = FMDec(((.P11_RMS_VPC - .P09_RMS_NC) / .P09_RMS_NC) * 100, gZ + 1)
            Else
                ceMarzaPos.EditValue = FMDec(100, gZ + 1)
            End If
            ceMarza.EditValue = FMDec(.P10_RMS_MARZA, gZ)
            ceVPC.EditValue = FMDec(.P11_RMS_VPC, gZ)
            ceMPC.EditValue = FMDec(.P12_RMS_MPC, 2)
            ceVPCPopust.EditValue = FMDec(0.0, gZ)
            ceMPCPopust.EditValue = FMDec(0.0, 2)
            ' isLoading is True only while the tax lookup is being set.
            isLoading = True
            LookUpTarifa.EditValue = .P17_RMS_TARIFA
            isLoading = False
            txtPorezPos.EditValue = .P18_RMS_POREZPOS
            txtPorez.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' Tag keeps the tax to 10 decimals while the editor shows 2, and AccessibleDescription
            ' holds P28 formatted to 2 decimals.
            txtPorez.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorez.Properties.AccessibleDescription = FormatNumber(.P28_RMS_IZLAZPOREZV, 2)
            If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or (vrstaDokumenta = VrsteDokumenata.MaloprodajniPredracuni) Then
                cePopustPos.EditValue = FMDec(.P13_RMS_POPUSTPOS, 2)
            Else
                cePopustPos.EditValue = FMDec(.P13_RMS_POPUSTPOS, gZ + 1)
            End If
            cePopust.EditValue = FMDec(.P14_RMS_POPUSTV, gZ)
            txtPopustOpis.EditValue = classPolitike.BazaToDisplay_Naziv(.P16_RMS_POPUSTOPIS)
            txtPopustOpis.Tag = .P16_RMS_POPUSTOPIS
            txtPopustRacunica.EditValue = classPolitike.BazaToDisplay_Broj(.P15_RMS_POPUSTRACUNICA)
            txtPopustRacunica.Tag = .P15_RMS_POPUSTRACUNICA

            lblVPCCijen.Text = "VPC:" & FormatNumber(myArtikalStruktura.VPC, gZ)
            lblMPCCijen.Text = "MPC:" & FormatNumber(myArtikalStruktura.MPC, 2)
            lbnMinMarza.Text = String.Format("{0}:{1}", LR(2775, -1), FormatNumber(myArtikalStruktura.MinimalnaMarza, 2))
            ceIznos.EditValue = FMDec(.P29_RMS_IZLAZMPV, 2)
            ceIznosBez.EditValue = FMDec(.P27_RMS_IZLAZVPV, 2)
            ' Per-unit discounted prices are line totals divided by quantity: a VPV of 50 over a
            ' quantity of 4 gives 12.5.
            If ceKolicina.EditValue <> 0D Then
                ceVPCPopust.EditValue = FMDec(.P27_RMS_IZLAZVPV / .P05_RMS_IZLAZ, gZ)
                ceMPCPopust.EditValue = FMDec(.P29_RMS_IZLAZMPV / .P05_RMS_IZLAZ, 2)
            Else
                ceVPCPopust.EditValue = FMDec(0.0, gZ)
                ceMPCPopust.EditValue = FMDec(0.0, 2)
            End If
            If (.P09_RMS_NC <> 0) Then
                ' When there is no discounted price, the list margin is reused. Otherwise the same
                ' formula runs on ceVPCPopust: 110 against an NC of 100 gives 10.
                If ceVPCPopust.EditValue = 0D Then
                    ceMarzaPosPopust.EditValue = FMDec(CDec(ceMarzaPos.EditValue), gZ + 1)
                Else
                    ceMarzaPosPopust.EditValue = FMDec(((ceVPCPopust.EditValue - .P09_RMS_NC) / .P09_RMS_NC) * 100, gZ + 1)
                End If
            Else
                ceMarzaPosPopust.EditValue = FMDec(100, gZ + 1)
            End If
            txtSerBr.EditValue = .P30_RMS_SERBR
            txtGarancija.EditValue = .P31_RMS_GARANCIJA
            txtDodatniOpis.EditValue = .P33_RMS_DODATNIOPIS
            ' P32 goes to the expiry date for delivery notes and to the delivery-time text for
            ' retail and proforma kinds. Any other kind leaves both editors untouched.
            Select Case vrstaDokumenta
                Case VrsteDokumenata.Otpremnici, VrsteDokumenata.OtpremniciUsluga, VrsteDokumenata.OtpremniciMaloprodaja
                    deRokTrajanja.EditValue = NullToDatumPrazan(.P32_RMS_ROK)
                Case VrsteDokumenata.MaloprodajneFakture, VrsteDokumenata.MaloprodajniPredracuni, VrsteDokumenata.Predracuni
                    txtRokIsporuke.EditValue = .P32_RMS_ROK
            End Select
        End With
    End Sub
End Class
