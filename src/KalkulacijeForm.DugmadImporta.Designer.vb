Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnPrintRazduzniListDodatak As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAutoSizeForme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportCloudXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSpojiDvijeKalkulacije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_DODATNIOPIS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportExcelKataloski As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportExcelBarKod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportJalteVex As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKomisija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPrijemniListDodani As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_PretvoriUEvidencijuCT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KreirajPomDok As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintKalkulacijaDodatni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPrijemniLokacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_DodajUCDnaStavke As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colFV_BEZ_PDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportJedinicneDeklaracijeCSVNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlStavki As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlRootStavki As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ceKolicinaA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtSifraA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents laySifra As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layKolicina As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkKolicinaA As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents layChkKolicina As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCarinskaTarifaA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layCarinskaTarifa As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNaimenovanjeA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layNaimenovanje As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cePopustA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePopustPosA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceFCA As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtPopustRacunicaA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layFC As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layPopustPos As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layPopust As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layPopustRacunica As DevExpress.XtraLayout.LayoutControlItem
End Class
