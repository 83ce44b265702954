Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Private WithEvents imageCollection1 As DevExpress.Utils.ImageCollection

    Friend WithEvents PopupServisi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PopupSnimi As DevExpress.XtraBars.PopupMenu
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_NewTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Kopiranje As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_SerBr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SCC As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnIzmjeniZaglavlje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCZag As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZag As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col_DOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Rep_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DPO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VALUTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PodVD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_KNJIZENO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_VN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNALOG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_REAL_UGOVORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn

End Class
