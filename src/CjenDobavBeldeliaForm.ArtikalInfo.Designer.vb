Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colZemljaPorijekla As GridColumn
    Friend WithEvents colART_PAKOVANJE As GridColumn
    Friend WithEvents colART_VRSTA As GridColumn
    Friend WithEvents colSKC_MINMARZA As GridColumn
    Friend WithEvents colART_MARKA As GridColumn
    Friend WithEvents colART_RANG As GridColumn
    Friend WithEvents colART_ZAMJENSKI As GridColumn
    Friend WithEvents colART_CARINSKATARIFA As GridColumn
    Friend WithEvents colSKC_ROKDATUM As GridColumn
    Friend WithEvents colSKC_VS As GridColumn
    Friend WithEvents colART_DATUMPRIJAVE As GridColumn
    Friend WithEvents colART_NAZIV2 As GridColumn
    Friend WithEvents colART_GARANCIJA As GridColumn
    Friend WithEvents gcOdredivanjeSkladistaCijena As GroupControl
    Friend WithEvents lblSkladiste As LabelControl
    Friend WithEvents LookUpSkladista As LookUpEdit
    Friend WithEvents btnSnimiSkladiste As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazSkladista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colART_ORGBROJ As GridColumn
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTCArtikal As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTPArtikalInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xTPNabavka As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GCArtikalInfo As GridControl
    Friend WithEvents gvArtikalInfo As Views.Grid.GridView
    Friend WithEvents colSKLADISTE As GridColumn
    Friend WithEvents colART_SIFRA As GridColumn
    Friend WithEvents colRASPOLOZIVO As GridColumn
    Friend WithEvents colPOC As GridColumn
    Friend WithEvents colSTANJE As GridColumn
    Friend WithEvents colIZLAZ As GridColumn
    Friend WithEvents colPRODAJA As GridColumn
    Friend WithEvents colDNEVNIULAZ As GridColumn
    Friend WithEvents colREZERVACIJA As GridColumn
    Friend WithEvents colDNEVNIIZLAZ As GridColumn
    Friend WithEvents colMPC As GridColumn
    Friend WithEvents GCNabavka As GridControl
    Friend WithEvents GViewNabavka As Views.Grid.GridView
    Friend WithEvents colRMZ_DOK As GridColumn
    Friend WithEvents colRMZ_DATDOK As GridColumn
    Friend WithEvents colRMZ_PARTNER As GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As GridColumn
    Friend WithEvents colRMS_ULAZ As GridColumn
    Friend WithEvents colRMS_FC As GridColumn
    Friend WithEvents colRMS_POPUSTPOS As GridColumn
    Friend WithEvents colRMS_NC As GridColumn
    Friend WithEvents cm2 As ContextMenuStrip
    Friend WithEvents cm_PregledprodajeArtiklA As ToolStripMenuItem
    Friend WithEvents cm_pregledRezervacijA As ToolStripMenuItem
    Friend WithEvents lblNajnizaNC As LabelControl
    Friend WithEvents cm3 As ContextMenuStrip
    Friend WithEvents cm_UparivanjeArtikalaCjenovnik As ToolStripMenuItem
    Friend WithEvents cm_SetovanjeArtiklaCjenovnik As ToolStripMenuItem
    Friend WithEvents cm_stanjeKodDobavljaca As ToolStripMenuItem
    Friend WithEvents ProgressStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents gcSetovanjeArtiklaCjen As GroupControl
    Friend WithEvents lbnOriginalBrojCjen As LabelControl
    Friend WithEvents lblTarifaCjen As LabelControl
    Friend WithEvents rgNacinCijenaCjen As DevExpress.XtraEditors.RadioGroup
End Class
