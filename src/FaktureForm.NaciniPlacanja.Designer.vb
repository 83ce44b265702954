Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtDpoDani As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDPO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValuta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOtpremnica As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOtpremnica As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumOtpreme As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumOtpreme As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceStatVrijednostIzvoza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStatVrijednostIzvoza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCNacinPlacanja As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVNacinPlacanja As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNP_RMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepNacinPlacanja As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colRMZ_UPLATA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepIznosUplate As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents colRMZ_BF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtPrimalacOpis As DevExpress.XtraEditors.MemoEdit

    Friend WithEvents btnServisKreiranjeStornoFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtBF As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBF As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSCH_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents imlPopup As System.Windows.Forms.ImageList
    Friend WithEvents lbnKataloski As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCSta2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_NC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MARZA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
