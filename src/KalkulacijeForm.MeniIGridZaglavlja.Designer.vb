Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel

Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkulacijeForm))
        Me.btnImportJalteVex.Id = 54
        Me.btnImportJalteVex.ImageOptions.Image = CType(resources.GetObject("btnImportJalteVex.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportJalteVex.Name = "btnImportJalteVex"
        Me.btnImportTekDok.Caption = "btnImportTekDok"
        Me.btnImportTekDok.Id = 46
        Me.btnImportTekDok.ImageOptions.Image = CType(resources.GetObject("btnImportTekDok.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportTekDok.Name = "btnImportTekDok"
        Me.btnImportExcel.Caption = "btnImportExcel"
        Me.btnImportExcel.Id = 48
        Me.btnImportExcel.ImageOptions.Image = CType(resources.GetObject("btnImportExcel.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcel.Name = "btnImportExcel"
        Me.btnImportExcelKataloski.Caption = "btnImportExcelKataloski"
        Me.btnImportExcelKataloski.Id = 52
        Me.btnImportExcelKataloski.ImageOptions.Image = CType(resources.GetObject("btnImportExcelKataloski.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcelKataloski.Name = "btnImportExcelKataloski"
        Me.btnImportExcelBarKod.Caption = "btnImportExcelBarKod"
        Me.btnImportExcelBarKod.Id = 53
        Me.btnImportExcelBarKod.ImageOptions.Image = CType(resources.GetObject("btnImportExcelBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportExcelBarKod.Name = "btnImportExcelBarKod"
        Me.btnImportCloudXML.Caption = "btnImportCloudXML"
        Me.btnImportCloudXML.Id = 50
        Me.btnImportCloudXML.ImageOptions.Image = CType(resources.GetObject("btnImportCloudXML.ImageOptions.Image"), System.Drawing.Image)
        Me.btnImportCloudXML.Name = "btnImportCloudXML"
        Me.btnPrintRazduzniList.Caption = "btnPrintRazduzniList"
        Me.btnPrintRazduzniList.Id = 17
        Me.btnPrintRazduzniList.ImageOptions.Image = CType(resources.GetObject("btnPrintRazduzniList.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintRazduzniList.Name = "btnPrintRazduzniList"
        Me.btnKontrolaCijena.Caption = "btnKontrolaCijena"
        Me.btnKontrolaCijena.Id = 18
        Me.btnKontrolaCijena.ImageOptions.Image = CType(resources.GetObject("btnKontrolaCijena.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKontrolaCijena.Name = "btnKontrolaCijena"
        Me.btnSpajanjeKalkulacija.Caption = "btnSpajanjeKalkulacija"
        Me.btnSpajanjeKalkulacija.Id = 19
        Me.btnSpajanjeKalkulacija.ImageOptions.Image = CType(resources.GetObject("btnSpajanjeKalkulacija.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSpajanjeKalkulacija.Name = "btnSpajanjeKalkulacija"
        Me.btnPrintPovratDobavljacu.Caption = "btnPrintPovratDobavljacu"
        Me.btnPrintPovratDobavljacu.Id = 20
        Me.btnPrintPovratDobavljacu.ImageOptions.Image = CType(resources.GetObject("btnPrintPovratDobavljacu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintPovratDobavljacu.Name = "btnPrintPovratDobavljacu"
        Me.btnPrintEvidencijaMaterijala.Caption = "btnPrintEvidencijaMaterijala"
        Me.btnPrintEvidencijaMaterijala.Id = 22
        Me.btnPrintEvidencijaMaterijala.ImageOptions.Image = CType(resources.GetObject("btnPrintEvidencijaMaterijala.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintEvidencijaMaterijala.Name = "btnPrintEvidencijaMaterijala"
        Me.btnGenerisanjeNaimenovanja.Caption = "btnGenerisanjeNaimenovanja"
        Me.btnGenerisanjeNaimenovanja.Id = 23
        Me.btnGenerisanjeNaimenovanja.ImageOptions.Image = CType(resources.GetObject("btnGenerisanjeNaimenovanja.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenerisanjeNaimenovanja.Name = "btnGenerisanjeNaimenovanja"
        Me.btnKreiranjeKalkIzNarudzbi.Caption = "btnKreiranjeKalkIzNarudzbi"
        Me.btnKreiranjeKalkIzNarudzbi.Id = 24
        Me.btnKreiranjeKalkIzNarudzbi.ImageOptions.Image = CType(resources.GetObject("btnKreiranjeKalkIzNarudzbi.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKreiranjeKalkIzNarudzbi.Name = "btnKreiranjeKalkIzNarudzbi"
        Me.btnMobilniCitaci.Caption = "btnMobilniCitaci"
        Me.btnMobilniCitaci.Id = 25
        Me.btnMobilniCitaci.ImageOptions.Image = CType(resources.GetObject("btnMobilniCitaci.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMobilniCitaci.Name = "btnMobilniCitaci"
        Me.btnServisRasporedZavTroskova.Caption = "btnServisRasporedZavTroskova"
        Me.btnServisRasporedZavTroskova.Id = 26
        Me.btnServisRasporedZavTroskova.ImageOptions.Image = CType(resources.GetObject("btnServisRasporedZavTroskova.ImageOptions.Image"), System.Drawing.Image)
        Me.btnServisRasporedZavTroskova.Name = "btnServisRasporedZavTroskova"
        Me.btnPrintZbirnoPrintanje.Caption = "btnPrintZbirnoPrintanje"
        Me.btnPrintZbirnoPrintanje.Id = 27
        Me.btnPrintZbirnoPrintanje.ImageOptions.Image = CType(resources.GetObject("btnPrintZbirnoPrintanje.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintZbirnoPrintanje.Name = "btnPrintZbirnoPrintanje"
        Me.btnKreiranjeKalkIzPomocnih.Caption = "btnKreiranjeKalkIzPomocnih"
        Me.btnKreiranjeKalkIzPomocnih.Id = 28
        Me.btnKreiranjeKalkIzPomocnih.ImageOptions.Image = CType(resources.GetObject("btnKreiranjeKalkIzPomocnih.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKreiranjeKalkIzPomocnih.Name = "btnKreiranjeKalkIzPomocnih"
        Me.btnPrintPovratDobavljacu2.Caption = "btnPrintPovratDobavljacu2"
        Me.btnPrintPovratDobavljacu2.Id = 29
        Me.btnPrintPovratDobavljacu2.ImageOptions.Image = CType(resources.GetObject("btnPrintPovratDobavljacu2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintPovratDobavljacu2.Name = "btnPrintPovratDobavljacu2"
        Me.btnPrintKalkulacijeBarKod.Caption = "btnPrintKalkulacijeBarKod"
        Me.btnPrintKalkulacijeBarKod.Id = 30
        Me.btnPrintKalkulacijeBarKod.ImageOptions.Image = CType(resources.GetObject("btnPrintKalkulacijeBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintKalkulacijeBarKod.Name = "btnPrintKalkulacijeBarKod"
        Me.btnPrintPovratDobavljacuBarKod.Caption = "btnPrintPovratDobavljacuBarKod"
        Me.btnPrintPovratDobavljacuBarKod.Id = 31
        Me.btnPrintPovratDobavljacuBarKod.ImageOptions.Image = CType(resources.GetObject("btnPrintPovratDobavljacuBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintPovratDobavljacuBarKod.Name = "btnPrintPovratDobavljacuBarKod"
        Me.btnPrintPrijemniBarKod.Caption = "btnPrintPrijemniBarKod"
        Me.btnPrintPrijemniBarKod.Id = 32
        Me.btnPrintPrijemniBarKod.ImageOptions.Image = CType(resources.GetObject("btnPrintPrijemniBarKod.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintPrijemniBarKod.Name = "btnPrintPrijemniBarKod"
        Me.btnExportJedinicneDeklaracijeCSV.Caption = "btnExportJedinicneDeklaracijeCSV"
        Me.btnExportJedinicneDeklaracijeCSV.Id = 33
        Me.btnExportJedinicneDeklaracijeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportJedinicneDeklaracijeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportJedinicneDeklaracijeCSV.Name = "btnExportJedinicneDeklaracijeCSV"
        Me.btnExportKolicinskeDeklaracijeCSV.Caption = "btnExportKolicinskeDeklaracijeCSV"
        Me.btnExportKolicinskeDeklaracijeCSV.Id = 34
        Me.btnExportKolicinskeDeklaracijeCSV.ImageOptions.Image = CType(resources.GetObject("btnExportKolicinskeDeklaracijeCSV.ImageOptions.Image"), System.Drawing.Image)
        Me.btnExportKolicinskeDeklaracijeCSV.Name = "btnExportKolicinskeDeklaracijeCSV"
        Me.btnPrijemiListFEFO.Caption = "btnPrijemiListFEFO"
        Me.btnPrijemiListFEFO.Id = 35
        Me.btnPrijemiListFEFO.ImageOptions.Image = CType(resources.GetObject("btnPrijemiListFEFO.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrijemiListFEFO.Name = "btnPrijemiListFEFO"
        Me.btnRasporedNarucenihKolicina.Caption = "btnRasporedNarucenihKolicina"
        Me.btnRasporedNarucenihKolicina.Id = 36
        Me.btnRasporedNarucenihKolicina.ImageOptions.Image = CType(resources.GetObject("btnRasporedNarucenihKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRasporedNarucenihKolicina.Name = "btnRasporedNarucenihKolicina"
        Me.btnRasporedSlobodniKolicina.Caption = "btnRasporedSlobodniKolicina"
        Me.btnRasporedSlobodniKolicina.Id = 37
        Me.btnRasporedSlobodniKolicina.ImageOptions.Image = CType(resources.GetObject("btnRasporedSlobodniKolicina.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRasporedSlobodniKolicina.Name = "btnRasporedSlobodniKolicina"
        Me.btnVezaSaNarudzbama.Caption = "btnVezaSaNarudzbama"
        Me.btnVezaSaNarudzbama.Id = 38
        Me.btnVezaSaNarudzbama.ImageOptions.Image = CType(resources.GetObject("btnVezaSaNarudzbama.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVezaSaNarudzbama.Name = "btnVezaSaNarudzbama"
        Me.btnPrintObrazacKCV_KCM.Caption = "btnPrintObrazacKCV_KCM"
        Me.btnPrintObrazacKCV_KCM.Id = 39
        Me.btnPrintObrazacKCV_KCM.ImageOptions.Image = CType(resources.GetObject("btnPrintObrazacKCV_KCM.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintObrazacKCV_KCM.Name = "btnPrintObrazacKCV_KCM"
        Me.btnPrintCarinskihTarifaStanje.Caption = "btnPrintCarinskihTarifaStanje"
        Me.btnPrintCarinskihTarifaStanje.Id = 43
        Me.btnPrintCarinskihTarifaStanje.ImageOptions.Image = CType(resources.GetObject("btnPrintCarinskihTarifaStanje.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintCarinskihTarifaStanje.Name = "btnPrintCarinskihTarifaStanje"
        Me.btnPopis.Caption = "btnPopis"
        Me.btnPopis.Id = 44
        Me.btnPopis.Name = "btnPopis"
        Me.btnGenerisanjeSkarta.Caption = "btnGenerisanjeSkarta"
        Me.btnGenerisanjeSkarta.Id = 45
        Me.btnGenerisanjeSkarta.ImageOptions.Image = CType(resources.GetObject("btnGenerisanjeSkarta.ImageOptions.Image"), System.Drawing.Image)
        Me.btnGenerisanjeSkarta.Name = "btnGenerisanjeSkarta"
        Me.btnPrintRazduzniListDodatak.Caption = "btnPrintRazduzniListDodatak"
        Me.btnPrintRazduzniListDodatak.Id = 47
        Me.btnPrintRazduzniListDodatak.ImageOptions.Image = CType(resources.GetObject("btnPrintRazduzniListDodatak.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrintRazduzniListDodatak.Name = "btnPrintRazduzniListDodatak"
        Me.btnAutoSizeForme.Caption = "btnAutoSizeForme"
        Me.btnAutoSizeForme.Id = 49
        Me.btnAutoSizeForme.ImageOptions.Image = CType(resources.GetObject("btnAutoSizeForme.ImageOptions.Image"), System.Drawing.Image)
        Me.btnAutoSizeForme.Name = "btnAutoSizeForme"
        Me.btnSpojiDvijeKalkulacije.Caption = "btnSpojiDvijeKalkulacije"
        Me.btnSpojiDvijeKalkulacije.Id = 51
        Me.btnSpojiDvijeKalkulacije.Name = "btnSpojiDvijeKalkulacije"
        Me.btnKomisija.Caption = "btnKomisija"
        Me.btnKomisija.Id = 55
        Me.btnKomisija.Name = "btnKomisija"
        Me.btnPrintPrijemniListDodani.Caption = "btnPrintPrijemniListDodani"
        Me.btnPrintPrijemniListDodani.Id = 56
        Me.btnPrintPrijemniListDodani.Name = "btnPrintPrijemniListDodani"
        Me.btnPrintKalkulacijaDodatni.Caption = "btnPrintKalkulacijaDodatni"
        Me.btnPrintKalkulacijaDodatni.Id = 57
        Me.btnPrintKalkulacijaDodatni.Name = "btnPrintKalkulacijaDodatni"
        Me.btnPrintPrijemniLokacija.Caption = "btnPrintPrijemniLokacija"
        Me.btnPrintPrijemniLokacija.Id = 58
        Me.btnPrintPrijemniLokacija.Name = "btnPrintPrijemniLokacija"
        Me.btnExportJedinicneDeklaracijeCSVNC.Caption = "btnExportJedinicneDeklaracijeCSVNC"
        Me.btnExportJedinicneDeklaracijeCSVNC.Id = 59
        Me.btnExportJedinicneDeklaracijeCSVNC.Name = "btnExportJedinicneDeklaracijeCSVNC"
        '
        'btnServisi
        '
        Me.btnServisi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnServisi.DropDownControl = Me.PopupServisi
        Me.btnServisi.Location = New System.Drawing.Point(225, 4)
        Me.btnServisi.Name = "btnServisi"
        Me.btnServisi.Size = New System.Drawing.Size(103, 32)
        Me.btnServisi.TabIndex = 11
        Me.btnServisi.Text = "btnServisi"
        '
        'PopupServisi
        '
        Me.PopupServisi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnDefaultIzgled), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAutoSizeForme), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKreiranjeKalkIzNarudzbi, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnVezaSaNarudzbama), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKreiranjeKalkIzPomocnih), New DevExpress.XtraBars.LinkPersistInfo(Me.btnMobilniCitaci), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracije, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracijeCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportKolicinskeDeklaracijeCSV), New DevExpress.XtraBars.LinkPersistInfo(Me.btnExportJedinicneDeklaracijeCSVNC), New DevExpress.XtraBars.LinkPersistInfo(Me.subMenuImport), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGenerisanjeNaimenovanja), New DevExpress.XtraBars.LinkPersistInfo(Me.btnGenerisanjeSkarta), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSpajanjeKalkulacija, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSpojiDvijeKalkulacije), New DevExpress.XtraBars.LinkPersistInfo(Me.btnKontrolaCijena, True), New DevExpress.XtraBars.LinkPersistInfo(Me.btnServisRasporedZavTroskova), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRasporedNarucenihKolicina), New DevExpress.XtraBars.LinkPersistInfo(Me.btnRasporedSlobodniKolicina)})
        Me.PopupServisi.Manager = Me.BarManager1
        Me.PopupServisi.Name = "PopupServisi"
        '
        'imlDoc
        '
        Me.imlDoc.ImageStream = CType(resources.GetObject("imlDoc.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlDoc.TransparentColor = System.Drawing.Color.Transparent
        Me.imlDoc.Images.SetKeyName(0, "transparentna.png")
        Me.imlDoc.Images.SetKeyName(1, "icon_attachment.gif")
        Me.imlDoc.Images.SetKeyName(2, "doc_excel_16.png")
        Me.imlDoc.Images.SetKeyName(3, "doc_image.png")
        Me.imlDoc.Images.SetKeyName(4, "doc_pdf_16.png")
        Me.imlDoc.Images.SetKeyName(5, "doc_txt_16.png")
        Me.imlDoc.Images.SetKeyName(6, "doc_word_16.png")
        Me.imlDoc.Images.SetKeyName(7, "doc_zip.png")
        '
        'imageCollection1
        '
        Me.imageCollection1.ImageStream = CType(resources.GetObject("imageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imageCollection1.Images.SetKeyName(0, "Info.png")
        Me.imageCollection1.Images.SetKeyName(1, "Folder_Closed.png")
        Me.imageCollection1.Images.SetKeyName(2, "Folder_Opened.png")
        '
        'PopupSnimi
        '
        Me.PopupSnimi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimi.Manager = Me.BarManager1
        Me.PopupSnimi.Name = "PopupSnimi"
        '
        'cm
        '
        Me.cm.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_view, Me.ToolStripMenuItem1, Me.cm_new, Me.cm_NewTemp, Me.cm_Brisi, Me.ToolStripMenuItem2, Me.cm_KalkIzNarudzbi, Me.cm_VezaSaNarudzbama, Me.cm_Kopiranje, Me.cm_SerBr, Me.cm_Lokacije, Me.cm_Rokovi, Me.ToolStripMenuItem4, Me.cm_KontrolaCijena, Me.cm_RasporedZavTroskova, Me.cm_TKM, Me.cm_CijeneMP, Me.cm_ProvjeraPomocneEvidencije, Me.cm_RasporedNarucenihKolicina, Me.cm_RasporedSlobodnihKolicina, Me.cm_PretvoriUEvidencijuCT, Me.cm_DodajUCDnaStavke, Me.cm_KreirajPomDok})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(248, 542)
        '
        'cm_view
        '
        Me.cm_view.Image = CType(resources.GetObject("cm_view.Image"), System.Drawing.Image)
        Me.cm_view.Name = "cm_view"
        Me.cm_view.Size = New System.Drawing.Size(247, 26)
        Me.cm_view.Text = "cm_view"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 6)
        '
        'cm_new
        '
        Me.cm_new.Image = CType(resources.GetObject("cm_new.Image"), System.Drawing.Image)
        Me.cm_new.Name = "cm_new"
        Me.cm_new.Size = New System.Drawing.Size(247, 26)
        Me.cm_new.Text = "cm_new"
        '
        'cm_NewTemp
        '
        Me.cm_NewTemp.Image = CType(resources.GetObject("cm_NewTemp.Image"), System.Drawing.Image)
        Me.cm_NewTemp.Name = "cm_NewTemp"
        Me.cm_NewTemp.Size = New System.Drawing.Size(247, 26)
        Me.cm_NewTemp.Text = "cm_NewTemp"
        '
        'cm_Brisi
        '
        Me.cm_Brisi.Image = CType(resources.GetObject("cm_Brisi.Image"), System.Drawing.Image)
        Me.cm_Brisi.Name = "cm_Brisi"
        Me.cm_Brisi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Brisi.Text = "cm_Brisi"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(244, 6)
        '
        'cm_KalkIzNarudzbi
        '
        Me.cm_KalkIzNarudzbi.Image = CType(resources.GetObject("cm_KalkIzNarudzbi.Image"), System.Drawing.Image)
        Me.cm_KalkIzNarudzbi.Name = "cm_KalkIzNarudzbi"
        Me.cm_KalkIzNarudzbi.Size = New System.Drawing.Size(247, 26)
        Me.cm_KalkIzNarudzbi.Text = "cm_KalkIzNarudzbu"
        '
        'cm_VezaSaNarudzbama
        '
        Me.cm_VezaSaNarudzbama.Image = CType(resources.GetObject("cm_VezaSaNarudzbama.Image"), System.Drawing.Image)
        Me.cm_VezaSaNarudzbama.Name = "cm_VezaSaNarudzbama"
        Me.cm_VezaSaNarudzbama.Size = New System.Drawing.Size(247, 26)
        Me.cm_VezaSaNarudzbama.Text = "cm_VezaSaNarudzbama"
        '
        'cm_Kopiranje
        '
        Me.cm_Kopiranje.Image = CType(resources.GetObject("cm_Kopiranje.Image"), System.Drawing.Image)
        Me.cm_Kopiranje.Name = "cm_Kopiranje"
        Me.cm_Kopiranje.Size = New System.Drawing.Size(247, 26)
        Me.cm_Kopiranje.Text = "cm_Kopiranje"
        '
        'cm_SerBr
        '
        Me.cm_SerBr.Image = CType(resources.GetObject("cm_SerBr.Image"), System.Drawing.Image)
        Me.cm_SerBr.Name = "cm_SerBr"
        Me.cm_SerBr.Size = New System.Drawing.Size(247, 26)
        Me.cm_SerBr.Text = "cm_SerBr"
        '
        'cm_Lokacije
        '
        Me.cm_Lokacije.Image = CType(resources.GetObject("cm_Lokacije.Image"), System.Drawing.Image)
        Me.cm_Lokacije.Name = "cm_Lokacije"
        Me.cm_Lokacije.Size = New System.Drawing.Size(247, 26)
        Me.cm_Lokacije.Text = "cm_Lokacije"
        '
        'cm_Rokovi
        '
        Me.cm_Rokovi.Image = CType(resources.GetObject("cm_Rokovi.Image"), System.Drawing.Image)
        Me.cm_Rokovi.Name = "cm_Rokovi"
        Me.cm_Rokovi.Size = New System.Drawing.Size(247, 26)
        Me.cm_Rokovi.Text = "cm_Rokovi"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(244, 6)
        '
        'cm_KontrolaCijena
        '
        Me.cm_KontrolaCijena.Image = CType(resources.GetObject("cm_KontrolaCijena.Image"), System.Drawing.Image)
        Me.cm_KontrolaCijena.Name = "cm_KontrolaCijena"
        Me.cm_KontrolaCijena.Size = New System.Drawing.Size(247, 26)
        Me.cm_KontrolaCijena.Text = "cm_KontrolaCijena"
        '
        'cm_RasporedZavTroskova
        '
        Me.cm_RasporedZavTroskova.Image = CType(resources.GetObject("cm_RasporedZavTroskova.Image"), System.Drawing.Image)
        Me.cm_RasporedZavTroskova.Name = "cm_RasporedZavTroskova"
        Me.cm_RasporedZavTroskova.Size = New System.Drawing.Size(247, 26)
        Me.cm_RasporedZavTroskova.Text = "cm_RasporedZavTroskova"
        '
        'cm_TKM
        '
        Me.cm_TKM.Image = CType(resources.GetObject("cm_TKM.Image"), System.Drawing.Image)
        Me.cm_TKM.Name = "cm_TKM"
        Me.cm_TKM.Size = New System.Drawing.Size(247, 26)
        Me.cm_TKM.Text = "cm_TKM"
        '
        'cm_CijeneMP
        '
        Me.cm_CijeneMP.Image = CType(resources.GetObject("cm_CijeneMP.Image"), System.Drawing.Image)
        Me.cm_CijeneMP.Name = "cm_CijeneMP"
        Me.cm_CijeneMP.Size = New System.Drawing.Size(247, 26)
        Me.cm_CijeneMP.Text = "cm_CijeneMP"
        '
        'cm_ProvjeraPomocneEvidencije
        '
        Me.cm_ProvjeraPomocneEvidencije.Image = CType(resources.GetObject("cm_ProvjeraPomocneEvidencije.Image"), System.Drawing.Image)
        Me.cm_ProvjeraPomocneEvidencije.Name = "cm_ProvjeraPomocneEvidencije"
        Me.cm_ProvjeraPomocneEvidencije.Size = New System.Drawing.Size(247, 26)
        Me.cm_ProvjeraPomocneEvidencije.Text = "cm_ProvjeraPomocneEvidencije"
        '
        'cm_RasporedNarucenihKolicina
        '
        Me.cm_RasporedNarucenihKolicina.Image = CType(resources.GetObject("cm_RasporedNarucenihKolicina.Image"), System.Drawing.Image)
        Me.cm_RasporedNarucenihKolicina.Name = "cm_RasporedNarucenihKolicina"
        Me.cm_RasporedNarucenihKolicina.Size = New System.Drawing.Size(247, 26)
        Me.cm_RasporedNarucenihKolicina.Text = "cm_RasporedNarucenihKolicina"
        '
        'cm_RasporedSlobodnihKolicina
        '
        Me.cm_RasporedSlobodnihKolicina.Image = CType(resources.GetObject("cm_RasporedSlobodnihKolicina.Image"), System.Drawing.Image)
        Me.cm_RasporedSlobodnihKolicina.Name = "cm_RasporedSlobodnihKolicina"
        Me.cm_RasporedSlobodnihKolicina.Size = New System.Drawing.Size(247, 26)
        Me.cm_RasporedSlobodnihKolicina.Text = "cm_RasporedSlobodnihKolicina"
        '
        'cm_PretvoriUEvidencijuCT
        '
        Me.cm_PretvoriUEvidencijuCT.Image = CType(resources.GetObject("cm_PretvoriUEvidencijuCT.Image"), System.Drawing.Image)
        Me.cm_PretvoriUEvidencijuCT.Name = "cm_PretvoriUEvidencijuCT"
        Me.cm_PretvoriUEvidencijuCT.Size = New System.Drawing.Size(247, 26)
        Me.cm_PretvoriUEvidencijuCT.Text = "cm_PretvoriUEvidencijuCT"
        '
        'cm_DodajUCDnaStavke
        '
        Me.cm_DodajUCDnaStavke.Image = CType(resources.GetObject("cm_DodajUCDnaStavke.Image"), System.Drawing.Image)
        Me.cm_DodajUCDnaStavke.Name = "cm_DodajUCDnaStavke"
        Me.cm_DodajUCDnaStavke.Size = New System.Drawing.Size(247, 26)
        Me.cm_DodajUCDnaStavke.Text = "cm_DodajUCDnaStavke"
        '
        'cm_KreirajPomDok
        '
        Me.cm_KreirajPomDok.Image = CType(resources.GetObject("cm_KreirajPomDok.Image"), System.Drawing.Image)
        Me.cm_KreirajPomDok.Name = "cm_KreirajPomDok"
        Me.cm_KreirajPomDok.Size = New System.Drawing.Size(247, 26)
        Me.cm_KreirajPomDok.Text = "cm_KreirajPomDok"
        '
        'TableLayout
        '
        Me.TableLayout.ColumnCount = 2
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Controls.Add(Me.SCC, 1, 0)
        Me.TableLayout.Controls.Add(Me.TLV, 0, 0)
        Me.TableLayout.Location = New System.Drawing.Point(10, 10)
        Me.TableLayout.Name = "TableLayout"
        Me.TableLayout.RowCount = 1
        Me.TableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout.Size = New System.Drawing.Size(894, 637)
        Me.TableLayout.TabIndex = 14
        '
        'SCC
        '
        Me.SCC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCC.Horizontal = False
        Me.SCC.Location = New System.Drawing.Point(201, 1)
        Me.SCC.Margin = New System.Windows.Forms.Padding(1)
        Me.SCC.Name = "SCC"
        '
        'SCC.Panel1
        '
        Me.SCC.Panel1.Controls.Add(Me.btnNovoZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GroupControl2)
        Me.SCC.Panel1.Controls.Add(Me.btnIzmjeniZaglavlje)
        Me.SCC.Panel1.Controls.Add(Me.GCZag)
        Me.SCC.Panel1.MinSize = 200
        Me.SCC.Panel1.Text = "Panel1"
        '
        'SCC.Panel2
        '
        Me.SCC.Panel2.Controls.Add(Me.GCSta)
        Me.SCC.Panel2.Controls.Add(Me.pnlDole)
        Me.SCC.Panel2.Text = "Panel2"
        Me.SCC.ScrollBarSmallChange = 3
        Me.SCC.Size = New System.Drawing.Size(692, 635)
        Me.SCC.SplitterPosition = 306
        Me.SCC.TabIndex = 12
        Me.SCC.Text = "SplitContainerControl1"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(466, 10)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnNovoZaglavlje.TabIndex = 13
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cboGodina)
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(193, 54)
        Me.GroupControl2.TabIndex = 12
        Me.GroupControl2.Text = "GroupControl2"
        '
        'cboGodina
        '
        Me.cboGodina.Location = New System.Drawing.Point(9, 24)
        Me.cboGodina.Name = "cboGodina"
        Me.cboGodina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGodina.Properties.DropDownRows = 11
        Me.cboGodina.Properties.NullText = ""
        Me.cboGodina.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboGodina.Properties.PopupSizeable = False
        Me.cboGodina.Properties.PopupWidth = 145
        Me.cboGodina.Properties.ShowFooter = False
        Me.cboGodina.Properties.ShowHeader = False
        Me.cboGodina.Size = New System.Drawing.Size(175, 20)
        Me.cboGodina.TabIndex = 2
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(575, 10)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(103, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 9
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'GCZag
        '
        Me.GCZag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZag.ContextMenuStrip = Me.cm
        Me.GCZag.Location = New System.Drawing.Point(0, 56)
        Me.GCZag.MainView = Me.GVZag
        Me.GCZag.Name = "GCZag"
        Me.GCZag.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.Rep_ImageCombo})
        Me.GCZag.Size = New System.Drawing.Size(688, 251)
        Me.GCZag.TabIndex = 2
        Me.GCZag.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZag})
        '
        'GVZag
        '
        Me.GVZag.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_ID, Me.col_DOCFLAG, Me.colRMZ_SKLADISTE, Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_OBRJED, Me.colOBRJEDNAZIV, Me.colRMZ_DPO, Me.colRMZ_VALUTA, Me.colRMZ_DOKPRATECI, Me.colRMZ_DATDOKPRATECI, Me.colRMZ_VD, Me.colRMZ_PodVD, Me.colRMZ_KNJIZENO, Me.colRMZ_DDC, Me.colRMZ_VN, Me.colRMZ_NALOG, Me.colRMZ_DATNALOG, Me.colRMZ_REAL_UGOVORID, Me.colRMZ_STATVRIJEDNOST, Me.colRMZ_PDVDA, Me.colRMZ_PDVNE, Me.colRMZ_FAKIZNOS, Me.colRMZ_FAKPOPUST, Me.colRMZ_PRIMALAC, Me.colRMZ_TKM, Me.colRMZ_POS_IZNOSSABODOVA, Me.colRMZ_ISPORUKA_NACIN, Me.colRMZ_NAPOMENA, Me.colRMZ_ISPORUKA_STATUS, Me.colFV_BEZ_PDV})
        Me.GVZag.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZag.GridControl = Me.GCZag
        Me.GVZag.GroupCount = 1
        Me.GVZag.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "RMZ_SKLADISTE", Nothing, "", 0)})
        Me.GVZag.IndicatorWidth = 30
        Me.GVZag.Name = "GVZag"
        Me.GVZag.OptionsBehavior.AutoExpandAllGroups = True
        Me.GVZag.OptionsBehavior.Editable = False
        Me.GVZag.OptionsBehavior.ReadOnly = True
        Me.GVZag.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZag.OptionsLayout.StoreAllOptions = True
        Me.GVZag.OptionsLayout.StoreAppearance = True
        Me.GVZag.OptionsNavigation.UseTabKey = False
        Me.GVZag.OptionsView.ShowAutoFilterRow = True
        Me.GVZag.OptionsView.ShowFooter = True
        Me.GVZag.OptionsView.ShowGroupPanel = False
        Me.GVZag.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_SKLADISTE, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DATDOK, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRMZ_DOK, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.Caption = "ID"
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'col_DOCFLAG
        '
        Me.col_DOCFLAG.Caption = "doc flag"
        Me.col_DOCFLAG.ColumnEdit = Me.Rep_ImageCombo
        Me.col_DOCFLAG.FieldName = "DOCFLAG"
        Me.col_DOCFLAG.Name = "col_DOCFLAG"
        Me.col_DOCFLAG.OptionsColumn.AllowEdit = False
        Me.col_DOCFLAG.OptionsColumn.AllowFocus = False
        Me.col_DOCFLAG.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        Me.col_DOCFLAG.OptionsColumn.AllowMove = False
        Me.col_DOCFLAG.OptionsColumn.AllowSize = False
        Me.col_DOCFLAG.OptionsColumn.FixedWidth = True
        Me.col_DOCFLAG.OptionsColumn.ShowCaption = False
        Me.col_DOCFLAG.OptionsColumn.ShowInCustomizationForm = False
        Me.col_DOCFLAG.OptionsFilter.AllowAutoFilter = False
        Me.col_DOCFLAG.OptionsFilter.AllowFilter = False
        Me.col_DOCFLAG.Visible = True
        Me.col_DOCFLAG.VisibleIndex = 0
        Me.col_DOCFLAG.Width = 39
        '
        'Rep_ImageCombo
        '
        Me.Rep_ImageCombo.AutoHeight = False
        Me.Rep_ImageCombo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Rep_ImageCombo.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("nema", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("atach", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("excel", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("imidz", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("pdf", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("text", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("word", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("zip", 7, 7)})
        Me.Rep_ImageCombo.Name = "Rep_ImageCombo"
        Me.Rep_ImageCombo.SmallImages = Me.imlDoc
        '
        'colRMZ_SKLADISTE
        '
        Me.colRMZ_SKLADISTE.Caption = "sklad"
        Me.colRMZ_SKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.MinWidth = 75
        Me.colRMZ_SKLADISTE.Name = "colRMZ_SKLADISTE"
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colRMZ_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colRMZ_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_SKLADISTE.Width = 86
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.Caption = "DOK"
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DOK.OptionsFilter.AllowFilterModeChanging = DevExpress.Utils.DefaultBoolean.[True]
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 100
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.Caption = "DATDOK"
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsColumn.FixedWidth = True
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.Caption = "KUPACID"
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 103
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.Caption = "KUPAC"
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 4
        Me.colPARTNERNAZIV.Width = 162
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.Caption = "OBRJEDID"
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 5
        Me.colRMZ_OBRJED.Width = 64
        '
        'colOBRJEDNAZIV
        '
        Me.colOBRJEDNAZIV.Caption = "OBRJED"
        Me.colOBRJEDNAZIV.FieldName = "OBRJEDNAZIV"
        Me.colOBRJEDNAZIV.Name = "colOBRJEDNAZIV"
        Me.colOBRJEDNAZIV.OptionsColumn.AllowEdit = False
        Me.colOBRJEDNAZIV.OptionsColumn.AllowFocus = False
        Me.colOBRJEDNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_DPO
        '
        Me.colRMZ_DPO.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DPO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DPO.Caption = "DPO"
        Me.colRMZ_DPO.DisplayFormat.FormatString = "d"
        Me.colRMZ_DPO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DPO.FieldName = "RMZ_DPO"
        Me.colRMZ_DPO.Name = "colRMZ_DPO"
        Me.colRMZ_DPO.OptionsColumn.AllowEdit = False
        Me.colRMZ_DPO.OptionsColumn.AllowFocus = False
        Me.colRMZ_DPO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DPO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colRMZ_DPO.Visible = True
        Me.colRMZ_DPO.VisibleIndex = 6
        Me.colRMZ_DPO.Width = 68
        '
        'colRMZ_VALUTA
        '
        Me.colRMZ_VALUTA.Caption = "VALUTA"
        Me.colRMZ_VALUTA.FieldName = "RMZ_VALUTA"
        Me.colRMZ_VALUTA.Name = "colRMZ_VALUTA"
        Me.colRMZ_VALUTA.OptionsColumn.AllowEdit = False
        Me.colRMZ_VALUTA.OptionsColumn.AllowFocus = False
        '
        'colRMZ_DOKPRATECI
        '
        Me.colRMZ_DOKPRATECI.Caption = "fakturadobav"
        Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATDOKPRATECI
        '
        Me.colRMZ_DATDOKPRATECI.FieldName = "RMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.Name = "colRMZ_DATDOKPRATECI"
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOKPRATECI.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOKPRATECI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_VD
        '
        Me.colRMZ_VD.Caption = "VD"
        Me.colRMZ_VD.FieldName = "RMZ_VD"
        Me.colRMZ_VD.Name = "colRMZ_VD"
        Me.colRMZ_VD.OptionsColumn.AllowEdit = False
        Me.colRMZ_VD.OptionsColumn.AllowFocus = False
        Me.colRMZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_PodVD
        '
        Me.colRMZ_PodVD.Caption = "PODVD"
        Me.colRMZ_PodVD.FieldName = "RMZ_PodVD"
        Me.colRMZ_PodVD.Name = "colRMZ_PodVD"
        Me.colRMZ_PodVD.OptionsColumn.AllowEdit = False
        Me.colRMZ_PodVD.OptionsColumn.AllowFocus = False
        Me.colRMZ_PodVD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_KNJIZENO
        '
        Me.colRMZ_KNJIZENO.Caption = "knjizeno"
        Me.colRMZ_KNJIZENO.FieldName = "RMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.Name = "colRMZ_KNJIZENO"
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowEdit = False
        Me.colRMZ_KNJIZENO.OptionsColumn.AllowFocus = False
        Me.colRMZ_KNJIZENO.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_DDC
        '
        Me.colRMZ_DDC.Caption = "RMZ_DDC"
        Me.colRMZ_DDC.FieldName = "RMZ_DDC"
        Me.colRMZ_DDC.Name = "colRMZ_DDC"
        Me.colRMZ_DDC.OptionsColumn.AllowEdit = False
        Me.colRMZ_DDC.OptionsColumn.AllowFocus = False
        Me.colRMZ_DDC.OptionsColumn.ShowInCustomizationForm = False
        '
        'colRMZ_VN
        '
        Me.colRMZ_VN.Caption = "vn"
        Me.colRMZ_VN.FieldName = "RMZ_VN"
        Me.colRMZ_VN.Name = "colRMZ_VN"
        Me.colRMZ_VN.OptionsColumn.AllowEdit = False
        Me.colRMZ_VN.OptionsColumn.AllowFocus = False
        Me.colRMZ_VN.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_NALOG
        '
        Me.colRMZ_NALOG.Caption = "nalog"
        Me.colRMZ_NALOG.FieldName = "RMZ_NALOG"
        Me.colRMZ_NALOG.Name = "colRMZ_NALOG"
        Me.colRMZ_NALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_NALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_NALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_DATNALOG
        '
        Me.colRMZ_DATNALOG.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATNALOG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATNALOG.Caption = "DATNALOG"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATNALOG.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATNALOG.FieldName = "RMZ_DATNALOG"
        Me.colRMZ_DATNALOG.Name = "colRMZ_DATNALOG"
        Me.colRMZ_DATNALOG.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATNALOG.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATNALOG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_REAL_UGOVORID
        '
        Me.colRMZ_REAL_UGOVORID.FieldName = "RMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.Name = "colRMZ_REAL_UGOVORID"
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowEdit = False
        Me.colRMZ_REAL_UGOVORID.OptionsColumn.AllowFocus = False
        Me.colRMZ_REAL_UGOVORID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_STATVRIJEDNOST
        '
        Me.colRMZ_STATVRIJEDNOST.DisplayFormat.FormatString = "n2"
        Me.colRMZ_STATVRIJEDNOST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_STATVRIJEDNOST.FieldName = "RMZ_STATVRIJEDNOST"
        Me.colRMZ_STATVRIJEDNOST.Name = "colRMZ_STATVRIJEDNOST"
        Me.colRMZ_STATVRIJEDNOST.OptionsColumn.AllowEdit = False
        Me.colRMZ_STATVRIJEDNOST.OptionsColumn.AllowFocus = False
        Me.colRMZ_STATVRIJEDNOST.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_STATVRIJEDNOST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_STATVRIJEDNOST", "{0:n2}")})
        '
        'colRMZ_PDVDA
        '
        Me.colRMZ_PDVDA.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_PDVDA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVDA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_PDVDA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVDA.DisplayFormat.FormatString = "n2"
        Me.colRMZ_PDVDA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_PDVDA.FieldName = "RMZ_PDVDA"
        Me.colRMZ_PDVDA.Name = "colRMZ_PDVDA"
        Me.colRMZ_PDVDA.OptionsColumn.AllowEdit = False
        Me.colRMZ_PDVDA.OptionsColumn.AllowFocus = False
        Me.colRMZ_PDVDA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_PDVDA", "{0:n2}")})
        '
        'colRMZ_PDVNE
        '
        Me.colRMZ_PDVNE.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_PDVNE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVNE.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_PDVNE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_PDVNE.DisplayFormat.FormatString = "n2"
        Me.colRMZ_PDVNE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_PDVNE.FieldName = "RMZ_PDVNE"
        Me.colRMZ_PDVNE.Name = "colRMZ_PDVNE"
        Me.colRMZ_PDVNE.OptionsColumn.AllowEdit = False
        Me.colRMZ_PDVNE.OptionsColumn.AllowFocus = False
        Me.colRMZ_PDVNE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_PDVNE", "{0:n2}")})
        '
        'colRMZ_FAKIZNOS
        '
        Me.colRMZ_FAKIZNOS.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_FAKIZNOS.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_FAKIZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_FAKIZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatString = "n2"
        Me.colRMZ_FAKIZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKIZNOS.FieldName = "RMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.Name = "colRMZ_FAKIZNOS"
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKIZNOS.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKIZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_FAKIZNOS", "{0:n2}")})
        '
        'colRMZ_FAKPOPUST
        '
        Me.colRMZ_FAKPOPUST.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_FAKPOPUST.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_FAKPOPUST.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_FAKPOPUST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatString = "n2"
        Me.colRMZ_FAKPOPUST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_FAKPOPUST.FieldName = "RMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.Name = "colRMZ_FAKPOPUST"
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowEdit = False
        Me.colRMZ_FAKPOPUST.OptionsColumn.AllowFocus = False
        Me.colRMZ_FAKPOPUST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMZ_FAKPOPUST", "{0:n2}")})
        '
        'colRMZ_PRIMALAC
        '
        Me.colRMZ_PRIMALAC.FieldName = "RMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.Name = "colRMZ_PRIMALAC"
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowEdit = False
        Me.colRMZ_PRIMALAC.OptionsColumn.AllowFocus = False
        Me.colRMZ_PRIMALAC.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_TKM
        '
        Me.colRMZ_TKM.FieldName = "RMZ_TKM"
        Me.colRMZ_TKM.Name = "colRMZ_TKM"
        Me.colRMZ_TKM.OptionsColumn.AllowEdit = False
        Me.colRMZ_TKM.OptionsColumn.AllowFocus = False
        '
        'colRMZ_POS_IZNOSSABODOVA
        '
        Me.colRMZ_POS_IZNOSSABODOVA.Caption = "ovo je vrijednost zaglavlja"
        Me.colRMZ_POS_IZNOSSABODOVA.FieldName = "RMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.Name = "colRMZ_POS_IZNOSSABODOVA"
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_POS_IZNOSSABODOVA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_ISPORUKA_NACIN
        '
        Me.colRMZ_ISPORUKA_NACIN.Caption = "ovo je nefaktur. roba"
        Me.colRMZ_ISPORUKA_NACIN.FieldName = "RMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.Name = "colRMZ_ISPORUKA_NACIN"
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_NACIN.OptionsColumn.AllowFocus = False
        '
        'colRMZ_NAPOMENA
        '
        Me.colRMZ_NAPOMENA.Caption = "napomena"
        Me.colRMZ_NAPOMENA.FieldName = "RMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.Name = "colRMZ_NAPOMENA"
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowEdit = False
        Me.colRMZ_NAPOMENA.OptionsColumn.AllowFocus = False
        Me.colRMZ_NAPOMENA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        '
        'colRMZ_ISPORUKA_STATUS
        '
        Me.colRMZ_ISPORUKA_STATUS.Caption = "ovo je da li si generisao škart"
        Me.colRMZ_ISPORUKA_STATUS.FieldName = "RMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.Name = "colRMZ_ISPORUKA_STATUS"
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowEdit = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.AllowFocus = False
        Me.colRMZ_ISPORUKA_STATUS.OptionsColumn.ShowInCustomizationForm = False
        '
        'colFV_BEZ_PDV
        '
        Me.colFV_BEZ_PDV.AppearanceCell.Options.UseTextOptions = True
        Me.colFV_BEZ_PDV.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFV_BEZ_PDV.AppearanceHeader.Options.UseTextOptions = True
        Me.colFV_BEZ_PDV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colFV_BEZ_PDV.Caption = "fakt bez pdv"
        Me.colFV_BEZ_PDV.DisplayFormat.FormatString = "n2"
        Me.colFV_BEZ_PDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colFV_BEZ_PDV.FieldName = "FV_BEZ_PDV"
        Me.colFV_BEZ_PDV.Name = "colFV_BEZ_PDV"
        Me.colFV_BEZ_PDV.OptionsColumn.AllowEdit = False
        Me.colFV_BEZ_PDV.OptionsColumn.AllowFocus = False
        '
        'GCSta
        '
        Me.GCSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCSta.ContextMenuStrip = Me.cmStavke
        Me.GCSta.Location = New System.Drawing.Point(0, 0)
        Me.GCSta.MainView = Me.GVSta
        Me.GCSta.Name = "GCSta"
        Me.GCSta.Size = New System.Drawing.Size(688, 281)
        Me.GCSta.TabIndex = 1
        Me.GCSta.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSta})
        '
        'cmStavke
        '
        Me.cmStavke.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cmStavke.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_Raspolozivostartikla, Me.cm_PregledNabavke, Me.ToolStripMenuItem3, Me.cm_SerBrStavke, Me.cm_LokacijeStavke, Me.cm_RokoviStavke})
        Me.cmStavke.Name = "cmStavke"
        Me.cmStavke.Size = New System.Drawing.Size(205, 140)
        '
        'cm_Raspolozivostartikla
        '
        Me.cm_Raspolozivostartikla.Image = CType(resources.GetObject("cm_Raspolozivostartikla.Image"), System.Drawing.Image)
        Me.cm_Raspolozivostartikla.Name = "cm_Raspolozivostartikla"
        Me.cm_Raspolozivostartikla.Size = New System.Drawing.Size(204, 26)
        Me.cm_Raspolozivostartikla.Text = "cm_Raspolozivostartikla"
        '
        'cm_PregledNabavke
        '
        Me.cm_PregledNabavke.Image = CType(resources.GetObject("cm_PregledNabavke.Image"), System.Drawing.Image)
        Me.cm_PregledNabavke.Name = "cm_PregledNabavke"
        Me.cm_PregledNabavke.Size = New System.Drawing.Size(204, 26)
        Me.cm_PregledNabavke.Text = "cm_PregledNabavke"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(201, 6)
    End Sub

End Class
