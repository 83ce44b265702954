Imports LineWin
Partial Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVrati As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents tlvSKL_ID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvSKL_NAZIV As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvVrstaPrava As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvParentID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MINKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MAXKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_POS_APOTEKACIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCStavka As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceMarza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarzaPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCijenaBez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaBez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePorez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePorezPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPorez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaxKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMaxKol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMinKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMinKol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCijenaSa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaSa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblAtraktivanDo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deAtraktivanDo As DevExpress.XtraEditors.DateEdit
End Class
