' Declares one part of a partial DevExpress XtraForm class that the Windows Forms designer
' manages. It holds the WithEvents toolbar buttons, the grid and its columns, the context menus
' and the editors, and it adds private state: the document and warehouse kinds, helper class
' instances, record IDs, status flags and thread references. This part has no methods, so the
' other parts of the class use these fields to wire events and share state.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Services
Imports DevExpress.XtraSpreadsheet.Commands.Internal
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraSpreadsheet.Localization
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.Export
Imports DevExpress.XtraExport
Imports System.Threading
Imports LineWin.modConstants
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PrijenosniceForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class handle these items' events through
    ''' Handles clauses, so renaming or removing one breaks every handler that refers to it.
    ''' </summary>
    Friend WithEvents btnServisPriOdManjkova As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServisRascjepPoPri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSnimiIzgledForme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportDeklaracija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVratiIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZavisniTroskovi0 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZavisniTroskovi1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNoviZavisni As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The grid control and its view are separate objects. Settings such as layout and columns
    ''' belong to the view, while the control is the visual container on the form.
    ''' </summary>
    Friend WithEvents GCZavTroskovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVZavTroskovi As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZAG_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_TRO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRO_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_DOBAVLJAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_KONTODOBAVLJACA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_PDVKNJIGA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_KONTOOSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_OSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_KONTOPDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_PDV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKZ_VD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlZag As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rgVrstaUnosa As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colKZ_IZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRO_CARINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRO_OSNOVICA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' Every menu item declared with WithEvents can raise Click events that handlers in other parts
    ''' of the class pick up.
    ''' </summary>
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_new As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_NewTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents REP_ImageCombo1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_MPC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmStavke As System.Windows.Forms.ContextMenuStrip

    ''' <summary>
    ''' Holds a String, which starts as Nothing until some member of the class assigns it.
    ''' </summary>
    Private NaslovForme As String

    ''' <summary>
    ''' Declared Friend, unlike most of the private state, so code elsewhere in the same assembly
    ''' can read or set it directly.
    ''' </summary>
    Friend _vrstaDokumenta As VrsteDokumenata

    Friend _vrstaSkladista As VrsteSkladista
    Private clAsync As classRMAsync

    ''' <summary>
    ''' Each thread is stored in a field rather than a local variable so that other members of the
    ''' class can still reach it after it starts. Until a thread is assigned, its field is Nothing.
    ''' </summary>
    Private SnimiZagThread As System.Threading.Thread
    Private SnimiStaThread As System.Threading.Thread
    Private stanjeArtiklaThread As System.Threading.Thread
    Private zavisniThread As System.Threading.Thread


    ''' <summary>
    ''' These Booleans start as False and the Integers start as 0 until code assigns them, so any
    ''' logic that reads them before they are set sees those defaults.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    ''' <summary>
    ''' A DataView field that is Nothing until some member of the class creates or assigns one.
    ''' </summary>
    Private dvTLV As DataView

    ''' <summary>
    ''' At class level, Dim declares Private fields, so these IDs are visible only inside this
    ''' class, and each one starts at 0.
    ''' </summary>
    Dim zagid As Integer
    Dim staid As Integer
    Dim otacZagID As Integer
    Dim otacStaID As Integer

    ''' <summary>
    ''' A Color structure defaults to Color.Empty, so this field has no usable color until it is
    ''' assigned.
    ''' </summary>
    Dim _DefBGColor As System.Drawing.Color

    Dim cCjenovnik As classCjenovnik

    ''' <summary>
    ''' Class-typed fields start as Nothing, so any use of them before assignment raises a
    ''' NullReferenceException.
    ''' </summary>
    Private clZag As classRMZag
    Private clSta As classRMSta
    Private cPartner As classPartneri
    Private myArtikalStruktura As modConstants.ArtikalStruktura
    ''' <summary>
    ''' Declared with Dim, so it is Private and starts at 0 like the other IDs above.
    ''' </summary>
    Dim MySobaID As Integer

    ''' <summary>
    ''' These are further thread references that follow the same pattern as the ones above and are
    ''' Nothing until they are assigned.
    ''' </summary>
    Private GodineThread As System.Threading.Thread
    Private populateThread As System.Threading.Thread
End Class
