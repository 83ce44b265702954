Partial Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cm_UparivanjeSifre As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_SetovanjeArtikla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSetovanjeArtikla As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSnimiSetovanje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkaziSetovanje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNazivArtikla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkReferentnaCijena As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDogovorenaCijena As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkProdajnaCijenaFiksirana As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cePopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopustPos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKataloski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceNCNeto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblNCNeto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMPC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMPC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVPC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVPC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMarza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgNacinCijena As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblTarifa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCD_STARANC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_PROMJENANC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCD_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnOriginalBroj As DevExpress.XtraEditors.LabelControl

    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xTP2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pnlUDobavljacima As DevExpress.XtraEditors.PanelControl

    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents GCCijene As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCijene As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MINKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MAXKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_ATRAKTIVANOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_ATRAKTIVANDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKategorija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUvoznik As DevExpress.XtraGrid.Columns.GridColumn
End Class
