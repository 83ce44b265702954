' Declares the designer-managed toolbar buttons, grid columns, labels, text edits and context-menu
' items of a DevExpress XtraForm partial class, together with the form's working state. That state
' covers flags, row indexes, ids, data views and tables, helper-class instances and several Thread
' references. Each field here only declares; assignment and use happen in other members of the
' class.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.Threading
Imports System.ComponentModel
Imports DevExpress.XtraSpreadsheet
Imports System.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Office.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NarudzbeDobavForm

    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, members with a Handles clause stay wired to whatever
    ''' instance is currently assigned, and assigning a new control moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnDonesiNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblNacinNC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTipPartnera As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPonistiKolicine As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPonistiNC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKontrolaKolicina As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintKaoPrimkaSaOpisom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportXLSX As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Email As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_EmailSaListom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrintNarudzbaPaketno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOdUgovora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintStandard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnUgovoriTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colART_ORGBROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintOrgBroj As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrintStandardNaruceno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBrisiMultiple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_PrikazMaksimuma As ToolStripMenuItem
    Friend WithEvents colMaxKolStavke As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintSamoOpis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintSamoOpis2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIzRadnihNaloga As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' These two are Friend rather than Private, so code anywhere in the assembly can read or
    ''' assign them.
    ''' </summary>
    Friend _vrstaDokumenta As VrsteDokumenata
    Friend _vrstaSkladista As VrsteSkladista

    Private clAsync As classRMAsync

    Private SnimiZagThread As Thread ' thread u kojem je poziv WebServisa usnimi zaglavlje
    Private SnimiStaThread As Thread ' thread u kojem je poziv WebServisa usnimi stavkeNarudzbe

    ''' <summary>
    ''' At class level, Dim means Private, and these flags read False until something sets them.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean

    ''' <summary>
    ''' Both start at 0, which is also the first valid row index, so zero alone does not show that a
    ''' row was picked.
    ''' </summary>
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private dvTLV As DataView

    Private _Konto As Short
    Private zagid As Integer
    Private staid As Integer

    Dim cPartner As classPartneri
    ''' <summary>
    ''' Color is a structure, so this holds Color.Empty until assigned.
    ''' </summary>
    Private _DefBGColor As Color

    Private cCjenovnik As classCjenovnik

    Dim clZag As classRMZag
    Dim clSta As classRMSta

    Dim myArtikalStruktura As modConstants.ArtikalStruktura

    ''' <summary>
    ''' A Thread object can be started only once, so any rerun needs a fresh instance in this field.
    ''' </summary>
    Dim GodineThread As Thread

    Private stavkeTenderaThread As System.Threading.Thread ' thread u kojem puni mySta datatable selektovanom stavkom

    Private puniCjenovnikDobavljacaDT As DataTable
    Private dobavGridThred As Threading.Thread
    ''' <summary>
    ''' A DataView shows its underlying table's current rows through its own filter and sort.
    ''' </summary>
    Dim dvCjeneKodDobavljaca As DataView
    Private populateThread As System.Threading.Thread
    ''' <summary>
    ''' A String field is Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim DelegatNapomene As String

    Private partnerPorukaUpozorenja As String
End Class
