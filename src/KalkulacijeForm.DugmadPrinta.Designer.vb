Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colRMS_UNESENIBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_UNESENIBARKOD2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkNefakturisanaRoba As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRMZ_ISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_RokoviStavke As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintKalkulacijeBarKod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPovratDobavljacuBarKod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPrijemniBarKod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ceMinMarzaLBB As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarzaPosLBB As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceTrenutnoStanjeLBB As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cm_ProvjeraPomocneEvidencije As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GLETenderi As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUgovorDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportJedinicneDeklaracijeCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportKolicinskeDeklaracijeCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrijemiListFEFO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_POS_DOKTOR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_DOKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRasporedNarucenihKolicina As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRasporedSlobodniKolicina As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_RasporedNarucenihKolicina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_RasporedSlobodnihKolicina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_VezaSaNarudzbama As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnVezaSaNarudzbama As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintObrazacKCV_KCM As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportRENNOVEL As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportZalrario As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportYamamay As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintCarinskihTarifaStanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents btnPopis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnGenerisanjeSkarta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_ISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportTekDok As DevExpress.XtraBars.BarButtonItem
End Class
