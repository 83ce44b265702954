Imports DevExpress.XtraPrinting
Partial Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlDole As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnIzmjeniStavku As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovaStavka As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnServisi As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnServisPredracuni As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colKonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBroj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents colPonuda As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazivPonude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKoef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStavkaID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIznos As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVrsta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPrintRadAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents imlDoc As ImageList
    Friend WithEvents cm As ContextMenuStrip
    Friend WithEvents cm_view As ToolStripMenuItem
    Friend WithEvents cm_new As ToolStripMenuItem
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents TableLayout As TableLayoutPanel
    Friend WithEvents pnlZag As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtkaziZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimiZag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cm_SerBr As ToolStripMenuItem
    Friend WithEvents cm_kopiranje As ToolStripMenuItem
    Friend WithEvents cm_PreuzmiNC As ToolStripMenuItem
End Class
