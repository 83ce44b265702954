' Fills in the form's visible texts (title, grid column captions, button, menu and layout labels)
' mostly from LR lookups, with a few fixed strings, and hides some menu items based on company and
' warehouse settings. The document type is resolved first. It decides the title and the TKV/TKM
' and KCV/KCM labelling, and that title is reused later in the Cloud XML import caption, so the
' Select Case must stay ahead of it. The plain and the 2-suffixed item column sets get identical
' texts. The item-entry layout changes are bracketed by BeginInit/SuspendLayout and
' EndInit/ResumeLayout so they are applied together.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Blending
Imports LineWin.ModCijene
Imports DevExpress.XtraGauges.Core.Model
Imports LineWin.MobilniTerminali

Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads vrstaDokumenta, VrstaSkladista, bUnosPoKataloskom and GetFirma settings, so these must
    ''' already hold their final values when it runs; otherwise labels from the wrong branch are
    ''' shown and stay until it runs again.
    ''' </summary>
    Private Sub Resursi()

        ' Only the three listed types are handled. For any other value no case matches,
        ' NaslovForme keeps its previous value, and the warehouse caption, TKM texts and KCV/KCM
        ' print caption keep their designer texts.
        Select Case vrstaDokumenta
            Case VrsteDokumenata.VeleprodajneKalkulacije
                NaslovForme = LR(464, -1)
                colRMZ_SKLADISTE.Caption = LR(1040, -1)
                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"
                btnPrintObrazacKCV_KCM.Caption = "Obrazac KCV"
            Case VrsteDokumenata.MaloprodajneKalkulacije
                NaslovForme = LR(467, -1)
                colRMZ_SKLADISTE.Caption = LR(1041, -1)
                lblTKM.Text = "TKM"
                colRMZ_TKM.Caption = "TKM"
                btnPrintObrazacKCV_KCM.Caption = "Obrazac KCM"
            ' Production calculations reuse the wholesale labelling (same warehouse caption key,
            ' TKV and KCV); only the title key differs.
            Case VrsteDokumenata.ProizvodneKalkulacije
                NaslovForme = LR(1211, -1)
                colRMZ_SKLADISTE.Caption = LR(1040, -1)
                lblTKM.Text = "TKV"
                colRMZ_TKM.Caption = "TKV"
                btnPrintObrazacKCV_KCM.Caption = "Obrazac KCV"
        End Select


        ' The title is copied once here, so a later change to NaslovForme does not reach Me.Text
        ' unless this method runs again.
        Me.Text = NaslovForme

        ' The item-level expiry menu is hidden for every FEFO setting other than 4; the
        ' header-level cm_Rokovi is not touched by this check.
        If GetFirma.PracenjeFEFO <> 4 Then
            cm_RokoviStavke.Visible = False
        End If

        colPARTNERNAZIV.Caption = LR(497, -1)
        ' The "#" suffix keeps this caption distinct from colPARTNERNAZIV, which uses the same LR
        ' key; the same pattern repeats for the OBRJED, KZ_DOBAVLJAC and ART_GRUPA columns.
        colRMZ_PARTNER.Caption = LR(497, -1) & "#"
        colOBRJEDNAZIV.Caption = LR(934, -1)
        colRMZ_OBRJED.Caption = LR(934, -1) & "#"
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_DPO.Caption = LR(933, -1)
        colRMZ_VALUTA.Caption = LR(710, -1)
        colRMZ_DOKPRATECI.Caption = LR(1276, -1)
        colRMZ_DATDOKPRATECI.Caption = LR(939, -1)
        colRMZ_REAL_UGOVORID.Caption = LR(2401, -1)
        colRMZ_PodVD.Caption = LR(526, -1)
        colRMZ_VN.Caption = LR(171, -1)
        colRMZ_NALOG.Caption = LR(455, -1)
        colRMZ_DATNALOG.Caption = LR(443, -1)
        colRMZ_FAKIZNOS.Caption = LR(1204, -1)
        ' The " %" suffix separates the percentage discount from value columns that share key
        ' 1077, such as colRMS_POPUSTV.
        colRMZ_FAKPOPUST.Caption = LR(1077, -1) & " %"
        colRMZ_PDVDA.Caption = LR(2002, -1)
        colRMZ_PDVNE.Caption = LR(2001, -1)
        colRMZ_STATVRIJEDNOST.Caption = LR(2686, -1)
        colRMZ_ISPORUKA_NACIN.Caption = LR(350, -1)
        colRMZ_PRIMALAC.Caption = LR(1983, -1) & "/UCD"
        colRMZ_NAPOMENA.Caption = LR(290, -1)
        colFV_BEZ_PDV.Caption = LR(1205, -1)
        colKZ_DATDOK.Caption = LR(261, -1)
        colKZ_DOBAVLJAC.Caption = LR(497, -1) & " #"
        colP_NAZIV.Caption = LR(497, -1)
        colKZ_DOK.Caption = LR(444, -1)
        colTRO_NAZIV.Caption = LR(838, -1)
        colKZ_OSNOVICA.Caption = LR(816, -1)
        colKZ_PDV.Caption = LR(1970, -1)
        colKZ_PDVKNJIGA.Caption = LR(1971, -1)
        colKZ_IZNOS.Caption = LR(709, -1)
        colRMS_SIFRA.Caption = LR(181, -1)
        colART_KATBR.Caption = LR(340, -1)
        colART_NAZIV.Caption = LR(1118, -1)
        colART_JM.Caption = LR(338, -1)
        colART_GRUPA.Caption = LR(341, -1) & " #"
        colRMS_ULAZ.Caption = LR(929, -1)
        colRMS_FC.Caption = LR(1206, -1)
        colRMS_ZAVISNI_NIV.Caption = LR(1221, -1)
        colRMS_NC.Caption = LR(1081, -1)
        colRMS_MARZA.Caption = LR(1035, -1)
        colRMS_VPC.Caption = LR(1995, -1)
        colRMS_MPC.Caption = LR(1998, -1)
        colRMS_POPUSTPOS.Caption = LR(1077, -1) & " %"
        colRMS_POPUSTV.Caption = LR(1077, -1)
        colRMS_POREZ.Caption = LR(823, -1)
        colRMS_ULAZNV.Caption = LR(741, -1)
        colRMS_STATUS.Caption = LR(2637, -1)
        colAGP_NAZIV.Caption = LR(341, -1)
        colRMS_TARIFA.Caption = LR(200, -1)
        colART_ZAMJENSKI.Caption = LR(2636, -1)
        colRMS_GARANCIJA.Caption = LR(1649, -1)
        colRMS_FV.Caption = LR(1204, -1)
        colRMS_UNESENIBARKOD.Caption = LR(3042, -1)
        colRMS_ROK.Caption = LR(1663, -1)
        colRMS_POS_UDIOZAVODA.Caption = LR(306, -1)
        colRMS_DODATNIOPIS.Caption = LR(634, -1)
        'COL 2 
        colRMS_SIFRA2.Caption = LR(181, -1)
        ' This set mirrors the first item column set key for key, so a caption change there must
        ' be repeated here to keep both sets reading alike.
        colART_KATBR2.Caption = LR(340, -1)
        colART_NAZIV2.Caption = LR(1118, -1)
        colART_JM2.Caption = LR(338, -1)
        colART_GRUPA2.Caption = LR(341, -1) & " #"
        colRMS_ULAZ2.Caption = LR(929, -1)
        colRMS_NC2.Caption = LR(1081, -1)
        colRMS_MARZA2.Caption = LR(1035, -1)
        colRMS_VPC2.Caption = LR(1995, -1)
        colRMS_MPC2.Caption = LR(1998, -1)
        colRMS_POPUSTPOS2.Caption = LR(1077, -1) & " %"
        colRMS_POPUSTV2.Caption = LR(1077, -1)
        colRMS_POREZ2.Caption = LR(823, -1)
        colRMS_ZAVISNI_NIV2.Caption = LR(1221, -1)
        colRMS_FC2.Caption = LR(1206, -1)
        colRMS_STATUS2.Caption = LR(2637, -1)
        colAGP_NAZIV2.Caption = LR(341, -1)
        colRMS_TARIFA2.Caption = LR(200, -1)
        colRMS_ULAZNV2.Caption = LR(741, -1)
        colART_ZAMJENSKI2.Caption = LR(2636, -1)
        colRMS_GARANCIJA2.Caption = LR(1649, -1)
        colRMS_FV2.Caption = LR(1204, -1)
        colRMS_UNESENIBARKOD2.Caption = LR(3042, -1)
        colRMS_ROK2.Caption = LR(1663, -1)
        colRMS_POS_UDIOZAVODA2.Caption = LR(306, -1)
        colRMS_DODATNIOPIS2.Caption = LR(634, -1)

        'dugmad
        btnNovoZaglavlje.Text = LR(2335, 5)
        btnIzmjeniZaglavlje.Text = LR(2353, 9)
        btnNovaStavka.Text = LR(430, 5)
        btnIzmjeniStavku.Text = LR(2377, 9)
        btnPrint.Text = LR(160, 0)
        btnServisi.Text = LR(214, 0)
        btnIzlaz.Text = LR(56, 0)
        btnKnjizi.Text = LR(457, 0)
        btnSnimiIzgled.Caption = LR(61, 0)
        btnDefaultIzgled.Caption = LR(62, 0)

        'print
        btnPrintPrijemniList.Caption = LR(1220, -1)
        btnKomisija.Caption = "Prijem Komisione Robe"
        ' Yields the receipt text followed by the second text in parentheses, e.g. "{0} ({1})"
        ' with LR(1220) and LR(339) gives "<1220 text> (<339 text>)".
        btnPrintPrijemniBarKod.Caption = String.Format("{0} ({1})", LR(1220, -1), LR(339, -1))
        btnPrintLabele.Caption = LR(1459, -1)
        btnPrintZbirnoPrintanje.Caption = LR(1803, -1)
        btnPrintUlazSpedicija.Caption = "Specifikacija uvoza po carinskim tarifama"
        btnPrintRazduzniList.Caption = LR(1626, -1)
        btnPrintRazduzniListDodatak.Caption = LR(1626, -1) & " - Dodatni"
        btnPrintPovratDobavljacu.Caption = LR(1929, -1)
        btnPrintPovratDobavljacuBarKod.Caption = String.Format("{0} ({1})", LR(1929, -1), LR(2207, -1))
        btnPrintPovratDobavljacu2.Caption = String.Format("{0} ({1})", LR(1929, -1), LR(1203, -1))
        btnPrintEvidencijaMaterijala.Caption = "Evidencija materijala uz odobrenje"
        btnPrintCarinskihTarifaStanje.Caption = "Stanje po Carinskim Tarifama"

        'serv
        subMenuImport.Caption = LR(1674, -1)
        btnImportGS.Caption = LR(1674, -1) & " GS..."
        btnProvjeraPrijeImportaGS.Caption = "Provjera datoteke prije importa GS..."

        btnImportRENNOVEL.Caption = LR(1674, -1) & " RENNOVEL..."

        btnImportZalrario.Caption = LR(1674, -1) & " Zalrario..."

        btnImportYamamay.Caption = LR(1674, -1) & " Yamamay..."

        btnImportJalteVex.Caption = LR(1674, -1) & " BluKids..."

        btnImportTekDok.Caption = LR(1674, -1) & " TekDok..."

        btnImportExcel.Caption = "Import Excel (Šifra,Količina,Cijena) ..."
        btnImportExcelKataloski.Caption = "Import Excel (Kataloški,Količina,Cijena) ..."
        btnImportExcelBarKod.Caption = "Import Excel (Barkod,Količina,Cijena) ..."

        ' Depends on NaslovForme set in the Select Case. For a wholesale calculation it reads the
        ' import text, a space, the wholesale title, then " Cloud XML". If no case matched, the
        ' previous title is used.
        btnImportCloudXML.Caption = LR(1674, -1) & " " & NaslovForme & " Cloud XML"
        btnMobilniCitaci.Caption = LR(2152, -1)
        btnExportJedinicneDeklaracije.Caption = LR(1909, -1) & " XML"
        btnExportKolicinskeDeklaracije.Caption = LR(2253, -1) & " XML"
        btnExportJedinicneDeklaracijeCSV.Caption = LR(1909, -1) & " CSV"
        btnExportJedinicneDeklaracijeCSVNC.Caption = LR(1909, -1) & " CSV/NC"
        btnExportKolicinskeDeklaracijeCSV.Caption = LR(2253, -1) & " CSV"
        btnKontrolaCijena.Caption = LR(1822, -1)
        btnSpajanjeKalkulacija.Caption = LR(3238, -1)
        btnSpojiDvijeKalkulacije.Caption = LR(3239, -1)
        btnGenerisanjeNaimenovanja.Caption = LR(2874, -1)
        btnGenerisanjeSkarta.Caption = LR(3172, -1)

        btnKreiranjeKalkIzNarudzbi.Caption = LR(2186, -1)
        btnServisRasporedZavTroskova.Caption = LR(2732, -1)
        btnKreiranjeKalkIzPomocnih.Caption = LR(2931, -1)

        '---------PRINT--------
        btnPrintKalkulacijeBarKod.Caption = String.Format("{0} ({1})", LR(1213, -1), LR(2207, -1))

        '---------PRINT--------
        btnPrintKalkulacijaDodatni.Caption = String.Format("{0} ({1})", LR(1213, -1), LR(634, -1))

        btnPrijemiListFEFO.Caption = LR(1220, -1) & " (FEFO)"
        btnPrintPrijemniListDodani.Caption = LR(1220, -1) & " " & LR(634, -1)

        btnPrintPrijemniLokacija.Caption = LR(1220, -1) & " " & LR(2237, -1)

        btnRasporedNarucenihKolicina.Caption = LR(3131, -1)
        btnRasporedSlobodniKolicina.Caption = LR(3132, -1)
        btnVezaSaNarudzbama.Caption = LR(3145, -1)
        btnPopis.Caption = LR(2555, 1)
        btnAutoSizeForme.Caption = LR(3233, -1)

        'cmeni
        cm_new.Text = LR(2333, -1)
        cm_NewTemp.Text = LR(409, -1)
        cm_view.Text = LR(1189, -1)
        cm_Brisi.Text = LR(159, -1)
        cm_SerBr.Text = LR(2376, -1)
        cm_Lokacije.Text = LR(1053, -1)
        cm_Kopiranje.Text = LR(1849, -1)
        cm_TKM.Text = LR(2833, -1)

        cm_KalkIzNarudzbi.Text = LR(2186, -1)
        cm_Rokovi.Text = LR(3052, -1)
        cm_Raspolozivostartikla.Text = LR(2255, -1)
        cm_PregledNabavke.Text = LR(2254, -1)
        cm_SerBrStavke.Text = LR(2376, -1)
        cm_LokacijeStavke.Text = LR(1053, -1)
        cm_RokoviStavke.Text = LR(3052, -1)
        cm_KontrolaCijena.Text = LR(1822, -1)
        cm_RasporedZavTroskova.Text = LR(2732, -1)
        cm_CijeneMP.Text = LR(3010, -1)

        '2020-11-27
        If VrstaSkladista <> VrsteSkladista.VeleprodajnoSkladiste Then
            cm_CijeneMP.Visible = False
        End If
        cm_ProvjeraPomocneEvidencije.Text = LR(2043, -1)
        cm_RasporedNarucenihKolicina.Text = LR(3131, -1)
        cm_RasporedSlobodnihKolicina.Text = LR(3132, -1)
        cm_VezaSaNarudzbama.Text = LR(3145, -1)

        cm_PretvoriUEvidencijuCT.Text = LR(3289, -1)

        cm_KreirajPomDok.Text = LR(3298, -1)
        cm_DodajUCDnaStavke.Text = LR(3351, -1)

        GroupControl2.Text = LR(462, -1)
        GVZavTroskovi.NewItemRowText = LR(1240, -1)

        chkNefakturisanaRoba.Text = LR(3051, -1)

        btnSnimiZag.Text = LR(162, 0)
        btnOtkaziZag.Text = LR(15, 0)

        lblBroj.Text = LR(444, -1)
        lblDatum.Text = LR(445, -1)
        lblDobavljac.Text = LR(497, -1)
        lblKontoPar.Text = LR(743, -1)
        lblNapomena.Text = LR(290, -1)
        lblObrJed.Text = LR(932, -1)
        lblDPO.Text = LR(933, -1)
        lblFakturaDobav.Text = LR(1276, -1)
        lblDatumFaktura.Text = LR(939, -1)
        lblStatVrijednostUvoza.Text = LR(2686, -1)
        lblTender.Text = LR(2401, -1)
        lblKontoUlazniPDV.Text = LR(145, -1) & " " & LR(1983, -1)
        lblPDVDA.Text = LR(2002, -1)
        lblPDVNE.Text = LR(2001, -1)
        lblValuta.Text = LR(710, -1)
        lblNetoFaktVrijednostEUR.Text = LR(2828, -1)
        ' Appends the company's domestic currency text in parentheses, so the two net-value labels
        ' differ only by that suffix.
        lblNetoFaktVrijednost.Text = String.Format("{0} ({1})", LR(2828, -1), GetFirma.DomVal)

        ' Indexing items 0 to 2 requires the radio group to have at least three items; with fewer,
        ' Item(2) throws when the form loads.
        rgVrstaUnosa.Properties.Items.Item(0).Description = LR(1202, -1)
        rgVrstaUnosa.Properties.Items.Item(1).Description = LR(1201, -1)
        rgVrstaUnosa.Properties.Items.Item(2).Description = LR(2005, -1)

        ' ToLower is applied only to the second text, so the label reads as one phrase: the first
        ' word as stored, a space, then the second word in lowercase.
        lblMasaUkupno.Text = String.Format("{0} {1}", LR(557, -1), LR(342, -1).ToLower())
        lblZapreminaUkupno.Text = String.Format("{0} {1}", LR(557, -1), LR(1779, -1).ToLower())

        colDM.Caption = LR(2401, -1)
        colUgovorDatum.Caption = LR(261, -1)

        ' Holds off re-layout while many item-entry labels change. There is no Try/Finally, so an
        ' exception before the matching EndInit/ResumeLayout would leave the layout suspended.
        LayoutControlStavki.BeginInit()
        LayoutControlStavki.SuspendLayout()

        btnSnimiSta.Text = LR(162, 0)
        ' In a caption a single & marks a mnemonic key; doubling it shows one literal ampersand
        ' between the two texts.
        btnSnimiStaZatvori.Caption = String.Format("{0} && {1}", LR(162, 0), LR(244, -1))
        btnOtkaziSta.Text = LR(15, 0)

        ' The code field label and the F9 hint follow the current entry mode. When entering by
        ' catalogue number the hint offers switching to code, and the other way round, so the hint
        ' always names the mode not in use.
        If bUnosPoKataloskom Then
            laySifra.Text = LR(340, -1) '17.07.2015
            lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
        Else
            laySifra.Text = LR(181, -1)
            lblPrebaciUnos.Text = "Prebaci unos po kataloškom broj (F9)"
        End If

        layKolicina.Text = LR(929, -1)
        layKoeficijentKolicine.Text = "<--Koef. dopunske J/M"
        layCarinskaTarifa.Text = LR(1649, -1)
        layRokTrajanja.Text = "Rok"
        layFC.Text = LR(1206, -1)
        layPopustPos.Text = LR(1077, -1)
        layPopustRacunica.Text = LR(1537, -1)
        layNetoFC.Text = LR(1207, -1)
        layKursValuta.Text = LR(855, -1)
        layNetoFCKM.Text = String.Format("{0} {1}", LR(1207, -1), GetFirma.DomVal)
        layZavisniPos.Text = LR(1221, -1)
        layNC.Text = LR(1208, -1)
        layMarzaPos.Text = LR(1035, -1)
        layVPC.Text = LR(1995, -1)
        layTarifa.Text = LR(200, -1)
        ' The F8 hint is added only for wholesale warehouses, the same condition under which
        ' cm_CijeneMP stays visible.
        If VrstaSkladista = VrsteSkladista.VeleprodajnoSkladiste Then
            layMPC.Text = LR(1998, -1) & " (F8)"
        Else
            layMPC.Text = LR(1998, -1)
        End If
        ' These unit labels beside the amount fields all show the company's domestic currency
        ' text.
        layNetoFCKMStavka.Text = GetFirma.DomVal
        layZavisniStavka.Text = GetFirma.DomVal
        layNCStavka.Text = GetFirma.DomVal
        lbnKursValutaA.Text = GetFirma.DomVal
        layDodatniTekst.Text = LR(634, -1)

        ' With this licence, tabbing skips the expiry date editor; it can still be reached by
        ' clicking it.
        If ImaLicencuQuararix() Then
            deRokTrajanjaA.TabStop = False
        End If


        ' EndInit closes the BeginInit above. ResumeLayout(False) re-enables layout without
        ' forcing an immediate layout pass.
        LayoutControlStavki.EndInit()
        LayoutControlStavki.ResumeLayout(False)

    End Sub


    End Class
