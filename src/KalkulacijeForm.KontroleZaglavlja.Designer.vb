Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns

Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm


    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_NC As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_MARZA As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_MPC As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_POPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_POPUSTV As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_POREZ As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents pnlDole As PanelControl
    Friend WithEvents btnKnjizi As SimpleButton
    Friend WithEvents btnPrint As DropDownButton

    Friend WithEvents btnServisi As DropDownButton

    Friend WithEvents btnIzlaz As SimpleButton
    Friend WithEvents btnNovaStavka As SimpleButton
    Friend WithEvents btnIzmjeniStavku As SimpleButton

    Friend WithEvents TLV As TreeList
    Friend WithEvents tlvSKL_ID As TreeListColumn
    Friend WithEvents tlvSKL_NAZIV As TreeListColumn
    Friend WithEvents tlvVrstaPrava As TreeListColumn
    Friend WithEvents tlvID As TreeListColumn
    Friend WithEvents tlvParentID As TreeListColumn

    Friend WithEvents pnlZag As PanelControl
    Friend WithEvents LookUpValuta As LookUpEdit
    Friend WithEvents GCZavTroskovi As GridControl
    Friend WithEvents GVZavTroskovi As GridView
    Friend WithEvents colKZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtNapomena As MemoEdit
    Friend WithEvents lblNapomena As LabelControl
    Friend WithEvents ceStatVrijednostIzvoza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStatVrijednostUvoza As LabelControl
    Friend WithEvents deDatumFaktura As DateEdit
    Friend WithEvents lblDatumFaktura As LabelControl
    Friend WithEvents txtFakturaDobav As TextEdit
    Friend WithEvents lblFakturaDobav As LabelControl
    Friend WithEvents lblValuta As LabelControl
    Friend WithEvents lbnObrJed As LabelControl
    Friend WithEvents txtObrJed As TextEdit
    Friend WithEvents lblObrJed As LabelControl
    Friend WithEvents deDPO As DateEdit
    Friend WithEvents txtDpoDani As TextEdit
    Friend WithEvents lblDPO As LabelControl
    Friend WithEvents lbnKontoPar As LabelControl
    Friend WithEvents txtKontoPar As TextEdit
    Friend WithEvents lblKontoPar As LabelControl
End Class
