Partial Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btnSV_Norme.ImageOptions.Image = CType(resources.GetObject("btnSV_Norme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSV_Norme.ImageOptions.LargeImage = CType(resources.GetObject("btnSV_Norme.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSV_Norme.Name = "btnSV_Norme"
        Me.btnSV_Postavke.Caption = "btnSV_Postavke"
        Me.btnSV_Postavke.Id = 358
        Me.btnSV_Postavke.ImageOptions.Image = CType(resources.GetObject("btnSV_Postavke.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSV_Postavke.ImageOptions.LargeImage = CType(resources.GetObject("btnSV_Postavke.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnSV_Postavke.Name = "btnSV_Postavke"
        Me.ALKontole.Caption = "ALKontole"
        Me.ALKontole.Id = 22
        Me.ALKontole.ImageOptions.Image = CType(resources.GetObject("ALKontole.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontole.ImageOptions.LargeImage = CType(resources.GetObject("ALKontole.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALKontole.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontole_UprisjecenjeNC), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontole_UplateMP), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontrole_Knjizenja), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontole_FaktPred), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontroleRM_GK), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontrola_Robno), New DevExpress.XtraBars.LinkPersistInfo(Me.ALKontole_Cijene), New DevExpress.XtraBars.LinkPersistInfo(Me.btnALTRIM, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnALJIBPIB), New DevExpress.XtraBars.LinkPersistInfo(Me.ALQuaremexImport, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ALZZOIRImport)})
        Me.ALKontole.Name = "ALKontole"
        Me.ALKontole_UprisjecenjeNC.Caption = "ALKontole_UprisjecenjeNC"
        Me.ALKontole_UprisjecenjeNC.Id = 361
        Me.ALKontole_UprisjecenjeNC.ImageOptions.Image = CType(resources.GetObject("ALKontole_UprisjecenjeNC.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontole_UprisjecenjeNC.Name = "ALKontole_UprisjecenjeNC"
        Me.ALKontole_UplateMP.Caption = "ALKontole_UplateMP"
        Me.ALKontole_UplateMP.Id = 362
        Me.ALKontole_UplateMP.ImageOptions.Image = CType(resources.GetObject("ALKontole_UplateMP.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontole_UplateMP.Name = "ALKontole_UplateMP"
        Me.ALKontrole_Knjizenja.Caption = "ALKontrole_Knjizenja"
        Me.ALKontrole_Knjizenja.Id = 363
        Me.ALKontrole_Knjizenja.ImageOptions.Image = CType(resources.GetObject("ALKontrole_Knjizenja.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontrole_Knjizenja.Name = "ALKontrole_Knjizenja"
        Me.ALKontole_FaktPred.Caption = "ALKontole_FaktPred"
        Me.ALKontole_FaktPred.Id = 433
        Me.ALKontole_FaktPred.ImageOptions.Image = CType(resources.GetObject("ALKontole_FaktPred.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontole_FaktPred.Name = "ALKontole_FaktPred"
        Me.ALKontroleRM_GK.Caption = "ALKontroleRM_GK"
        Me.ALKontroleRM_GK.Id = 446
        Me.ALKontroleRM_GK.ImageOptions.Image = CType(resources.GetObject("ALKontroleRM_GK.ImageOptions.Image"), System.Drawing.Image)
        Me.ALKontroleRM_GK.Name = "ALKontroleRM_GK"
        Me.ALKontrola_Robno.Caption = "Kontrola Robno..."
        Me.ALKontrola_Robno.Id = 514
        Me.ALKontrola_Robno.Name = "ALKontrola_Robno"
        Me.ALKontole_Cijene.Caption = "ALKontole_Cijene"
        Me.ALKontole_Cijene.Id = 523
        Me.ALKontole_Cijene.Name = "ALKontole_Cijene"
        Me.btnALTRIM.Caption = "TRIM"
        Me.btnALTRIM.Id = 533
        Me.btnALTRIM.Name = "btnALTRIM"
        Me.btnALJIBPIB.Caption = "JIB <-> PIB"
        Me.btnALJIBPIB.Id = 4
        Me.btnALJIBPIB.Name = "btnALJIBPIB"
        Me.ALQuaremexImport.Caption = "QUAREMEX Import..."
        Me.ALQuaremexImport.Id = 505
        Me.ALQuaremexImport.ImageOptions.Image = CType(resources.GetObject("ALQuaremexImport.ImageOptions.Image"), System.Drawing.Image)
        Me.ALQuaremexImport.Name = "ALQuaremexImport"
        Me.ALZZOIRImport.Caption = "ZENDELOR Import..."
        Me.ALZZOIRImport.Id = 22
        Me.ALZZOIRImport.ImageOptions.Image = CType(resources.GetObject("ALZZOIRImport.ImageOptions.Image"), System.Drawing.Image)
        Me.ALZZOIRImport.Name = "ALZZOIRImport"
        Me.SIFBudzet.Caption = "SIFBudzet"
        Me.SIFBudzet.Id = 381
        Me.SIFBudzet.ImageOptions.Image = CType(resources.GetObject("SIFBudzet.ImageOptions.Image"), System.Drawing.Image)
        Me.SIFBudzet.ImageOptions.LargeImage = CType(resources.GetObject("SIFBudzet.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SIFBudzet.Name = "SIFBudzet"
        Me.btnVPPomDok.Caption = "btnVPPomDok"
        Me.btnVPPomDok.Id = 382
        Me.btnVPPomDok.ImageOptions.Image = CType(resources.GetObject("btnVPPomDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVPPomDok.Name = "btnVPPomDok"
        Me.btnMPPomDok.Caption = "btnMPPomDok"
        Me.btnMPPomDok.Id = 383
        Me.btnMPPomDok.ImageOptions.Image = CType(resources.GetObject("btnMPPomDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMPPomDok.Name = "btnMPPomDok"
        Me.btnPROPomDok.Caption = "btnPROPomDok"
        Me.btnPROPomDok.Id = 384
        Me.btnPROPomDok.ImageOptions.Image = CType(resources.GetObject("btnPROPomDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPROPomDok.Name = "btnPROPomDok"
        Me.btnPLAEvidencija.Caption = "btnPLAEvidencija"
        Me.btnPLAEvidencija.Id = 389
        Me.btnPLAEvidencija.ImageOptions.Image = CType(resources.GetObject("btnPLAEvidencija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPLAEvidencija.ImageOptions.LargeImage = CType(resources.GetObject("btnPLAEvidencija.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPLAEvidencija.Name = "btnPLAEvidencija"
        Me.ALCRM.Caption = "crm"
        Me.ALCRM.Id = 390
        Me.ALCRM.ImageOptions.Image = CType(resources.GetObject("ALCRM.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRM.ImageOptions.LargeImage = CType(resources.GetObject("ALCRM.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALCRM.Name = "ALCRM"
        Me.StaticTekstBar.Caption = "Osvježavanje"
        Me.StaticTekstBar.Id = 393
        Me.StaticTekstBar.Name = "StaticTekstBar"
        Me.servisiIzvjestajiMenu.Caption = "izvjeStaJi"
        Me.servisiIzvjestajiMenu.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.servisiIzvjestajiMenu.Id = 394
        Me.servisiIzvjestajiMenu.ImageOptions.Image = CType(resources.GetObject("servisiIzvjestajiMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.servisiIzvjestajiMenu.ImageOptions.LargeImage = CType(resources.GetObject("servisiIzvjestajiMenu.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.servisiIzvjestajiMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SER_Periodicni)})
        Me.servisiIzvjestajiMenu.Name = "servisiIzvjestajiMenu"
        Me.SER_Periodicni.Caption = "SER_Periodicni"
        Me.SER_Periodicni.Id = 473
        Me.SER_Periodicni.ImageOptions.Image = CType(resources.GetObject("SER_Periodicni.ImageOptions.Image"), System.Drawing.Image)
        Me.SER_Periodicni.Name = "SER_Periodicni"
        Me.btnVOLObracun.Caption = "btnVOLObracun"
        Me.btnVOLObracun.Id = 395
        Me.btnVOLObracun.ImageOptions.Image = CType(resources.GetObject("btnVOLObracun.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVOLObracun.ImageOptions.LargeImage = CType(resources.GetObject("btnVOLObracun.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVOLObracun.Name = "btnVOLObracun"
        Me.btnVPNivlecijaRS.Caption = "btnVPNivlecijaRS"
        Me.btnVPNivlecijaRS.Id = 413
        Me.btnVPNivlecijaRS.ImageOptions.Image = CType(resources.GetObject("btnVPNivlecijaRS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVPNivlecijaRS.ImageOptions.LargeImage = CType(resources.GetObject("btnVPNivlecijaRS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVPNivlecijaRS.Name = "btnVPNivlecijaRS"
        Me.btnALKnjigaRokova.Caption = "knjiga rokova"
        Me.btnALKnjigaRokova.Id = 423
        Me.btnALKnjigaRokova.ImageOptions.Image = CType(resources.GetObject("btnALKnjigaRokova.ImageOptions.Image"), System.Drawing.Image)
        Me.btnALKnjigaRokova.ImageOptions.LargeImage = CType(resources.GetObject("btnALKnjigaRokova.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnALKnjigaRokova.Name = "btnALKnjigaRokova"
        Me.btnPLAUgovoriStatistika.Caption = "btnPLAUgovoriStatistika"
        Me.btnPLAUgovoriStatistika.Id = 427
        Me.btnPLAUgovoriStatistika.ImageOptions.Image = CType(resources.GetObject("btnPLAUgovoriStatistika.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPLAUgovoriStatistika.ImageOptions.LargeImage = CType(resources.GetObject("btnPLAUgovoriStatistika.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPLAUgovoriStatistika.Name = "btnPLAUgovoriStatistika"
        Me.ALSQLExportM.Caption = "ALSQLExportM"
        Me.ALSQLExportM.Id = 429
        Me.ALSQLExportM.ImageOptions.Image = CType(resources.GetObject("ALSQLExportM.ImageOptions.Image"), System.Drawing.Image)
        Me.ALSQLExportM.ImageOptions.LargeImage = CType(resources.GetObject("ALSQLExportM.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALSQLExportM.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ALSQLExportM_Grid), New DevExpress.XtraBars.LinkPersistInfo(Me.ALSQLExportM_Pivot), New DevExpress.XtraBars.LinkPersistInfo(Me.ALSQLExportM_Stablo), New DevExpress.XtraBars.LinkPersistInfo(Me.ALSQLExportM_EDI, True)})
        Me.ALSQLExportM.Name = "ALSQLExportM"
        Me.ALSQLExportM_Grid.Caption = "ALSQLExportM_Grid"
        Me.ALSQLExportM_Grid.Id = 430
        Me.ALSQLExportM_Grid.ImageOptions.Image = CType(resources.GetObject("ALSQLExportM_Grid.ImageOptions.Image"), System.Drawing.Image)
        Me.ALSQLExportM_Grid.Name = "ALSQLExportM_Grid"
        Me.ALSQLExportM_Pivot.Caption = "ALSQLExportM_Pivot"
        Me.ALSQLExportM_Pivot.Id = 431
        Me.ALSQLExportM_Pivot.ImageOptions.Image = CType(resources.GetObject("ALSQLExportM_Pivot.ImageOptions.Image"), System.Drawing.Image)
        Me.ALSQLExportM_Pivot.Name = "ALSQLExportM_Pivot"
        Me.ALSQLExportM_Stablo.Caption = "ALSQLExportM_Stablo"
        Me.ALSQLExportM_Stablo.Id = 447
        Me.ALSQLExportM_Stablo.ImageOptions.Image = CType(resources.GetObject("ALSQLExportM_Stablo.ImageOptions.Image"), System.Drawing.Image)
        Me.ALSQLExportM_Stablo.Name = "ALSQLExportM_Stablo"
        Me.ALSQLExportM_EDI.Caption = "ALSQLExportM_EDI"
        Me.ALSQLExportM_EDI.Id = 432
        Me.ALSQLExportM_EDI.ImageOptions.Image = CType(resources.GetObject("ALSQLExportM_EDI.ImageOptions.Image"), System.Drawing.Image)
        Me.ALSQLExportM_EDI.Name = "ALSQLExportM_EDI"
        Me.hotZurnal.Caption = "zurnal"
        Me.hotZurnal.Id = 442
        Me.hotZurnal.ImageOptions.Image = CType(resources.GetObject("hotZurnal.ImageOptions.Image"), System.Drawing.Image)
        Me.hotZurnal.ImageOptions.LargeImage = CType(resources.GetObject("hotZurnal.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotZurnal.Name = "hotZurnal"
        Me.hotFakture.Caption = "fakture"
        Me.hotFakture.Id = 443
        Me.hotFakture.ImageOptions.Image = CType(resources.GetObject("hotFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.hotFakture.ImageOptions.LargeImage = CType(resources.GetObject("hotFakture.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotFakture.Name = "hotFakture"
        Me.hotStatistika.Caption = "statistika"
        Me.hotStatistika.Id = 444
        Me.hotStatistika.ImageOptions.Image = CType(resources.GetObject("hotStatistika.ImageOptions.Image"), System.Drawing.Image)
        Me.hotStatistika.ImageOptions.LargeImage = CType(resources.GetObject("hotStatistika.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotStatistika.Name = "hotStatistika"
        Me.hotBlagajna.Caption = "hotBlagajna"
        Me.hotBlagajna.Id = 445
        Me.hotBlagajna.ImageOptions.Image = CType(resources.GetObject("hotBlagajna.ImageOptions.Image"), System.Drawing.Image)
        Me.hotBlagajna.ImageOptions.LargeImage = CType(resources.GetObject("hotBlagajna.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotBlagajna.Name = "hotBlagajna"
        Me.hotPovratNaloga.Caption = "hotPovratNaloga"
        Me.hotPovratNaloga.Id = 448
        Me.hotPovratNaloga.ImageOptions.Image = CType(resources.GetObject("hotPovratNaloga.ImageOptions.Image"), System.Drawing.Image)
        Me.hotPovratNaloga.ImageOptions.LargeImage = CType(resources.GetObject("hotPovratNaloga.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotPovratNaloga.Name = "hotPovratNaloga"
        Me.hotKreiranjeFakture.Caption = "kreiranje fakture"
        Me.hotKreiranjeFakture.Id = 450
        Me.hotKreiranjeFakture.ImageOptions.Image = CType(resources.GetObject("hotKreiranjeFakture.ImageOptions.Image"), System.Drawing.Image)
        Me.hotKreiranjeFakture.ImageOptions.LargeImage = CType(resources.GetObject("hotKreiranjeFakture.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotKreiranjeFakture.Name = "hotKreiranjeFakture"
        Me.PrikazOsvjezavanjaBar.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrikazOsvjezavanjaBar.Caption = "Progres osvježavanja"
        Me.PrikazOsvjezavanjaBar.Id = 452
        Me.PrikazOsvjezavanjaBar.Name = "PrikazOsvjezavanjaBar"
        Me.btnFUTKU.Caption = "btnFUTKU"
        Me.btnFUTKU.Id = 455
        Me.btnFUTKU.Name = "btnFUTKU"
        Me.SIFVauceri.Caption = "SIFVauceri"
        Me.SIFVauceri.Id = 468
        Me.SIFVauceri.ImageOptions.Image = CType(resources.GetObject("SIFVauceri.ImageOptions.Image"), System.Drawing.Image)
        Me.SIFVauceri.ImageOptions.LargeImage = CType(resources.GetObject("SIFVauceri.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SIFVauceri.Name = "SIFVauceri"
        Me.SER_Kontrolni.Caption = "SER_Kontrolni"
        Me.SER_Kontrolni.Id = 474
        Me.SER_Kontrolni.ImageOptions.Image = CType(resources.GetObject("SER_Kontrolni.ImageOptions.Image"), System.Drawing.Image)
        Me.SER_Kontrolni.Name = "SER_Kontrolni"
        Me.hotelIzvjestajiMenu.Caption = "izvjestaji"
        Me.hotelIzvjestajiMenu.Id = 481
        Me.hotelIzvjestajiMenu.ImageOptions.Image = CType(resources.GetObject("hotelIzvjestajiMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.hotelIzvjestajiMenu.ImageOptions.LargeImage = CType(resources.GetObject("hotelIzvjestajiMenu.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.hotelIzvjestajiMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.HOT_Nacionalost)})
        Me.hotelIzvjestajiMenu.Name = "hotelIzvjestajiMenu"
        Me.HOT_Nacionalost.Caption = "HOT_Nacionalost"
        Me.HOT_Nacionalost.Id = 483
        Me.HOT_Nacionalost.ImageOptions.Image = CType(resources.GetObject("HOT_Nacionalost.ImageOptions.Image"), System.Drawing.Image)
        Me.HOT_Nacionalost.Name = "HOT_Nacionalost"
        Me.ALOtplatniPlanovi.Caption = "ALOtplatniPlanovi"
        Me.ALOtplatniPlanovi.Id = 484
        Me.ALOtplatniPlanovi.ImageOptions.Image = CType(resources.GetObject("ALOtplatniPlanovi.ImageOptions.Image"), System.Drawing.Image)
        Me.ALOtplatniPlanovi.ImageOptions.LargeImage = CType(resources.GetObject("ALOtplatniPlanovi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALOtplatniPlanovi.Name = "ALOtplatniPlanovi"
        Me.ALAutoFaktureMenu.Caption = "ALAutoFaktureMenu"
        Me.ALAutoFaktureMenu.Id = 485
        Me.ALAutoFaktureMenu.ImageOptions.Image = CType(resources.GetObject("ALAutoFaktureMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.ALAutoFaktureMenu.ImageOptions.LargeImage = CType(resources.GetObject("ALAutoFaktureMenu.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALAutoFaktureMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ALAutoFakture), New DevExpress.XtraBars.LinkPersistInfo(Me.ALAutoTemplate)})
        Me.ALAutoFaktureMenu.Name = "ALAutoFaktureMenu"
        Me.ALAutoTemplate.Caption = "ALAutoTemplate"
        Me.ALAutoTemplate.Id = 486
        Me.ALAutoTemplate.ImageOptions.Image = CType(resources.GetObject("ALAutoTemplate.ImageOptions.Image"), System.Drawing.Image)
        Me.ALAutoTemplate.Name = "ALAutoTemplate"
        Me.realEurostat.Caption = "realEurostat"
        Me.realEurostat.Id = 487
        Me.realEurostat.ImageOptions.Image = CType(resources.GetObject("realEurostat.ImageOptions.Image"), System.Drawing.Image)
        Me.realEurostat.ImageOptions.LargeImage = CType(resources.GetObject("realEurostat.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.realEurostat.Name = "realEurostat"
        Me.btnRealIzvjestaji.Caption = "izvestaji"
        Me.btnRealIzvjestaji.Id = 488
        Me.btnRealIzvjestaji.ImageOptions.Image = CType(resources.GetObject("btnRealIzvjestaji.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRealIzvjestaji.ImageOptions.LargeImage = CType(resources.GetObject("btnRealIzvjestaji.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnRealIzvjestaji.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnRealIzvjestaji_Rekapitulacija)})
        Me.btnRealIzvjestaji.Name = "btnRealIzvjestaji"
        Me.btnRealIzvjestaji_Rekapitulacija.Caption = "btnRealIzvjestaji_Rekapitulacija"
        Me.btnRealIzvjestaji_Rekapitulacija.Id = 489
        Me.btnRealIzvjestaji_Rekapitulacija.ImageOptions.Image = CType(resources.GetObject("btnRealIzvjestaji_Rekapitulacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRealIzvjestaji_Rekapitulacija.Name = "btnRealIzvjestaji_Rekapitulacija"
        Me.btnVPReversi.Caption = "btnVPReversi"
        Me.btnVPReversi.Id = 492
        Me.btnVPReversi.ImageOptions.Image = CType(resources.GetObject("btnVPReversi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVPReversi.ImageOptions.LargeImage = CType(resources.GetObject("btnVPReversi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnVPReversi.Name = "btnVPReversi"
        Me.btnMPReversi.Caption = "btnMPReversi"
        Me.btnMPReversi.Id = 493
        Me.btnMPReversi.ImageOptions.Image = CType(resources.GetObject("btnMPReversi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMPReversi.ImageOptions.LargeImage = CType(resources.GetObject("btnMPReversi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnMPReversi.Name = "btnMPReversi"
        Me.btnPROReversi.Caption = "btnPROReversi"
        Me.btnPROReversi.Id = 494
        Me.btnPROReversi.ImageOptions.Image = CType(resources.GetObject("btnPROReversi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPROReversi.ImageOptions.LargeImage = CType(resources.GetObject("btnPROReversi.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnPROReversi.Name = "btnPROReversi"
        Me.btnExportSymerex.Caption = "Export Symerex"
        Me.btnExportSymerex.Id = 495
        Me.btnExportSymerex.ImageOptions.Image = CType(resources.GetObject("btnExportSymerex.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportSymerex.Name = "btnExportSymerex"
        Me.ALAVR.Caption = "AVR/PVR"
        Me.ALAVR.Id = 512
        Me.ALAVR.ImageOptions.Image = CType(resources.GetObject("ALAVR.ImageOptions.Image"), System.Drawing.Image)
        Me.ALAVR.ImageOptions.LargeImage = CType(resources.GetObject("ALAVR.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALAVR.Name = "ALAVR"
        Me.ALUgovoriTemplate.Caption = "ALUgovoriTemplate"
        Me.ALUgovoriTemplate.Id = 516
        Me.ALUgovoriTemplate.ImageOptions.Image = CType(resources.GetObject("ALUgovoriTemplate.ImageOptions.Image"), System.Drawing.Image)
        Me.ALUgovoriTemplate.ImageOptions.LargeImage = CType(resources.GetObject("ALUgovoriTemplate.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALUgovoriTemplate.Name = "ALUgovoriTemplate"
        Me.ALLFisalizacija.Caption = "Fiskalizacija"
        Me.ALLFisalizacija.Id = 518
        Me.ALLFisalizacija.ImageOptions.Image = CType(resources.GetObject("ALLFisalizacija.ImageOptions.Image"), System.Drawing.Image)
        Me.ALLFisalizacija.ImageOptions.LargeImage = CType(resources.GetObject("ALLFisalizacija.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALLFisalizacija.Name = "ALLFisalizacija"
        Me.ALL_CloudCallCentar.Caption = "Call Center"
        Me.ALL_CloudCallCentar.Id = 519
        Me.ALL_CloudCallCentar.ImageOptions.Image = CType(resources.GetObject("ALL_CloudCallCentar.ImageOptions.Image"), System.Drawing.Image)
        Me.ALL_CloudCallCentar.ImageOptions.LargeImage = CType(resources.GetObject("ALL_CloudCallCentar.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALL_CloudCallCentar.Name = "ALL_CloudCallCentar"
        Me.SSInvetura.Caption = "SSInvetura"
        Me.SSInvetura.Id = 520
        Me.SSInvetura.ImageOptions.Image = CType(resources.GetObject("SSInvetura.ImageOptions.Image"), System.Drawing.Image)
        Me.SSInvetura.ImageOptions.LargeImage = CType(resources.GetObject("SSInvetura.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SSInvetura.Name = "SSInvetura"
        Me.ALProgramVjernosti.Caption = "ALProgramVjernosti"
        Me.ALProgramVjernosti.Id = 525
        Me.ALProgramVjernosti.ImageOptions.Image = CType(resources.GetObject("ALProgramVjernosti.ImageOptions.Image"), System.Drawing.Image)
        Me.ALProgramVjernosti.ImageOptions.LargeImage = CType(resources.GetObject("ALProgramVjernosti.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALProgramVjernosti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ALLyoness), New DevExpress.XtraBars.LinkPersistInfo(Me.ALEvsazaKorisnici, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ALEvsazaCard), New DevExpress.XtraBars.LinkPersistInfo(Me.ALMalCardGrupe), New DevExpress.XtraBars.LinkPersistInfo(Me.ALMalBonitetniPeriodi), New DevExpress.XtraBars.LinkPersistInfo(Me.ALMalCardAkcije)})
        Me.ALProgramVjernosti.Name = "ALProgramVjernosti"
        Me.ALLyoness.Caption = "ALLyoness"
        Me.ALLyoness.Id = 526
        Me.ALLyoness.ImageOptions.Image = CType(resources.GetObject("ALLyoness.ImageOptions.Image"), System.Drawing.Image)
        Me.ALLyoness.Name = "ALLyoness"
        Me.ALEvsazaKorisnici.Caption = "ALEvsazaKorisnici"
        Me.ALEvsazaKorisnici.Id = 527
        Me.ALEvsazaKorisnici.ImageOptions.Image = CType(resources.GetObject("ALEvsazaKorisnici.ImageOptions.Image"), System.Drawing.Image)
        Me.ALEvsazaKorisnici.Name = "ALEvsazaKorisnici"
        Me.ALEvsazaCard.Caption = "ALEvsazaCard"
        Me.ALEvsazaCard.Id = 528
        Me.ALEvsazaCard.ImageOptions.Image = CType(resources.GetObject("ALEvsazaCard.ImageOptions.Image"), System.Drawing.Image)
        Me.ALEvsazaCard.Name = "ALEvsazaCard"
        Me.ALMalCardGrupe.Caption = "ALMalCardGrupe"
        Me.ALMalCardGrupe.Id = 529
        Me.ALMalCardGrupe.ImageOptions.Image = CType(resources.GetObject("ALMalCardGrupe.ImageOptions.Image"), System.Drawing.Image)
        Me.ALMalCardGrupe.Name = "ALMalCardGrupe"
        Me.ALMalBonitetniPeriodi.Caption = "ALMalBonitetniPeriodi"
        Me.ALMalBonitetniPeriodi.Id = 530
        Me.ALMalBonitetniPeriodi.ImageOptions.Image = CType(resources.GetObject("ALMalBonitetniPeriodi.ImageOptions.Image"), System.Drawing.Image)
        Me.ALMalBonitetniPeriodi.Name = "ALMalBonitetniPeriodi"
        Me.ALMalCardAkcije.Caption = "ALMalCardAkcije"
        Me.ALMalCardAkcije.Id = 531
        Me.ALMalCardAkcije.ImageOptions.Image = CType(resources.GetObject("ALMalCardAkcije.ImageOptions.Image"), System.Drawing.Image)
        Me.ALMalCardAkcije.Name = "ALMalCardAkcije"
        Me.ALCRMMenu.Caption = "crm"
        Me.ALCRMMenu.Id = 534
        Me.ALCRMMenu.ImageOptions.Image = CType(resources.GetObject("ALCRMMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMMenu.ImageOptions.LargeImage = CType(resources.GetObject("ALCRMMenu.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ALCRMMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRM), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMBA), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMArtikal), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMZurnal), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMMapa), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMRute), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMVitrine), New DevExpress.XtraBars.LinkPersistInfo(Me.ALCRMPartner)})
        Me.ALCRMMenu.Name = "ALCRMMenu"
        Me.ALCRMBA.Caption = "ALCRMBA"
        Me.ALCRMBA.Id = 535
        Me.ALCRMBA.ImageOptions.Image = CType(resources.GetObject("ALCRMBA.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMBA.Name = "ALCRMBA"
        Me.ALCRMArtikal.Caption = "ALCRMArtikal"
        Me.ALCRMArtikal.Id = 536
        Me.ALCRMArtikal.ImageOptions.Image = CType(resources.GetObject("ALCRMArtikal.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMArtikal.Name = "ALCRMArtikal"
        Me.ALCRMZurnal.Caption = "ALCRMZurnal"
        Me.ALCRMZurnal.Id = 537
        Me.ALCRMZurnal.ImageOptions.Image = CType(resources.GetObject("ALCRMZurnal.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMZurnal.Name = "ALCRMZurnal"
        Me.ALCRMMapa.Caption = "ALCRMMapa"
        Me.ALCRMMapa.Id = 538
        Me.ALCRMMapa.ImageOptions.Image = CType(resources.GetObject("ALCRMMapa.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMMapa.Name = "ALCRMMapa"
        Me.ALCRMRute.Caption = "ALCRMRute"
        Me.ALCRMRute.Id = 29
        Me.ALCRMRute.ImageOptions.Image = CType(resources.GetObject("ALCRMRute.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMRute.Name = "ALCRMRute"
        Me.ALCRMVitrine.Caption = "ALCRMVitrine"
        Me.ALCRMVitrine.Id = 30
        Me.ALCRMVitrine.ImageOptions.Image = CType(resources.GetObject("ALCRMVitrine.ImageOptions.Image"), System.Drawing.Image)
        Me.ALCRMVitrine.Name = "ALCRMVitrine"
        Me.ALCRMPartner.Caption = "ALCRMPartner"
        Me.ALCRMPartner.Id = 3
        Me.ALCRMPartner.Name = "ALCRMPartner"
        Me.gkElektroKUFKIF.Caption = "Elektronski KUF/KIF"
        Me.gkElektroKUFKIF.Id = 15
        Me.gkElektroKUFKIF.ImageOptions.Image = CType(resources.GetObject("gkElektroKUFKIF.ImageOptions.Image"), System.Drawing.Image)
        Me.gkElektroKUFKIF.ImageOptions.LargeImage = CType(resources.GetObject("gkElektroKUFKIF.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.gkElektroKUFKIF.Name = "gkElektroKUFKIF"
        Me.rpGK.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgGKUnos, Me.rpgGKPartneri, Me.rpgGKIzvjestaji, Me.rpgGKPDV, Me.rpgGKObrasci, Me.rpgGKPovrat})
        Me.rpGK.Name = "rpGK"
        Me.rpGK.Text = "glAvnA knjiGa"
        Me.rpgGKUnos.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKUnos.ItemLinks.Add(Me.GKUnosPodataka)
        Me.rpgGKUnos.Name = "rpgGKUnos"
        Me.rpgGKUnos.Text = "unoS poDataKa"
        Me.rpgGKPartneri.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKPartneri.ItemLinks.Add(Me.GKKupciMenu)
        Me.rpgGKPartneri.ItemLinks.Add(Me.GKDobavljaciMenu)
        Me.rpgGKPartneri.ItemLinks.Add(Me.GKOstaliPartneriMenu)
        Me.rpgGKPartneri.Name = "rpgGKPartneri"
        Me.rpgGKPartneri.Text = "paRtnEri"
        Me.rpgGKIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKBrzaKartica)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKKontaPromet)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKKarticeKonta)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKKarticerazne)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKBrutoBilans)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.btnGKNalozi)
        Me.rpgGKIzvjestaji.ItemLinks.Add(Me.GKOstaliIzvjestaji)
        Me.rpgGKIzvjestaji.Name = "rpgGKIzvjestaji"
        Me.rpgGKIzvjestaji.Text = "izvjeSTAji"
        Me.rpgGKPDV.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKPDV.ItemLinks.Add(Me.gkKUF)
        Me.rpgGKPDV.ItemLinks.Add(Me.gkKIF)
        Me.rpgGKPDV.ItemLinks.Add(Me.gkPDVPrijava)
        Me.rpgGKPDV.ItemLinks.Add(Me.gkElektroKUFKIF)
        Me.rpgGKPDV.ItemLinks.Add(Me.GKOstaliDokumentiMenu)
        Me.rpgGKPDV.Name = "rpgGKPDV"
        Me.rpgGKPDV.Text = "mjesecni PDV, kuF, KIf"
        Me.rpgGKObrasci.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKObrasci.ItemLinks.Add(Me.btnGKGodisnjiObrasci)
        Me.rpgGKObrasci.ItemLinks.Add(Me.btnGKStatistika)
        Me.rpgGKObrasci.ItemLinks.Add(Me.btnGKObrti)
        Me.rpgGKObrasci.Name = "rpgGKObrasci"
        Me.rpgGKObrasci.Text = "obRasCi"
        Me.rpgGKPovrat.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgGKPovrat.ItemLinks.Add(Me.GKPovratNaloga)
        Me.rpgGKPovrat.Name = "rpgGKPovrat"
        Me.rpgGKPovrat.Text = "povrat NaloGa"
        Me.rpFU.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgFU, Me.rpgUlazneFakture})
        Me.rpFU.Name = "rpFU"
        Me.rpFU.Text = "uSluGe"
        Me.rpgFU.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgFU.ItemLinks.Add(Me.btnFaktureUsluga)
        Me.rpgFU.ItemLinks.Add(Me.btnPredracuniUsluga)
        Me.rpgFU.ItemLinks.Add(Me.btnFUCjenovnik)
        Me.rpgFU.ItemLinks.Add(Me.btnFUTarife)
        Me.rpgFU.ItemLinks.Add(Me.btnFUNapomene)
        Me.rpgFU.ItemLinks.Add(Me.btnFUNaciniPlacanja)
        Me.rpgFU.ItemLinks.Add(Me.fuIzvjestaji)
        Me.rpgFU.ItemLinks.Add(Me.btnFUPovrat)
        Me.rpgFU.Name = "rpgFU"
        Me.rpgFU.Text = "fakt usluga"
        Me.rpgUlazneFakture.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgUlazneFakture.ItemLinks.Add(Me.btnUlazneFakture)
        Me.rpgUlazneFakture.ItemLinks.Add(Me.btnPovratUlazneFakture)
        Me.rpgUlazneFakture.Name = "rpgUlazneFakture"
        Me.rpgUlazneFakture.Text = "rpgUlazneFakture"
        Me.rpVP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgVPOsnovno, Me.rpgVPServisi, Me.rpgVPNarudzbe, Me.rpgVPIzvjestaji, Me.rpgVPPovrat})
        Me.rpVP.Name = "rpVP"
        Me.rpVP.Text = "veLeprodaja"
        Me.rpgVPOsnovno.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgVPOsnovno.ItemLinks.Add(Me.btnVPFakture)
        Me.rpgVPOsnovno.ItemLinks.Add(Me.btnVPPredracuni)
        Me.rpgVPOsnovno.ItemLinks.Add(Me.btnVPKalkulacije)
        Me.rpgVPOsnovno.Name = "rpgVPOsnovno"
        Me.rpgVPOsnovno.Text = "osnoVno"
        Me.rpgVPServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPDefinicijaSkladista)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPCjenovnik)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPNivlecijaRS)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPPrijenosnice)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPInventura)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPOstaliDokumenti)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPRNServisa)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPPomDok)
        Me.rpgVPServisi.ItemLinks.Add(Me.btnVPReversi)
        Me.rpgVPServisi.Name = "rpgVPServisi"
        Me.rpgVPServisi.Text = "seRviSi"
        Me.rpgVPNarudzbe.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgVPNarudzbe.ItemLinks.Add(Me.btnVPNarudzbeKupaca)
        Me.rpgVPNarudzbe.ItemLinks.Add(Me.btnVPNaruzbeDobavljaca)
        Me.rpgVPNarudzbe.Name = "rpgVPNarudzbe"
        Me.rpgVPNarudzbe.Text = "naruDzBe"
        Me.rpgVPIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgVPIzvjestaji.ItemLinks.Add(Me.btnVPArtikalInfo)
        Me.rpgVPIzvjestaji.ItemLinks.Add(Me.btnVPProdajaArtikla)
        Me.rpgVPIzvjestaji.ItemLinks.Add(Me.VPIzvjestajiMenu)
        Me.rpgVPIzvjestaji.ItemLinks.Add(Me.btnVPStatistika)
        Me.rpgVPIzvjestaji.Name = "rpgVPIzvjestaji"
        Me.rpgVPIzvjestaji.Text = "izvjEstAJI"
        Me.rpgVPPovrat.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgVPPovrat.ItemLinks.Add(Me.btnVPPovratNaloga)
        Me.rpgVPPovrat.Name = "rpgVPPovrat"
        Me.rpgVPPovrat.Text = "povrat naLOGa"
        Me.rpMP.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgMPPOS, Me.rpgMPOsnovno, Me.rpgMPServisi, Me.rpgMPNarudzbe, Me.rpgMPIzvjestaji, Me.rpgMPPovrat})
        Me.rpMP.Name = "rpMP"
        Me.rpMP.Text = "maLoProDaja"
        Me.rpgMPPOS.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPPOS.ItemLinks.Add(Me.btnMPPOS)
        Me.rpgMPPOS.Name = "rpgMPPOS"
        Me.rpgMPPOS.Text = "poS"
        Me.rpgMPOsnovno.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPOsnovno.ItemLinks.Add(Me.btnMPFakture)
        Me.rpgMPOsnovno.ItemLinks.Add(Me.btnMPPredracuni)
        Me.rpgMPOsnovno.ItemLinks.Add(Me.btnMPKalkulacije)
        Me.rpgMPOsnovno.Name = "rpgMPOsnovno"
        Me.rpgMPOsnovno.Text = "osNoVno"
        Me.rpgMPServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPDefinicijaSkladista)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPCjenovnik)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPNivelacija)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPPrijenosnice)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPInventura)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPOstaliDokumenti)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPRNServisa)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPPomDok)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPPeriodInventure)
        Me.rpgMPServisi.ItemLinks.Add(Me.btnMPReversi)
        Me.rpgMPServisi.Name = "rpgMPServisi"
        Me.rpgMPServisi.Text = "sErViSi"
        Me.rpgMPNarudzbe.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPNarudzbe.ItemLinks.Add(Me.btnMPNarudzbeKupaca)
        Me.rpgMPNarudzbe.ItemLinks.Add(Me.btnMPNaruzbeDobavljaca)
        Me.rpgMPNarudzbe.Name = "rpgMPNarudzbe"
        Me.rpgMPNarudzbe.Text = "naruDzbe"
        Me.rpgMPIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPIzvjestaji.ItemLinks.Add(Me.btnMPArtikalInfo)
        Me.rpgMPIzvjestaji.ItemLinks.Add(Me.btnMPProdajaArtikla)
        Me.rpgMPIzvjestaji.ItemLinks.Add(Me.MPIzvjestajiMenu)
        Me.rpgMPIzvjestaji.ItemLinks.Add(Me.btnMPStatistika)
        Me.rpgMPIzvjestaji.Name = "rpgMPIzvjestaji"
        Me.rpgMPIzvjestaji.Text = "iZvjEStaJi"
        Me.rpgMPPovrat.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgMPPovrat.ItemLinks.Add(Me.btnMPPovratnaloga)
        Me.rpgMPPovrat.Name = "rpgMPPovrat"
        Me.rpgMPPovrat.Text = "poVrAt NaloGa"
        Me.rpPRO.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgPROOsnovno, Me.rpgPROServisi, Me.rpgPRONarudzbe, Me.rpgPROIzvjestaji, Me.rpgPROPovrat})
        Me.rpPRO.Name = "rpPRO"
        Me.rpPRO.Text = "ProIzvoDnJa"
        Me.rpgPROOsnovno.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPROOsnovno.ItemLinks.Add(Me.btnPROFakture)
        Me.rpgPROOsnovno.ItemLinks.Add(Me.btnPROPredracuni)
        Me.rpgPROOsnovno.ItemLinks.Add(Me.btnPROKalkulacije)
        Me.rpgPROOsnovno.ItemLinks.Add(Me.btnPRORadniNalozi)
        Me.rpgPROOsnovno.Name = "rpgPROOsnovno"
        Me.rpgPROOsnovno.Text = "oSnoVnO"
        Me.rpgPROServisi.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPRODefinicijaSkladista)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROCjenovnik)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROInventura)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROPrijenosnice)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPRONormativi)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROOstaliDokumenti)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPRORNServisa)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROPomDok)
        Me.rpgPROServisi.ItemLinks.Add(Me.btnPROReversi)
        Me.rpgPROServisi.Name = "rpgPROServisi"
        Me.rpgPROServisi.Text = "SeRviSI"
        Me.rpgPRONarudzbe.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPRONarudzbe.ItemLinks.Add(Me.btnPRONarudzbeKupaca)
        Me.rpgPRONarudzbe.ItemLinks.Add(Me.btnPRONarudzbeDobavljaca)
        Me.rpgPRONarudzbe.Name = "rpgPRONarudzbe"
        Me.rpgPRONarudzbe.Text = "naruDzBe"
        Me.rpgPROIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPROIzvjestaji.ItemLinks.Add(Me.btnPROArtikalInfo)
        Me.rpgPROIzvjestaji.ItemLinks.Add(Me.btnPROProdajaArtikla)
        Me.rpgPROIzvjestaji.ItemLinks.Add(Me.PROIzvjestajiMenu)
        Me.rpgPROIzvjestaji.ItemLinks.Add(Me.btnPROStatistika)
        Me.rpgPROIzvjestaji.Name = "rpgPROIzvjestaji"
        Me.rpgPROIzvjestaji.Text = "iZvjEStaJI"
        Me.rpgPROPovrat.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgPROPovrat.ItemLinks.Add(Me.btnPROPovratNaloga)
        Me.rpgPROPovrat.Name = "rpgPROPovrat"
        Me.rpgPROPovrat.Text = "poVraT NaloGA"
        Me.rpSiS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rpgSS, Me.rpgSSIzvjestaji, Me.rpgSSPovrat, Me.rpgSI})
        Me.rpSiS.Name = "rpSiS"
        Me.rpSiS.Text = "staLna i Sitni"
        Me.rpgSS.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSS.ItemLinks.Add(Me.SSUnosPodataka)
        Me.rpgSS.ItemLinks.Add(Me.SSSifrarnik)
        Me.rpgSS.ItemLinks.Add(Me.SSReversi)
        Me.rpgSS.ItemLinks.Add(Me.SSNomGrupe)
        Me.rpgSS.ItemLinks.Add(Me.SSInvetura)
        Me.rpgSS.Name = "rpgSS"
        Me.rpgSS.Text = "sTaLna SreDStVa"
        Me.rpgSSIzvjestaji.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSBrzaKartica)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSKartice)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSNalozi)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSPlocice)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSPopisi)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSRekapitulacija)
        Me.rpgSSIzvjestaji.ItemLinks.Add(Me.btnSSPocetnoStanje)
        Me.rpgSSIzvjestaji.Name = "rpgSSIzvjestaji"
        Me.rpgSSIzvjestaji.Text = "SSizvjestaji"
        Me.rpgSSPovrat.AllowTextClipping = False
        Me.rpgSSPovrat.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSSPovrat.ItemLinks.Add(Me.btnSSPovrat)
        Me.rpgSSPovrat.Name = "rpgSSPovrat"
        Me.rpgSSPovrat.Text = "poVrat Naloga"
        Me.rpgSI.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.rpgSI.ItemLinks.Add(Me.SISifrarnik)
        Me.rpgSI.Name = "rpgSI"
        Me.rpgSI.Text = "sItNI InVenTar"
    End Sub

End Class
