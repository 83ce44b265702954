Partial Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnPrintKalkulacijaPrijenosnicaBarKod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_RokoviStavke As ToolStripMenuItem
    Friend WithEvents cm_RokoviFEFO As ToolStripMenuItem
    Friend WithEvents cm_RokoviNedostajuci As ToolStripMenuItem
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRokTrajanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deRokTrajanja As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnServisiRascjepPoSpecTezini As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServisPoRadnimNalozima As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_TKM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPopis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents cm_SerBrStavke As ToolStripMenuItem
    Friend WithEvents cm_TKMPolazno As ToolStripMenuItem
    Friend WithEvents btnPrintObrazacKCV_KCMA As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintObrazacKCV_KCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents cm_osvjeziNC As ToolStripMenuItem
    Friend WithEvents btnFEFOUnion2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripSeparator
    Friend WithEvents cm_FEFOUnion As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripSeparator
    Friend WithEvents cm_KnjigaRokova As ToolStripMenuItem
    Friend WithEvents btnPrintOtpremnicaBarkodovi2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnServisOdIstorijeAutoSerivsa As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAutoSizeForme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_Napomena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTovarniList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_KreirajPomDok As ToolStripMenuItem
    Friend WithEvents btnServisImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtPrevoznik As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPrevoznik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnPrevoznik As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_VOZAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_oznaka As ToolStripMenuItem
    Friend WithEvents btnExportDeklaracijaCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportKolicinskeDeklaracijeCSV As DevExpress.XtraBars.BarButtonItem
End Class
