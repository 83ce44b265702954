Imports LineWin
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Partial Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lblDjecijaZastita As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTroskovi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrosakVODA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaVODA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakNEPOG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaNEPOG As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaPOREZ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakNEZ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaNEZ As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakZDR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaZDR As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakPIO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaPIO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakNETO0 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtObavezaNETO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNakVODAST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNakNEPST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPOREZST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNEZST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZdrST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPIOST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblObaveza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNazivobaveze As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDefkonta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNetoST As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnKreiraj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTROSAKDJE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTROSAKPorez As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNetoT2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNetoT1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNETOT0 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrosakNETO2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTrosakNETO1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrintPDN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ceNepogodePosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVodaPosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PrintGControl As PrintingSystem
    Friend WithEvents PrintableComponentLink1 As PrintableComponentLink
    Friend WithEvents chkNerezidenti As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colUG_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
End Class
