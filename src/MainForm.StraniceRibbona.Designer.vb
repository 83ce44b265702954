Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.rpPLACE.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgPLAOsnovno, Me.rpgPLAObrasci, Me.rpgPLAServisi, Me.rpgPLAUgovori, Me.rpgPLAVolonteri})
        Me.rpPLACE.Name = "rpPLACE"
        Me.rpPLACE.Text = "pLace"
        '
        'rpgPLAOsnovno
        '
        Me.rpgPLAOsnovno.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPLAOsnovno.ItemLinks.Add(Me.btnPlateObracun)
        Me.rpgPLAOsnovno.Name = "rpgPLAOsnovno"
        Me.rpgPLAOsnovno.Text = "oSnoVno"
        '
        'rpgPLAObrasci
        '
        Me.rpgPLAObrasci.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPLAObrasci.ItemLinks.Add(Me.btnPLAExporti)
        Me.rpgPLAObrasci.ItemLinks.Add(Me.btnPLAGodisnji)
        Me.rpgPLAObrasci.ItemLinks.Add(Me.btnPLAStatistika)
        Me.rpgPLAObrasci.ItemLinks.Add(Me.btnPLAEvidencija)
        Me.rpgPLAObrasci.Name = "rpgPLAObrasci"
        Me.rpgPLAObrasci.Text = "ObRasCI"
        '
        'rpgPLAServisi
        '
        Me.rpgPLAServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPLAServisi.ItemLinks.Add(Me.btnPLAOsnovice)
        Me.rpgPLAServisi.ItemLinks.Add(Me.btnPLADodaci)
        Me.rpgPLAServisi.ItemLinks.Add(Me.btnPLAKrediti)
        Me.rpgPLAServisi.ItemLinks.Add(Me.btnPLAZaposleni)
        Me.rpgPLAServisi.Name = "rpgPLAServisi"
        Me.rpgPLAServisi.Text = "SeRViSi"
        '
        'rpgPLAUgovori
        '
        Me.rpgPLAUgovori.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPLAUgovori.ItemLinks.Add(Me.btnPLAUgovori)
        Me.rpgPLAUgovori.ItemLinks.Add(Me.btnPLAUgovGodisnji)
        Me.rpgPLAUgovori.ItemLinks.Add(Me.btnPLAUgovoriStatistika)
        Me.rpgPLAUgovori.Name = "rpgPLAUgovori"
        Me.rpgPLAUgovori.Text = "rpgPLAUgovori"
        '
        'rpgPLAVolonteri
        '
        Me.rpgPLAVolonteri.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPLAVolonteri.ItemLinks.Add(Me.btnVOLObracun)
        Me.rpgPLAVolonteri.Name = "rpgPLAVolonteri"
        Me.rpgPLAVolonteri.Text = "volonteri"
        '
        'rpSIF
        '
        Me.rpSIF.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgSIF, Me.rpgSIFRobno})
        Me.rpSIF.Name = "rpSIF"
        Me.rpSIF.Text = "SifrArniCI"
        '
        'rpgSIF
        '
        Me.rpgSIF.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSIF.ItemLinks.Add(Me.SIFKontniPlan)
        Me.rpgSIF.ItemLinks.Add(Me.SIFPartneri)
        Me.rpgSIF.ItemLinks.Add(Me.SIFObracunskeJedinice)
        Me.rpgSIF.ItemLinks.Add(Me.SIFVrsteNaloga)
        Me.rpgSIF.ItemLinks.Add(Me.SIFOpisiKnjizenja)
        Me.rpgSIF.ItemLinks.Add(Me.SIFOpcine)
        Me.rpgSIF.ItemLinks.Add(Me.SIFKursneListe)
        Me.rpgSIF.ItemLinks.Add(Me.SIFBudzet)
        Me.rpgSIF.Name = "rpgSIF"
        Me.rpgSIF.Text = "siFraRniCI"
        '
        'rpgSIFRobno
        '
        Me.rpgSIFRobno.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFArtikli)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFKategorijeGrupe)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFTarife)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFNaciniPlacanja)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFNapomene)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFPoslovnePolitike)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFPoslovnePolitikeDOB)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFPoslovnePolitikeInterne)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFTroskovi)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFCarinskeTarife)
        Me.rpgSIFRobno.ItemLinks.Add(Me.SIFVauceri)
        Me.rpgSIFRobno.Name = "rpgSIFRobno"
        Me.rpgSIFRobno.Text = "rpgSIFRobno"
        '
        'rpALATI
        '
        Me.rpALATI.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgALVirnani, Me.rpgALObrasci, Me.rpgALPutni, Me.rpgALOstalo, Me.rpgPOMOC, Me.rpgZadruge})
        Me.rpALATI.Name = "rpALATI"
        Me.rpALATI.Text = "aLaTi"
        '
        'rpgALVirnani
        '
        Me.rpgALVirnani.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgALVirnani.ItemLinks.Add(Me.ALVirmani)
        Me.rpgALVirnani.Name = "rpgALVirnani"
        Me.rpgALVirnani.Text = "viRmaNi"
        '
        'rpgALObrasci
        '
        Me.rpgALObrasci.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgALObrasci.ItemLinks.Add(Me.ALObrazac1450)
        Me.rpgALObrasci.ItemLinks.Add(Me.ALCirkularnaPisma)
        Me.rpgALObrasci.Name = "rpgALObrasci"
        Me.rpgALObrasci.Text = "ObRasCI"
        '
        'rpgALPutni
        '
        Me.rpgALPutni.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgALPutni.ItemLinks.Add(Me.ALPutniNalozi)
        Me.rpgALPutni.ItemLinks.Add(Me.ALPutniVozila)
        Me.rpgALPutni.ItemLinks.Add(Me.ALPutniTeretni)
        Me.rpgALPutni.ItemLinks.Add(Me.ALPutniIno)
        Me.rpgALPutni.Name = "rpgALPutni"
        Me.rpgALPutni.Text = "pUtNI NaloZi"
        '
        'rpgALOstalo
        '
        Me.rpgALOstalo.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgALOstalo.ItemLinks.Add(Me.ALAutoFaktureMenu)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALDocumnetManager)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALCjeneDobavljaca)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALEvidencije)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALIsporuke)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALRascjepi)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALKontole)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALUgovoriKupci)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALUgovoriDobavljaci)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALCRMMenu)
        Me.rpgALOstalo.ItemLinks.Add(Me.btnALKnjigaRokova)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALSQLExportM)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALOtplatniPlanovi)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALProgramVjernosti)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALAVR)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALUgovoriTemplate)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALLFisalizacija)
        Me.rpgALOstalo.ItemLinks.Add(Me.ALL_CloudCallCentar)
        Me.rpgALOstalo.Name = "rpgALOstalo"
        Me.rpgALOstalo.Text = "oStaLo"
        '
        'rpgPOMOC
        '
        Me.rpgPOMOC.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPOMOC.ItemLinks.Add(Me.btnPOMFiskalni)
        Me.rpgPOMOC.ItemLinks.Add(Me.btnPOMOProgramu)
        Me.rpgPOMOC.ItemLinks.Add(Me.btnPOMPomoc)
        Me.rpgPOMOC.ItemLinks.Add(Me.btnPOMResetProzora)
        Me.rpgPOMOC.Name = "rpgPOMOC"
        Me.rpgPOMOC.Text = "pomOC"
        '
        'rpgZadruge
        '
        Me.rpgZadruge.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgZadruge.ItemLinks.Add(Me.btnALUlazZadruge)
        Me.rpgZadruge.ItemLinks.Add(Me.btnALIzlazZadruge)
        Me.rpgZadruge.Name = "rpgZadruge"
        Me.rpgZadruge.Text = "zadrUgE"
        '
        'rpWEB
        '
        Me.rpWEB.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgWEBRazmjena, Me.rpgWEBPostavke, Me.rpgWEBServisi})
        Me.rpWEB.Name = "rpWEB"
        Me.rpWEB.Text = "weB"
        '
        'rpgWEBRazmjena
        '
        Me.rpgWEBRazmjena.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgWEBRazmjena.Name = "rpgWEBRazmjena"
        Me.rpgWEBRazmjena.Text = "raZmjeNa"
        '
        'rpgWEBPostavke
        '
        Me.rpgWEBPostavke.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgWEBPostavke.Name = "rpgWEBPostavke"
        Me.rpgWEBPostavke.Text = "poStaVke"
        '
        'rpgWEBServisi
        '
        Me.rpgWEBServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgWEBServisi.Name = "rpgWEBServisi"
        Me.rpgWEBServisi.Text = "sErVisi"
        '
        'rpHOTEL
        '
        Me.rpHOTEL.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgHotelMain, Me.rpgHotelListe, Me.rpgHotelMaintenance, Me.rpgHotelSifrarnici})
        Me.rpHOTEL.Name = "rpHOTEL"
        Me.rpHOTEL.Text = "rpHoTEl"
        '
        'rpgHotelMain
        '
        Me.rpgHotelMain.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgHotelMain.ItemLinks.Add(Me.hotFrontDesk)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotRezervacija)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotCheckIn)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotResources)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotExtraPrint)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotBlagajna)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotZurnal)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotKreiranjeFakture)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotFakture)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotExOffice)
        Me.rpgHotelMain.ItemLinks.Add(Me.hotSafe)
        Me.rpgHotelMain.Name = "rpgHotelMain"
        Me.rpgHotelMain.Text = "Front Desk"
        '
        'rpgHotelListe
        '
        Me.rpgHotelListe.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgHotelListe.ItemLinks.Add(Me.hotDnevnik)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotListaDolazaka)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotListaOdlazaka)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotGuestHistory)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotFolio)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotNepotvrdjeno)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotelIzvjestajiMenu)
        Me.rpgHotelListe.ItemLinks.Add(Me.hotStatistika)
        Me.rpgHotelListe.Name = "rpgHotelListe"
        Me.rpgHotelListe.Text = "liste gostiju"
        '
        'rpgHotelMaintenance
        '
        Me.rpgHotelMaintenance.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgHotelMaintenance.ItemLinks.Add(Me.hotPospremanje)
        Me.rpgHotelMaintenance.ItemLinks.Add(Me.hotMaintenance)
        Me.rpgHotelMaintenance.ItemLinks.Add(Me.hotPoruke)
        Me.rpgHotelMaintenance.Name = "rpgHotelMaintenance"
        Me.rpgHotelMaintenance.Text = "maintenance"
        '
        'rpgHotelSifrarnici
        '
        Me.rpgHotelSifrarnici.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotObjekti)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotTipoviSoba)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotKategorijeSoba)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotSobe)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotEvents)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotRates)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotComplex)
        Me.rpgHotelSifrarnici.ItemLinks.Add(Me.hotPovratNaloga)
        Me.rpgHotelSifrarnici.Name = "rpgHotelSifrarnici"
        Me.rpgHotelSifrarnici.Text = "hotel sifrarnici"
        '
        'rpREAL
        '
        Me.rpREAL.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgReal, Me.rpgRealSifrarnici, Me.rpgRealIP, Me.rpgRealIzvjestaji})
        Me.rpREAL.Name = "rpREAL"
        Me.rpREAL.Text = "rpReal"
        '
        'rpgReal
        '
        Me.rpgReal.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgReal.ItemLinks.Add(Me.realUgovori)
        Me.rpgReal.ItemLinks.Add(Me.realAuto)
        Me.rpgReal.Name = "rpgReal"
        Me.rpgReal.Text = "real ESTATE"
        '
        'rpgRealSifrarnici
        '
        Me.rpgRealSifrarnici.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realObjekti)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realPoslovni)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realCijene)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realVrsteIzvedbe)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realVrsteDjelatnosti)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realEurostat)
        Me.rpgRealSifrarnici.ItemLinks.Add(Me.realUskladjivanje)
        Me.rpgRealSifrarnici.Name = "rpgRealSifrarnici"
        Me.rpgRealSifrarnici.Text = "sifrarnici"
        '
        'rpgRealIP
        '
        Me.rpgRealIP.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgRealIP.ItemLinks.Add(Me.realIPStruja)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPVoda)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPPlin)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPToplaVoda)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPGrijanje)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPHladjenje)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPLozUlje)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPPromet)
        Me.rpgRealIP.ItemLinks.Add(Me.realIPGodisnji)
        Me.rpgRealIP.Name = "rpgRealIP"
        Me.rpgRealIP.Text = "rpgRealIP"
        '
        'rpgRealIzvjestaji
        '
        Me.rpgRealIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgRealIzvjestaji.ItemLinks.Add(Me.btnRealIzvjestajKupci)
        Me.rpgRealIzvjestaji.ItemLinks.Add(Me.btnRealIzvjestajiDobavljaci)
        Me.rpgRealIzvjestaji.ItemLinks.Add(Me.btnRealIzvjestaji)
        Me.rpgRealIzvjestaji.ItemLinks.Add(Me.btnRealExcel)
        Me.rpgRealIzvjestaji.Name = "rpgRealIzvjestaji"
        Me.rpgRealIzvjestaji.Text = "rpgRealIzvjestaji"
        '
        'rpBuild
        '
        Me.rpBuild.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgBuild, Me.rpgNormativi})
        Me.rpBuild.Name = "rpBuild"
        Me.rpBuild.Text = "BuIlD"
        '
        'rpgBuild
        '
        Me.rpgBuild.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgBuild.ItemLinks.Add(Me.buildPonude)
        Me.rpgBuild.Name = "rpgBuild"
        Me.rpgBuild.Text = "rpgBuild"
        '
        'rpgNormativi
        '
        Me.rpgNormativi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgNormativi.ItemLinks.Add(Me.buildNormativi)
        Me.rpgNormativi.ItemLinks.Add(Me.buildMaterijali)
        Me.rpgNormativi.ItemLinks.Add(Me.buildMasine)
        Me.rpgNormativi.ItemLinks.Add(Me.buildImportExcel)
        Me.rpgNormativi.Name = "rpgNormativi"
        Me.rpgNormativi.Text = "normatiVI"
        '
        'rpSERVISI
        '
        Me.rpSERVISI.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgServisi, Me.rpgServisiSifrarnici, Me.rpgServisiPostavke, Me.rpgServisiIzvjestaji})
        Me.rpSERVISI.Name = "rpSERVISI"
        Me.rpSERVISI.Text = "serVIsi"
        '
        'rpgServisi
        '
        Me.rpgServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgServisi.ItemLinks.Add(Me.btnSV_VelNalozi)
        Me.rpgServisi.ItemLinks.Add(Me.btnSV_MalNalozi)
        Me.rpgServisi.Name = "rpgServisi"
        Me.rpgServisi.Text = "serviSI"
        '
        'rpgServisiSifrarnici
        '
        Me.rpgServisiSifrarnici.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgServisiSifrarnici.ItemLinks.Add(Me.btnSV_Vozila)
        Me.rpgServisiSifrarnici.ItemLinks.Add(Me.btnSV_Marke)
        Me.rpgServisiSifrarnici.ItemLinks.Add(Me.btnSV_Vrste)
        Me.rpgServisiSifrarnici.ItemLinks.Add(Me.btnSV_Karoserija)
        Me.rpgServisiSifrarnici.Name = "rpgServisiSifrarnici"
        Me.rpgServisiSifrarnici.Text = "rpgServisiSifrarnici"
        '
        'rpgServisiPostavke
        '
        Me.rpgServisiPostavke.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgServisiPostavke.ItemLinks.Add(Me.btnSV_Norme)
        Me.rpgServisiPostavke.ItemLinks.Add(Me.btnSV_Postavke)
        Me.rpgServisiPostavke.Name = "rpgServisiPostavke"
        Me.rpgServisiPostavke.Text = "rpgServisiPostavke"
        '
        'rpgServisiIzvjestaji
        '
        Me.rpgServisiIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgServisiIzvjestaji.ItemLinks.Add(Me.servisiIzvjestajiMenu)
        Me.rpgServisiIzvjestaji.Name = "rpgServisiIzvjestaji"
        Me.rpgServisiIzvjestaji.Text = "rpgServisiIzvjestaji"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.btnOnLineOffLine)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.StaticTekstBar)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrikazOsvjezavanjaBar)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 552)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibonAplikacije.SetPopupContextMenu(Me.RibbonStatusBar1, Me.AppMenuRibbon)
        Me.RibbonStatusBar1.Ribbon = Me.RibonAplikacije
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1457, 23)
        '
        'AppMenuRibbon
        '
        Me.AppMenuRibbon.Name = "AppMenuRibbon"
        Me.AppMenuRibbon.Ribbon = Me.RibonAplikacije
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2007 Blue"
        '
        'imlHotelStatusi
        '
        Me.imlHotelStatusi.ImageStream = CType(resources.GetObject("imlHotelStatusi.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlHotelStatusi.TransparentColor = System.Drawing.Color.Transparent
        Me.imlHotelStatusi.Images.SetKeyName(0, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(1, "bed01.png")
        Me.imlHotelStatusi.Images.SetKeyName(2, "bed02.png")
        Me.imlHotelStatusi.Images.SetKeyName(3, "bed03.png")
        Me.imlHotelStatusi.Images.SetKeyName(4, "bed04.png")
        Me.imlHotelStatusi.Images.SetKeyName(5, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(6, "rrr01A.png")
        Me.imlHotelStatusi.Images.SetKeyName(7, "rrr02A.png")
        Me.imlHotelStatusi.Images.SetKeyName(8, "rrr03.png")
        Me.imlHotelStatusi.Images.SetKeyName(9, "rrr04.png")
        Me.imlHotelStatusi.Images.SetKeyName(10, "Crna transparentna2.png")
        Me.imlHotelStatusi.Images.SetKeyName(11, "mailnew2.png")
        Me.imlHotelStatusi.Images.SetKeyName(12, "mailnew1.png")
        Me.imlHotelStatusi.Images.SetKeyName(13, "phone4.png")
        Me.imlHotelStatusi.Images.SetKeyName(14, "status_4g.png")
        Me.imlHotelStatusi.Images.SetKeyName(15, "status_4c.png")
        Me.imlHotelStatusi.Images.SetKeyName(16, "bed05.png")
        '
        'AlertPoruke
        '
        Me.AlertPoruke.AllowHotTrack = False
        Me.AlertPoruke.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AlertPoruke.AppearanceCaption.Options.UseFont = True
        Me.AlertPoruke.AppearanceText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AlertPoruke.AppearanceText.Options.UseFont = True
        Me.AlertPoruke.AutoHeight = True
        Me.AlertPoruke.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Fast
        Me.AlertPoruke.ShowPinButton = False
        Me.AlertPoruke.ShowToolTips = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Center
        Me.BackgroundImageStore = CType(resources.GetObject("$this.BackgroundImageStore"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1457, 575)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibonAplikacije)
        Me.IconOptions.Icon = CType(resources.GetObject("MainForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "MainForm"
        Me.Ribbon = Me.RibonAplikacije
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "MainForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibonAplikacije, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppMenuOsnovni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AppMenuRibbon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
