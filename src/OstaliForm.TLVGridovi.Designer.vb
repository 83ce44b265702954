Partial Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
    Friend WithEvents tlvSKL_ID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvSKL_NAZIV As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvVrstaPrava As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvParentID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlv_SamoOpis As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PodVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlSta As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents txtPorezPos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTarifa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPorezPos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTarifa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCijenaSa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUlaz As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceUlaz As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaziv As DevExpress.XtraEditors.LabelControl

End Class
