' Declares the fields for one part of a DevExpress XtraForm marked as designer-generated. The
' WithEvents fields hold a grid for a third tab page, its columns, a progress panel, a context
' menu and a split container. The private fields hold a colour blend, several Decimal values,
' supplier price-list tables and views, a check-mark selection helper with its flags, and three
' Thread references. System.Threading is imported so that the Thread type can be used in these
' declarations.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses, and Friend
    ''' makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents colSKLADISTENAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPrenesiDogovorenuuCjenDobav As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblGrupaArtikla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnMPCCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnVPCCjen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents xTP3 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The grid control and its view are declared as separate fields, and every column from 19 to
    ''' 47 carries the trailing n suffix.
    ''' </summary>
    Friend WithEvents GCNeaktivniArtikli As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNeaktivniArtikli As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SKLADISTEn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_SIFRAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBRn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIVn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_JMn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_NCn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MARZAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_POSTOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MINKOLn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MAXKOLn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_AKTIVNOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrupan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKategorijan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjacn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUvoznikn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZemljaPorijeklan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_PAKOVANJEn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_VRSTAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MINMARZAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_MARKAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANGn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ZAMJENSKIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_VSn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_DATUMPRIJAVEn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV2n As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GARANCIJAn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ORGBROJn As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The designer declares this progress panel next to the grid on the same tab page.
    ''' </summary>
    Friend WithEvents ProgressNeaktivnih As DevExpress.XtraWaitForm.ProgressPanel
    ''' <summary>
    ''' The context menu holds two menu items, and WithEvents lets their Click events be handled by
    ''' name.
    ''' </summary>
    Friend WithEvents cm5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm5_AktivirajArtikal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_OdredjivanjeMinimumMaximum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainerTP1 As DevExpress.XtraEditors.SplitContainerControl

    ''' <summary>
    ''' The value is a Const, so it is compiled in at each place it is used and cannot be changed
    ''' while the program runs.
    ''' </summary>
    Private Const AVTERA_URL_BELDELIA As String = "https://www.avtera.ba/XmlExport/YOUR_EXPORT_TOKEN/YOUR_EXPORT_NAME"

    ''' <summary>
    ''' A ColorBlend pairs an array of colours with an array of positions for a multi-colour
    ''' gradient brush, and this field stays Nothing until it is assigned.
    ''' </summary>
    Private kolorBlend As System.Drawing.Drawing2D.ColorBlend
    ''' <summary>
    ''' Decimal fields start at 0, so any comparison made before they are assigned sees zero rather
    ''' than Nothing.
    ''' </summary>
    Private ucitanaNC As Decimal
    Private ucitaniPopust As Decimal
    Private ucitanaNCNeto As Decimal
    Private ucitanaMarza As Decimal
    Private ucitanaVPC As Decimal
    Private ucitanaMPC As Decimal

    Private Const LOKALNICJENOVNIK As String = "LokalniCjenovnik"

    Private puniCjenovnikDobavljacaDT As DataTable
    Private dobavGridThred As Thread

    Private selektiranO As GridCheckMarkSelection
    Private bDodaoSelekt As Boolean

    Private modSelektiranO As Boolean
    Private dvCjeneKodDobavljaca As DataView

    Private idZadnjeOdabraneRefCijene As Integer

    ''' <summary>
    ''' Dim at class level in Visual Basic declares a Private field, so this field has the same
    ''' access as tmpNeaktivniDT.
    ''' </summary>
    Dim neaktivniArtikliDT As DataTable
    Private tmpNeaktivniDT As DataTable

    Private oldVrijednostKontroleStavke As Decimal

    ''' <summary>
    ''' Controls belong to the UI thread, so work running on these threads must reach them through
    ''' Invoke or BeginInvoke.
    ''' </summary>
    Private populateThread As Thread
    Private nabavkaThread As Thread

End Class
