Imports DevExpress.XtraBars

Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cm_RokoviFEFO As ToolStripMenuItem
    Friend WithEvents blbSL2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnMinMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOL_Pecat As BarButtonItem
    Friend WithEvents btnOL_Obavijest As BarButtonItem
    Friend WithEvents btnOL_PecatMunicija As BarButtonItem
    Friend WithEvents btnOL_ObavijestMunicija As BarButtonItem
    Friend WithEvents btnImportFakture As BarButtonItem
    Friend WithEvents OFD As OpenFileDialog
    Friend WithEvents colRMZ_FAKPOPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRMS_ID As Label
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents cm_SpojiStavke As ToolStripMenuItem
    Friend WithEvents cm_SpojiUFokusiranu As ToolStripMenuItem
    Friend WithEvents cm_razduziOdHotel As ToolStripMenuItem
    Friend WithEvents cm_SpojiSelektirane As ToolStripMenuItem
    Friend WithEvents btnServisIzPrijenosnica As BarButtonItem
    Friend WithEvents subMeniExporti As BarSubItem
    Friend WithEvents btnSerisizKalkulacija As BarButtonItem
    Friend WithEvents cm_SpojiIstaSifra As ToolStripMenuItem
    Friend WithEvents cm_FEFOUnion As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents btnFEFOUnion2 As BarButtonItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents cm_KnjigaRokova As ToolStripMenuItem
    Friend WithEvents btnStavkeInvRazlike As BarButtonItem
    Friend WithEvents subMenuImporti As BarSubItem
    Friend WithEvents btnImportZalrario As BarButtonItem
    Friend WithEvents cm_OtplatniPlan As ToolStripMenuItem
    Friend WithEvents colUPLATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCRealEstate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblRMZ_POS_STATUS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRMZ_GODINA_PISTOLJ As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRMZ_MJESEC_PUMPA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboRMZ_POS_STATUS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtRMZ_GODINA_PISTOLJ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRMZ_MJESEC_PUMPA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrisiSVETekuceFakture As BarButtonItem
    Friend WithEvents cm_FaktureTemplate As ToolStripMenuItem
    Friend WithEvents btnEvidencijaGotovihPrint As BarButtonItem
    Friend WithEvents btnPromjenaDatuma As BarButtonItem
    Friend WithEvents btnAutoSizeFrome As BarButtonItem
    Friend WithEvents btnExportFakture2 As BarButtonItem
End Class
