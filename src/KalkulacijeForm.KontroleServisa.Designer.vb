Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnImportGS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenFD As OpenFileDialog
    Friend WithEvents btnPrintRazduzniList As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents ToolStripMenuItem4 As ToolStripSeparator
    Friend WithEvents cm_KontrolaCijena As ToolStripMenuItem
    Friend WithEvents btnKontrolaCijena As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtTKM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTKM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_TKM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_TKM As ToolStripMenuItem
    Friend WithEvents colRMZ_POS_IZNOSSABODOVA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_OSNOVICA_CARINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_KONTOPDVKUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_KONTOCARINAKUF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_SPEDITERPLACA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSpajanjeKalkulacija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPovratDobavljacu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblTender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnProvjeraPrijeImportaGS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintEvidencijaMaterijala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblPrebaciUnos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnGenerisanjeNaimenovanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKI2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKreiranjeKalkIzNarudzbi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_KalkIzNarudzbi As ToolStripMenuItem
    Friend WithEvents btnMobilniCitaci As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMS_POS_UDIOZAVODA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnServisRasporedZavTroskova As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_RasporedZavTroskova As ToolStripMenuItem
    Friend WithEvents ProgressStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnPrintZbirnoPrintanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbnKUF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnKreiranjeKalkIzPomocnih As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintPovratDobavljacu2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_CijeneMP As ToolStripMenuItem
    Friend WithEvents lbnPakovanje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKataloski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnLokacija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnGrupa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMS_FV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_FV As DevExpress.XtraGrid.Columns.GridColumn
End Class
