Imports LineWin
Partial Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSnimiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVratiDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_DATDOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtServiser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lbnServiser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblServiser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpSkladistaNa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNovaIzdatnica As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBrojIzdatnice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojIzdatnice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deDatumIzdatnice As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumIzdatnice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSnimiSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSaSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSaSkladista As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerBr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSerBr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaNula As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceUgradjeno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents prt_zahjevZaOvjeru As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents prt_zahtjevServisiranje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents prt_zahtjevKalibracija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colOznaka As DevExpress.XtraGrid.Columns.GridColumn
End Class
