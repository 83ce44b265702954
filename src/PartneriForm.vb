' Declares the fields of a partial DevExpress XtraForm: its editors, layout items, grid columns, a
' document grid and a context menu, plus private state for the form's logic. The controls are
' Friend WithEvents, so handlers in the class can bind to their events with Handles clauses, and
' code elsewhere in the assembly can reach them. The state fields hold flags, a row index, a
' DataView, strings, a thread and three delegate callbacks. Each starts at its type's default
' until the class assigns it.
Imports System.Windows.Forms
Imports System.IO.Compression
Imports ICSharpCode.SharpZipLib.Zip
Imports ICSharpCode.SharpZipLib.Core
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Selection
Imports System.Drawing
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PartneriForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A LayoutControlItem hosts one control inside a DevExpress LayoutControl and carries that
    ''' control's caption and position in the layout.
    ''' </summary>
    Friend WithEvents lblRadVrsta As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblProbniVrijeme As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRadInostranstvo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRadInostranstvo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNaznaka2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNaznaka1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNaznaka1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblNaznaka2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtMirovanjeStaza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRadnoVrijeme As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRadnoVrijeme As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblMirovanjeStaza As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblRanijiStaz As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPIORanijiStaz As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtDrugiPodaci As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRazlogPrestanka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRazlogPrestanka As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDrugiPodaci As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A GridColumn shows the data field named by its FieldName property inside the grid view that
    ''' owns it.
    ''' </summary>
    Friend WithEvents colP_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_BROJDATUMUGOVORA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_RADVRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_PROBNIVRIJEME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtRanijiStaz As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPIORanijiStaz As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCount As System.Windows.Forms.Label
    ''' <summary>
    ''' GCDocs renders its data through GVDocs, its GridView. The three cpd_ columns that follow
    ''' decide which fields that view displays.
    ''' </summary>
    Friend WithEvents GCDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cpd_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cpd_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cpd_VELICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LCParDocs As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' cmdDoc is a ContextMenuStrip. The three ToolStripMenuItem fields below are WithEvents, so
    ''' their Click events can be handled with Handles clauses.
    ''' </summary>
    Friend WithEvents cmdDoc As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmd_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd_Delete As System.Windows.Forms.ToolStripMenuItem

#Region "Declarations"
    ''' <summary>
    ''' Class-level fields start at their defaults: the Booleans as False, myRowIndex as 0, and the
    ''' Strings and dvMain as Nothing until the class assigns them.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myRowIndex As Integer
    Private putDoXML As String
    Private dvMain As DataView
    Private myFilter As String
    Private myTip As String
    Private myTip2 As String
    Private trenutniPogled As String
    Private updateMode As Boolean
    ''' <summary>
    ''' Dim at class level declares a Private field, so snimiThread is visible only inside this
    ''' class. It stays Nothing until a Thread is assigned.
    ''' </summary>
    Dim snimiThread As Threading.Thread
    ''' <summary>
    ''' Friend lets any code in the assembly set VrstaPoziva. Until it is set, it holds the enum's
    ''' zero value.
    ''' </summary>
    Friend VrstaPoziva As modConstants.VrstaPozivaEnum

    ''' <summary>
    ''' These Private fields hold a String and three delegate instances. Each delegate field is
    ''' Nothing until assigned, and invoking it before then raises a NullReferenceException.
    ''' </summary>
    Dim _PosiljalacVrijednost As String
    Dim _SetPrimalacCallBack As SetPrimalacOpisDelegat
    Dim _SetPartnerCallBack As SetPartnerDelegat
    Dim _SetPartnerPuniCallBack As SetPartnerPuniDelegat
#End Region

End Class
