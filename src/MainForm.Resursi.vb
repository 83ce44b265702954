' Sets the display text of the main form's ribbon pages, groups and bar items by assigning each
' one a value built from calls to LR with a numeric id and a second argument of -1. The single
' method runs straight through with no branches, so every item listed gets its text rewritten on
' each call. Many ids are reused, so items that pass the same id get the same text. Some captions
' join several LR results with literal separators, and a few are fixed literals that never go
' through LR. Every control named here must already exist when the method runs, because reading or
' setting a property on a control field that is still Nothing throws a NullReferenceException.
Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Has no parameters, no return value and no conditions, so calling it again just reassigns the
    ''' same captions; the visible text only changes if LR returns something different for an id
    ''' between calls.
    ''' </summary>
    Private Sub Resursi()

        ' Every LR call in this method passes -1 as the second argument; only the first argument,
        ' the id, differs from item to item.
        OsnovniIzlaz.Caption = LR(56, -1)
        OsnovniPromjenaFirme.Caption = LR(51, -1)
        OsnovniMojaFirma.Caption = LR(52, -1)
        OsnovniIzborJezika.Caption = LR(53, -1)
        OsnovniAdminManager.Caption = LR(54, -1)
        OsnovniLicnePostavke.Caption = LR(1252, -1)
        OsnovniBackUp.Caption = LR(55, -1)
        OsnovniLog.Caption = LR(745, -1)

        ' The to-do button is set on its own, between the top-level items and the GK ribbon page.
        btnToDo.Caption = LR(136, -1)

        ' Page and group objects are set through Text while buttons and menus are set through
        ' Caption; a new item needs the property that matches its type.
        rpGK.Text = LR(58, -1)
        rpgGKUnos.Text = LR(59, -1)
        rpgGKPartneri.Text = LR(110, -1)
        rpgGKIzvjestaji.Text = LR(82, -1)
        rpgGKPDV.Text = LR(57, -1)
        rpgGKObrasci.Text = LR(458, -1)
        rpgGKPovrat.Text = LR(71, -1)


        ' Uses id 59, the same id as the rpgGKUnos group, so this button and the group around it
        ' show identical text.
        GKUnosPodataka.Caption = LR(59, -1)
        GKKupciMenu.Caption = LR(152, -1)
        GKDobavljaciMenu.Caption = LR(153, -1)
        GKOstaliPartneriMenu.Caption = LR(154, -1)

        ' The three quick-card items for the kupci, dobavljaci and ostali menus all pass id 64, so
        ' they share one text and stay apart only by the menu that holds them; btnSSBrzaKartica
        ' also uses id 64.
        GKKupciBrzaKartica.Caption = LR(64, -1)
        GKDobavljaciBrzaKartica.Caption = LR(64, -1)
        GKOstaliPartneriBrzaKartica.Caption = LR(64, -1)

        GKBrzaKartica.Caption = LR(65, -1)
        GKKarticeKonta.Caption = LR(417, -1)


        ' The promet items of the kupci, dobavljaci and ostali submenus all pass id 140, and their
        ' saldo items pass the consecutive ids 141, 142 and 143, so only the saldo captions differ
        ' between the three partner menus.
        gkKupciPromet.Caption = LR(140, -1)
        gkKupciSaldoKonti.Caption = LR(141, -1)
        gkKupciObracunske.Caption = LR(950, -1)
        gkKupciDospjelaPotrazivanja.Caption = LR(1334, -1)
        gkKupciRucnoZatvaranje.Caption = LR(935, -1)
        ' Id 2312 is shared by gkKupciObracunKamata, gkDobavljaciObracunKamata and
        ' gkOstaliObracunKamata, which makes the three interest items look the same in each
        ' partner menu.
        gkKupciObracunKamata.Caption = LR(2312, -1)
        gkKUpaciBilansKupaca.Caption = LR(3294, -1)

        gkDobavljaciObracunKamata.Caption = LR(2312, -1)

        GKKarticerazne.Caption = LR(492, -1)
        GKPovratNaloga.Caption = LR(71, -1)

        GKBrutoBilans.Caption = LR(67, -1)

        gkKUF.Caption = LR(1988, -1)
        gkKIF.Caption = LR(1989, -1)

        gkPDVPrijava.Caption = LR(2013, -1)

        GKOstaliDokumentiMenu.Caption = LR(1357, -1)
        GKKompencacija.Caption = LR(1262, -1)
        GKCesija.Caption = LR(1263, -1)
        GKKompNalog.Caption = LR(3148, -1)


        gkDobavljaciPromet.Caption = LR(140, -1)
        gkDobavljaciSaldoKonti.Caption = LR(142, -1)
        gkDobavljaciObracunske.Caption = LR(950, -1)
        gkDobavljaciDospjeleObaveze.Caption = LR(1335, -1)
        gkDobavljaciRucnoZatvaranje.Caption = LR(936, -1)
        gkDobavljaciBilansDobavljaca.Caption = LR(3306, -1)

        gkOstaliPromet.Caption = LR(140, -1)
        gkOstaliSaldoKonti.Caption = LR(143, -1)
        gkOstaliObracunske.Caption = LR(950, -1)
        gkOstaliObracunKamata.Caption = LR(2312, -1)

        GKKontaPromet.Caption = LR(66, -1)

        btnGKNalozi.Caption = LR(1404, -1)

        GKOstaliIzvjestaji.Caption = LR(1264, -1)
        ' Joins two LR results around " - "; with results X and Y the caption becomes "X - Y". The
        ' + operator joins them as text only while both operands are String, whereas & always
        ' converts both sides to String first.
        GKPartnerKonto.Caption = LR(452, -1) + " - " + LR(145, -1)
        ' Builds the same text as GKPartnerKonto and appends " II", so with results X and Y this
        ' caption reads "X - Y II" and the two menu entries can be told apart.
        GKPartnerKonto2.Caption = LR(452, -1) + " - " + LR(145, -1) + " II"
        ' With results X and Y the caption becomes "X/Y", with no spaces around the slash.
        GKKupacDobavljac.Caption = LR(495, -1) + "/" + LR(497, -1)
        GKPrometNaloga.Caption = LR(3085, -1)
        GKBlagajnaPeriod.Caption = LR(493, -1)
        ' Reuses id 1334, the same id as gkKupciDospjelaPotrazivanja, and adds a bracketed suffix;
        ' with results X and Y the caption becomes "X (Y)", which keeps it apart from the kupci
        ' item.
        GKDospPotDok.Caption = LR(1334, -1) + " (" + LR(451, -1) + ")"

        btnGKGodisnjiObrasci.Caption = LR(2344, -1)
        btnGKStatistika.Caption = LR(1484, -1)
        btnGKObrti.Caption = LR(1449, -1)

        GKKreatorIzvjestaja.Caption = LR(70, -1)

        btnUlazneFakture.Caption = LR(2713, -1)
        btnPovratUlazneFakture.Caption = LR(71, -1)

        GKIzvjestajPocetnoStanje.Caption = LR(617, -1)
        ' Starts with the same id 617 as GKIzvjestajPocetnoStanje and adds a bracketed LR(320);
        ' with results X and Y the two items read "X" and "X (Y)".
        GKIzvjestajPocetnoStanjeObrJed.Caption = LR(617, -1) + " (" + LR(320, -1) + ")"
        GKObracunskeIzvjestaj.Caption = LR(950, -1)

        ' Joins with a bare "-" and no spaces, so results X and Y give "X-Y".
        GKIzvjestajGrupeAnalizaRizika.Caption = LR(114, -1) + "-" + LR(2769, -1)

        ' Id 2111 also supplies the second line of hotExtraPrint further down.
        rpFU.Text = LR(2111, -1)
        rpgFU.Text = LR(1490, -1)
        btnFaktureUsluga.Caption = LR(1490, -1)
        btnPredracuniUsluga.Caption = LR(1492, -1)

        btnFUCjenovnik.Caption = LR(83, -1)
        btnFUTarife.Caption = LR(115, -1)
        btnFUNapomene.Caption = LR(1192, -1)
        btnFUNaciniPlacanja.Caption = LR(2242, -1)
        btnFUPovrat.Caption = LR(71, -1)
        fuIzvjestaji.Caption = LR(82, -1)
        btnFUPrometFaktura.Caption = LR(1666, -1)
        btnFUKarticaUsluge.Caption = LR(1300, -1)

        rpgUlazneFakture.Text = LR(2713, -1)
        btnFUKarticeUsluga.Caption = LR(603, -1)
        btnFUTKU2.Caption = LR(2133, -1)
        ' Both parts come from LR; with results X and Y the caption reads "X - Y".
        btnFUServisAvansneFakture.Caption = LR(214, -1) & " - " & LR(2545, -1)
        ' The word "Storno " is a fixed literal, so it stays the same whatever LR returns; with
        ' results X and Y the caption reads "X - Storno Y".
        btnFUServisStronoAvansneFakture.Caption = LR(214, -1) & " - " & "Storno " & LR(2545, -1)
        ' Puts the plain and the "Storno " forms of id 2545 on either side of " <-> "; a result Y
        ' gives "Y <-> Storno Y".
        btnFUAvansneStornoAvansne.Caption = LR(2545, -1) & " <-> " & "Storno " & LR(2545, -1)
        btnFUPrometUsluga.Caption = LR(604, -1)
        btnFUStatistika.Caption = LR(1484, -1)

        ' The VP, MP and PRO blocks assign mostly the same ids to matching buttons, so matching
        ' items on the three pages show the same text; the differences are noted where they occur.
        rpVP.Text = LR(73, -1)
        rpgVPOsnovno.Text = LR(281, -1)
        rpgVPServisi.Text = LR(214, -1)
        rpgVPIzvjestaji.Text = LR(82, -1)
        rpgVPNarudzbe.Text = LR(77, -1)
        rpgVPPovrat.Text = LR(71, -1)
        btnVPDefinicijaSkladista.Caption = LR(84, -1)

        btnVPCjenovnik.Caption = LR(83, -1)
        btnVPPovratNaloga.Caption = LR(71, -1)

        btnVPFakture.Caption = LR(75, -1)
        btnVPPredracuni.Caption = LR(76, -1)
        btnVPKalkulacije.Caption = LR(74, -1)
        btnVPUprosjecenjeNC.Caption = LR(2665, -1)
        btnVPInventura.Caption = LR(79, -1)
        btnVPArtikalInfo.Caption = LR(2255, -1)
        btnVPPrijenosnice.Caption = LR(81, -1)
        btnVPOstaliDokumenti.Caption = LR(1357, -1)

        VPIzvjestajiMenu.Caption = LR(82, -1)

        ' With results X and Y the caption becomes "X (Y)", while btnVPKarticaArtiklaSimple uses
        ' only id 1696, so the two item-card entries differ only by the bracketed part.
        btnVPKarticaArtikla.Caption = LR(1696, -1) & " (" & LR(567, -1) & ")"
        btnVPLagerLista.Caption = LR(1487, -1)
        btnVPTKV.Caption = LR(2131, -1)
        btnVPTKU.Caption = LR(2133, -1)
        btnVPStatistika.Caption = LR(1484, -1)
        btnVPNaloziKnjizenja.Caption = LR(1587, -1)
        btnVPProdajaArtikla.Caption = LR(2254, -1)
        btnVPPrometFaktura.Caption = LR(1666, -1)
        btnVPMinMax.Caption = LR(1386, -1)
        btnVPPrometKalkulacija.Caption = LR(1668, -1)

        btnVPNarudzbeKupaca.Caption = LR(78, -1)

        btnVPNaruzbeDobavljaca.Caption = LR(2715, -1)
        ' With results X and Y the caption becomes "X/Y"; the same pair is used in the MP and PRO
        ' blocks.
        btnVPNarucenoIsporuceno.Caption = LR(1178, -1) & "/" & LR(2343, -1)
        btnVPUgovori.Caption = LR(523, -1)
        btnVPUgovoriKonta.Caption = LR(523, -1) & " - " & LR(145, -1)
        btnVPKarticeArtikala.Caption = LR(1604, -1)

        btnVPPrometArtikala.Caption = LR(2832, -1)
        btnVPZbirneFakture.Caption = LR(1904, -1)
        btnVPFaktNacinPlacanja.Caption = LR(2127, -1)
        btnVPRNServisa.Caption = LR(214, -1)
        btnVPKarticaArtiklaSimple.Caption = LR(1696, -1)

        ' The second part is id 56, the same id used for OsnovniIzlaz and btnALIzlazZadruge, so
        ' all three show that same text.
        btnVPNormativStvarno.Caption = LR(1365, -1) & "/" & LR(56, -1)
        btnVPUlaziPoDobavljacima.Caption = LR(1388, -1)
        btnVPProdajaPoKupcima.Caption = LR(1387, -1)
        btnVPRealizacija.Caption = LR(1037, -1)
        btnVPStareZalihe.Caption = LR(896, -1)
        btnVPPomDok.Caption = LR(2921, -1)
        ' A fixed literal that never goes through LR; the MP and PRO blocks assign the same
        ' string.
        btnVPFZO.Caption = "FZO FBiH/ZZO FBiH"
        btnVPPivotNacinPlacanja.Caption = LR(3030, -1)
        btnVPKarticeRobe.Caption = LR(1583, -1)

        ' Only the VP block gets this item with the literal " (RS)" suffix; btnMPNivelacija passes
        ' the same id 1316 with no suffix.
        btnVPNivlecijaRS.Caption = LR(1316, -1) & " (RS)"
        btnVPPrometPredracuna.Caption = LR(3062, -1)
        btnVPKalo.Caption = LR(1038, -1)
        btnVPRok.Caption = LR(1663, -1)
        btnVPArtikliPoProizvodjacu.Caption = LR(1385, -1)

        btnVPPopusti.Caption = LR(3187, -1)
        btnVPTopArtikli.Caption = LR(3190, -1)
        btnVPReversi.Caption = LR(3216, -1)

        rpMP.Text = LR(86, -1)

        ' A fixed literal, so this group's title does not change with LR results.
        rpgMPPOS.Text = "POS"
        rpgMPOsnovno.Text = LR(281, -1)
        rpgMPServisi.Text = LR(214, -1)
        rpgMPIzvjestaji.Text = LR(82, -1)
        rpgMPNarudzbe.Text = LR(77, -1)
        rpgMPPovrat.Text = LR(71, -1)

        btnMPPOS.Caption = LR(1638, -1)

        ' Passes id 1546, while the matching btnVPDefinicijaSkladista and
        ' btnPRODefinicijaSkladista pass id 84.
        btnMPDefinicijaSkladista.Caption = LR(1546, -1)
        btnMPCjenovnik.Caption = LR(83, -1)
        btnMPPovratnaloga.Caption = LR(71, -1)
        btnMPNivelacija.Caption = LR(1316, -1)

        btnMPFakture.Caption = LR(75, -1)
        btnMPPredracuni.Caption = LR(76, -1)
        btnMPKalkulacije.Caption = LR(74, -1)
        btnMPUprosjecenjeNC.Caption = LR(2665, -1)
        btnMPInventura.Caption = LR(79, -1)
        btnMPArtikalInfo.Caption = LR(2255, -1)
        btnMPPrijenosnice.Caption = LR(81, -1)
        btnMPOstaliDokumenti.Caption = LR(1357, -1)

        MPIzvjestajiMenu.Caption = LR(82, -1)

        btnMPKarticaArtikla.Caption = LR(1696, -1) & " (" & LR(567, -1) & ")"
        btnMPLagerLista.Caption = LR(1487, -1)
        ' Only the MP block has a TKM item; it takes id 2132, which lies between the 2131 used for
        ' TKV and the 2133 used for TKU.
        btnMPTKM.Caption = LR(2132, -1)

        ' TKK and TKKU are fixed literals rather than LR results.
        btnMPTKK.Caption = "TKK"
        btnMPTKKU.Caption = "TKKU"

        btnMPTKU.Caption = LR(2133, -1)
        btnMPStatistika.Caption = LR(1484, -1)
        btnMPNaloziKnjizenja.Caption = LR(1587, -1)
        btnMPProdajaArtikla.Caption = LR(2254, -1)
        btnMPPrometFaktura.Caption = LR(1666, -1)
        btnMPMinMax.Caption = LR(1386, -1)
        btnMPPrometKalkulacija.Caption = LR(1668, -1)

        btnMPNarudzbeKupaca.Caption = LR(78, -1)


        btnMPNaruzbeDobavljaca.Caption = LR(2715, -1)
        btnMPNarucenoIsporuceno.Caption = LR(1178, -1) & "/" & LR(2343, -1)
        btnMPUgovori.Caption = LR(523, -1)
        btnMPUgovoriKonta.Caption = LR(523, -1) & " - " & LR(145, -1)
        btnMPKarticeArtikala.Caption = LR(1604, -1)

        btnMPPrometArtikala.Caption = LR(2832, -1)
        btnMPZbirneFakture.Caption = LR(1904, -1)
        btnMPFaktNacinPlacanja.Caption = LR(2127, -1)
        btnMPRNServisa.Caption = LR(214, -1)
        btnMPKarticaArtiklaSimple.Caption = LR(1696, -1)
        ' btnMPPeriodInventure has no counterpart in the VP or PRO blocks.
        btnMPPeriodInventure.Caption = LR(2873, -1)

        btnMPNormativStvarno.Caption = LR(1365, -1) & "/" & LR(56, -1)
        btnMPUlaziPoDobavljacima.Caption = LR(1388, -1)
        btnMPProdajaPoKupcima.Caption = LR(1387, -1)
        btnMPRealizacija.Caption = LR(1037, -1)
        btnMPStareZalihe.Caption = LR(896, -1)
        btnMPPomDok.Caption = LR(2921, -1)

        ' Shift turnover, btnMPPrometSmjene, is set only in the MP block.
        btnMPPrometSmjene.Caption = LR(1867, -1)
        btnMPFZO.Caption = "FZO FBiH/ZZO FBiH"
        btnMPPivotNacinPlacanja.Caption = LR(3030, -1)
        btnMPKarticeRobe.Caption = LR(1583, -1)

        btnMPPrometPredracuna.Caption = LR(3062, -1)
        btnMPKalo.Caption = LR(1038, -1)
        btnMPRok.Caption = LR(1663, -1)
        btnMPArtikliPoProizvodjacu.Caption = LR(1385, -1)

        btnMPPopusti.Caption = LR(3187, -1)
        btnMPTopArtikli.Caption = LR(3190, -1)
        btnMPReversi.Caption = LR(3216, -1)

        rpPRO.Text = LR(88, -1)

        rpgPROOsnovno.Text = LR(281, -1)
        rpgPROServisi.Text = LR(214, -1)
        rpgPROIzvjestaji.Text = LR(82, -1)
        rpgPRONarudzbe.Text = LR(77, -1)
        rpgPROPovrat.Text = LR(71, -1)

        btnPRODefinicijaSkladista.Caption = LR(84, -1)
        btnPROCjenovnik.Caption = LR(83, -1)
        btnPROPovratNaloga.Caption = LR(71, -1)

        btnPROFakture.Caption = LR(75, -1)
        btnPROPredracuni.Caption = LR(76, -1)
        btnPROKalkulacije.Caption = LR(74, -1)
        btnPROUprosjecenjeNC.Caption = LR(2665, -1)
        btnPROInventura.Caption = LR(79, -1)
        btnPROArtikalInfo.Caption = LR(2255, -1)
        btnPROPrijenosnice.Caption = LR(81, -1)
        btnPROOstaliDokumenti.Caption = LR(1357, -1)

        ' Normativi and radni nalozi exist only in the PRO block; id 1917 is shared with
        ' rpgNormativi and buildNormativi.
        btnPRONormativi.Caption = LR(1917, -1)
        btnPRORadniNalozi.Caption = LR(381, -1)

        PROIzvjestajiMenu.Caption = LR(82, -1)

        btnPROKarticaArtikla.Caption = LR(1696, -1) & " (" & LR(567, -1) & ")"
        btnPROLagerLista.Caption = LR(1487, -1)
        btnPROTKV.Caption = LR(2131, -1)
        btnPROTKU.Caption = LR(2133, -1)
        btnPROStatistika.Caption = LR(1484, -1)
        btnPRONaloziKnjizenja.Caption = LR(1587, -1)
        btnPROProdajaArtikla.Caption = LR(2254, -1)
        btnPROPrometFaktura.Caption = LR(1666, -1)
        btnPROMinMax.Caption = LR(1386, -1)
        btnPROPrometKalkulacija.Caption = LR(1668, -1)

        ' The two material items are set only in the PRO block.
        btnPROStanjeMaterijala.Caption = LR(1617, -1)
        btnPROUtroseniMaterijal.Caption = LR(1397, -1)

        btnPRONarudzbeKupaca.Caption = LR(78, -1)


        btnPRONarudzbeDobavljaca.Caption = LR(2715, -1)
        btnPRONarucenoIsporuceno.Caption = LR(1178, -1) & "/" & LR(2343, -1)
        btnPROUgovori.Caption = LR(523, -1)
        btnPROUgovoriKonta.Caption = LR(523, -1) & " - " & LR(145, -1)
        ' Passes id 1605, while btnVPKarticeArtikala and btnMPKarticeArtikala pass id 1604, so
        ' this caption can differ from theirs.
        btnPROKarticeArtikala.Caption = LR(1605, -1)

        btnPROPrometArtikala.Caption = LR(2832, -1)
        btnPROZbirneFakture.Caption = LR(1904, -1)
        btnPROFaktNacinPlacanja.Caption = LR(2127, -1)
        btnPRORNServisa.Caption = LR(214, -1)
        btnPROKarticaArtiklaSimple.Caption = LR(1696, -1)

        btnPRONormativStvarno.Caption = LR(1365, -1) & "/" & LR(56, -1)
        ' btnPROPrizvedeniArtikli is set only in the PRO block.
        btnPROPrizvedeniArtikli.Caption = LR(1715, -1)
        btnPROUlaziPoDobavljacima.Caption = LR(1388, -1)
        btnPROProdajaPoKupcima.Caption = LR(1387, -1)
        btnPRORealizacija.Caption = LR(1037, -1)
        btnPROStareZalihe.Caption = LR(896, -1)
        btnPROPomDok.Caption = LR(2921, -1)
        btnPROFZO.Caption = "FZO FBiH/ZZO FBiH"
        btnPROPivotNacinPlacanja.Caption = LR(3030, -1)
        btnPROKarticeRobe.Caption = LR(1583, -1)

        btnPROPrometPredracuna.Caption = LR(3062, -1)
        btnPROKalo.Caption = LR(1038, -1)
        btnPRORok.Caption = LR(1663, -1)
        btnPROArtikliPoProizvodjacu.Caption = LR(1385, -1)

        btnPROPopusti.Caption = LR(3187, -1)
        btnPROTopArtikli.Caption = LR(3190, -1)

        btnPROReversi.Caption = LR(3216, -1)

        ' With results X and Y the caption becomes "X/Y".
        btnPROInventuraStanje.Caption = LR(1354, -1) & "/" & LR(921, -1)

        ' The SiS page reuses the report id 82 and the return id 71 that the GK, VP, MP and PRO
        ' pages also use.
        rpSiS.Text = LR(89, -1)

        rpgSS.Text = LR(102, -1)
        rpgSSIzvjestaji.Text = LR(82, -1)
        rpgSI.Text = LR(101, -1)
        rpgSSPovrat.Text = LR(71, -1)

        ' Shares id 59 with GKUnosPodataka, so both data-entry buttons read the same.
        SSUnosPodataka.Caption = LR(59, -1)

        SSReversi.Caption = LR(94, -1)
        SSSifrarnik.Caption = LR(99, -1)
        SSNomGrupe.Caption = LR(100, -1)
        SSInvetura.Caption = LR(79, -1)

        SISifrarnik.Caption = LR(106, -1)

        btnSSPovrat.Caption = LR(71, -1)
        btnSSNalozi.Caption = LR(1404, -1)
        btnSSBrzaKartica.Caption = LR(64, -1)
        btnSSKartice.Caption = LR(95, -1)
        btnSSPlocice.Caption = LR(97, -1)
        btnSSPopisi.Caption = LR(98, -1)
        btnSSRekapitulacija.Caption = LR(505, -1)
        ' Uses id 617, the same id as GKIzvjestajPocetnoStanje.
        btnSSPocetnoStanje.Caption = LR(617, -1)

        ' The SIF page and the hotel, real estate and servisi sifrarnik groups all use id 90.
        rpSIF.Text = LR(90, -1)

        rpgSIF.Text = LR(408, -1)
        rpgSIFRobno.Text = LR(2229, -1)

        SIFKontniPlan.Caption = LR(109, -1)
        SIFPartneri.Caption = LR(110, -1)
        SIFVrsteNaloga.Caption = LR(111, -1)
        SIFOpisiKnjizenja.Caption = LR(112, -1)
        SIFArtikli.Caption = LR(113, -1)
        SIFKategorijeGrupe.Caption = LR(114, -1)
        SIFTarife.Caption = LR(115, -1)
        SIFOpcine.Caption = LR(117, -1)

        ' Combines id 2723 with 152 here and with 153 in the next line; these are the ids of
        ' GKKupciMenu and GKDobavljaciMenu, so with results P, K and D the two captions are "P K"
        ' and "P D".
        SIFPoslovnePolitike.Caption = LR(2723, -1) & " " & LR(152, -1)
        SIFPoslovnePolitikeDOB.Caption = LR(2723, -1) & " " & LR(153, -1)

        SIFPoslovnePolitikeInterne.Caption = LR(2722, -1)
        SIFNapomene.Caption = LR(1192, -1)
        ' Id 950 is shared with the three obracunske items in the GK partner menus and with
        ' GKObracunskeIzvjestaj.
        SIFObracunskeJedinice.Caption = LR(950, -1)
        SIFNaciniPlacanja.Caption = LR(2242, -1)

        SIFKursneListe.Caption = LR(1772, -1)
        SIFTroskovi.Caption = LR(1221, -1)
        SIFCarinskeTarife.Caption = LR(1645, -1)
        SIFBudzet.Caption = LR(972, -1)

        SIFVauceri.Caption = LR(3176, -1)

        ' Id 122 titles the rpgPLAOsnovno group, btnPlateObracun and btnVOLObracun, so all three
        ' read the same.
        rpPLACE.Text = LR(91, -1)
        rpgPLAOsnovno.Text = LR(122, -1)

        btnPlateObracun.Caption = LR(122, -1)

        rpgPLAObrasci.Text = LR(82, -1)
        ' This group passes id 90, the same id as the SIF page title.
        rpgPLAServisi.Text = LR(90, -1)

        rpgPLAUgovori.Text = LR(1842, -1)
        btnPLAKrediti.Caption = LR(1897, -1)
        btnPLAOsnovice.Caption = LR(22, -1)
        btnPLADodaci.Caption = LR(23, -1)
        ' A fixed literal, so this button does not change with LR results.
        btnPLAExporti.Caption = "Export"
        ' Id 2344 is shared by btnPLAGodisnji, btnPLAUgovGodisnji and btnGKGodisnjiObrasci.
        btnPLAGodisnji.Caption = LR(2344, -1)

        btnPLAStatistika.Caption = LR(1484, -1)
        btnPLAZaposleni.Caption = LR(256, -1)
        btnPLAUgovori.Caption = LR(1842, -1)
        btnPLAUgovGodisnji.Caption = LR(2344, -1)
        btnPLAEvidencija.Caption = LR(2967, -1)
        btnPLAUgovoriStatistika.Caption = LR(1484, -1)

        rpgPLAVolonteri.Text = LR(3001, -1)
        btnVOLObracun.Caption = LR(122, -1)

        ' Only the page title of rpWEB is set here; the method assigns no groups or items for it.
        rpWEB.Text = LR(278, -1)

        rpALATI.Text = LR(92, -1)
        rpgALVirnani.Text = LR(129, -1)
        rpgALPutni.Text = LR(131, -1)
        rpgALObrasci.Text = LR(458, -1)
        rpgALOstalo.Text = LR(283, -1)

        rpgZadruge.Text = LR(2835, -1)

        ALObrazac1450.Caption = LR(130, -1)
        ALCirkularnaPisma.Caption = LR(259, -1)
        ALVirmani.Caption = LR(129, -1)
        ALPutniNalozi.Caption = LR(131, -1)
        ALPutniVozila.Caption = LR(132, -1)
        ALPutniIno.Caption = LR(133, -1)
        ALPutniTeretni.Caption = LR(2452, -1)
        ' A fixed literal, so this caption stays the same whatever LR returns.
        ALDocumnetManager.Caption = "Dokument Centar"
        ALAutoFaktureMenu.Caption = LR(1468, -1)
        ' The menu and the item under it both pass id 1468, so they share one text.
        ALAutoFakture.Caption = LR(1468, -1)
        ' Appends the literal " Template"; a result X gives "X Template". ALUgovoriTemplate
        ' follows the same pattern with id 523.
        ALAutoTemplate.Caption = LR(75, -1) & " Template"
        ALCjeneDobavljaca.Caption = LR(1456, -1)
        ALEvidencije.Caption = LR(1059, -1)
        ALIsporuke.Caption = LR(1149, -1)
        ' With results X and Y the caption becomes "X (Y)".
        ALRascjepi.Caption = LR(2559, -1) & " (" & LR(1365, -1) & ")"
        ALUgovoriKupci.Caption = LR(2337, -1) & " " & LR(152, -1)
        ALUgovoriDobavljaci.Caption = LR(2337, -1) & " " & LR(153, -1)
        btnALUlazZadruge.Caption = LR(209, -1)
        btnALIzlazZadruge.Caption = LR(56, -1)

        ALKontole.Caption = LR(2885, -1)
        ' Joins with " -", which has a space before the hyphen but none after it, so results X and
        ' Y give "X -Y"; the other ALKontole items do the same.
        ALKontole_UprisjecenjeNC.Caption = LR(2885, -1) & " -" & LR(1081, -1)
        ALKontole_UplateMP.Caption = LR(2885, -1) & " -" & LR(1915, -1)
        ALKontrole_Knjizenja.Caption = LR(2885, -1) & " -" & LR(1230, -1)
        ' The " - GM <-> RM" part is a fixed literal joined to the LR result.
        ALKontroleRM_GK.Caption = LR(2885, -1) & " - GM <-> RM"
        ' Joins three LR results; with X, Y and Z the caption becomes "X -Y/Z".
        ALKontole_FaktPred.Caption = LR(2885, -1) & " -" & LR(75, -1) & "/" & LR(76, -1)
        ALKontole_Cijene.Caption = LR(1822, -1)

        ' All CRM captions start with the literal "CRM" or "CRM-"; ALCRMArtikal, ALCRMPartner and
        ' ALCRMZurnal all end with id 2652, so with results A and J ALCRMArtikal reads "CRM-A J".
        ALCRMMenu.Caption = "CRM"
        ALCRM.Caption = "CRM"
        ALCRMBA.Caption = "CRM-BA"
        ALCRMArtikal.Caption = "CRM-" & LR(346, -1) & " " & LR(2652, -1)
        ALCRMPartner.Caption = "CRM-" & LR(452, -1) & " " & LR(2652, -1)
        ALCRMZurnal.Caption = "CRM-" & LR(938, -1) & " " & LR(2652, -1)
        ALCRMMapa.Caption = "CRM-" & LR(3340, -1)
        ALCRMRute.Caption = "CRM-" & LR(3371, -1)
        ALCRMVitrine.Caption = "CRM-" & LR(3372, -1)

        btnALKnjigaRokova.Caption = LR(3064, -1)

        ALSQLExportM.Caption = "SQL Export"
        ' The fixed prefix "SQL Export (" and the closing ")" wrap one LR result; a result X gives
        ' "SQL Export (X)", while the Pivot item is a fixed literal throughout.
        ALSQLExportM_Grid.Caption = "SQL Export (" & LR(3077, -1) & ")"
        ALSQLExportM_Pivot.Caption = "SQL Export (Pivot)"
        ALSQLExportM_Stablo.Caption = "SQL Export (" & LR(3125, -1) & ")"

        ' A fixed literal, so this caption does not change with LR results.
        ALSQLExportM_EDI.Caption = "SQL (System)"

        ALOtplatniPlanovi.Caption = LR(3198, -1)

        ' These two captions are fixed literals, so they do not change with LR results.
        ALProgramVjernosti.Caption = "Program vjernosti"
        ALLyoness.Caption = "Cashback"

        ALUgovoriTemplate.Caption = LR(523, -1) & " Template"
        ' A fixed literal, so this caption does not change with LR results.
        ALLFisalizacija.Caption = "Fiskalizacija"

        ALEvsazaCard.Caption = LR(3317, -1)
        ALEvsazaKorisnici.Caption = LR(3316, -1)
        ALMalCardGrupe.Caption = LR(3319, -1)
        ALMalBonitetniPeriodi.Caption = LR(2415, -1)
        ALMalCardAkcije.Caption = LR(3320, -1)

        rpgPOMOC.Text = LR(93, -1)
        btnPOMOProgramu.Caption = LR(139, -1)
        ' The help group and this button both pass id 93, so they share one text.
        btnPOMPomoc.Caption = LR(93, -1)
        btnPOMResetProzora.Caption = LR(1234, -1)
        btnPOMFiskalni.Caption = LR(2672, -1)

        rpHOTEL.Text = LR(108, -1)

        rpgHotelSifrarnici.Text = LR(90, -1)
        rpgHotelListe.Text = LR(874, -1)
        rpgHotelMaintenance.Text = LR(1052, -1)

        hotTipoviSoba.Caption = LR(210, -1)
        hotKategorijeSoba.Caption = LR(291, -1)
        hotObjekti.Caption = LR(292, -1)
        hotSobe.Caption = LR(2692, -1)
        hotEvents.Caption = LR(1703, -1)

        hotRezervacija.Caption = LR(547, -1)
        hotCheckIn.Caption = LR(2354, -1)
        hotListaDolazaka.Caption = LR(949, -1)
        hotListaOdlazaka.Caption = LR(1025, -1)
        hotPospremanje.Caption = LR(1051, -1)
        hotMaintenance.Caption = LR(1052, -1)
        hotRates.Caption = LR(1457, -1)
        hotComplex.Caption = LR(1610, -1)

        hotGuestHistory.Caption = LR(1670, -1)
        hotPoruke.Caption = LR(1723, -1)
        hotNepotvrdjeno.Caption = LR(2134, -1)
        hotResources.Caption = LR(1256, -1)
        hotSafe.Caption = LR(2014, -1)
        hotDnevnik.Caption = LR(2098, -1)
        hotExOffice.Caption = LR(2720, -1)
        hotKreiranjeFakture.Caption = LR(1519, -1)
        hotFakture.Caption = LR(75, -1)
        hotZurnal.Caption = LR(2652, -1)
        hotStatistika.Caption = LR(1484, -1)
        ' vbCrLf is a carriage return plus line feed, so the caption is split over two lines; a
        ' result X gives "Extra " on the first line and "X" on the second.
        hotExtraPrint.Caption = "Extra " & vbCrLf & LR(2111, -1)
        hotBlagajna.Caption = LR(151, -1)
        hotPovratNaloga.Caption = LR(71, -1)
        hotelIzvjestajiMenu.Caption = LR(82, -1)

        HOT_Nacionalost.Caption = LR(3192, -1)

        ' The REAL page and its first group both pass id 121, so they show the same title.
        rpREAL.Text = LR(121, -1)

        rpgReal.Text = LR(121, -1)
        rpgRealSifrarnici.Text = LR(90, -1)
        rpgRealIP.Text = LR(541, -1)
        rpgRealIzvjestaji.Text = LR(82, -1)

        realUgovori.Caption = LR(523, -1)

        ' The utility items draw on ids 548 to 551 and 1245 to 1247; realIPPromet shares id 604
        ' with btnFUKarticeUsluga.
        realIPStruja.Caption = LR(549, -1)
        realIPVoda.Caption = LR(548, -1)
        realIPPlin.Caption = LR(550, -1)
        realIPToplaVoda.Caption = LR(551, -1)
        realIPGrijanje.Caption = LR(1245, -1)
        realIPHladjenje.Caption = LR(1246, -1)
        realIPLozUlje.Caption = LR(1247, -1)
        realAuto.Caption = LR(2699, -1)
        realIPPromet.Caption = LR(604, -1)
        realIPGodisnji.Caption = LR(539, -1)

        realObjekti.Caption = LR(292, -1)
        realPoslovni.Caption = LR(2243, -1)
        realVrsteIzvedbe.Caption = LR(2261, -1)
        realVrsteDjelatnosti.Caption = LR(2284, -1)
        realCijene.Caption = LR(1282, -1)
        realUskladjivanje.Caption = LR(2709, -1)
        ' A fixed literal, so this caption does not change with LR results.
        realEurostat.Caption = "Eurostat"

        btnRealIzvjestajKupci.Caption = LR(152, -1)
        btnRealIzvjestajiDobavljaci.Caption = LR(153, -1)
        btnRealExcel.Caption = LR(1484, -1)
        btnRealIzvjestaji.Caption = LR(82, -1)
        btnRealIzvjestaji_Rekapitulacija.Caption = LR(505, -1)

        ' The page and its rpgBuild group both pass id 1283, and the rpgNormativi group shares id
        ' 1917 with its buildNormativi button.
        rpBuild.Text = LR(1283, -1)

        rpgNormativi.Text = LR(1917, -1)
        rpgBuild.Text = LR(1283, -1)

        buildNormativi.Caption = LR(1917, -1)
        buildMaterijali.Caption = LR(1342, -1)
        buildPonude.Caption = LR(1417, -1)
        buildMasine.Caption = LR(195, -1)

        ' The servisi page sets both the rpgServisiIzvjestaji group and the servisiIzvjestajiMenu
        ' item from id 82, and rpgServisi reuses id 381 from btnPRORadniNalozi.
        rpSERVISI.Text = LR(2848, -1)
        rpgServisi.Text = LR(381, -1)
        rpgServisiSifrarnici.Text = LR(90, -1)
        rpgServisiPostavke.Text = LR(2884, -1)
        rpgServisiIzvjestaji.Text = LR(82, -1)
        servisiIzvjestajiMenu.Caption = LR(82, -1)

        ' The eight buttons pass consecutive ids 2877 through 2884; id 2884 also titles the
        ' rpgServisiPostavke group, so that group and btnSV_Postavke read the same.
        btnSV_VelNalozi.Caption = LR(2877, -1)
        btnSV_MalNalozi.Caption = LR(2878, -1)
        btnSV_Vozila.Caption = LR(2879, -1)
        btnSV_Marke.Caption = LR(2880, -1)
        btnSV_Vrste.Caption = LR(2881, -1)
        btnSV_Karoserija.Caption = LR(2882, -1)
        btnSV_Norme.Caption = LR(2883, -1)
        btnSV_Postavke.Caption = LR(2884, -1)

        ' SER_Periodicni and SER_Kontrolni are the last items assigned, and no caption is set
        ' after them.
        SER_Periodicni.Caption = LR(842, -1)
        SER_Kontrolni.Caption = LR(1692, -1)
    End Sub


End Class
