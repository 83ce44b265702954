' Declares the controls and per-instance state of a DevExpress XtraForm partial class; no methods
' appear here. The controls are declared WithEvents, so any method with a matching Handles clause
' is attached to a control's events when that control is assigned to the field, and detached when
' the field is replaced. The other fields are visible to every member of the class across all its
' partial declarations. Several of them hold Thread references, class-typed helpers, flags and row
' indexes.
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DEV = DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports x = DevExpress.Spreadsheet
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports LineWin.modXtraSerialize
Imports DevExpress.XtraBars
Imports System.Environment
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMNarudzbeKupacaForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Disposing this IContainer disposes each component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls, not only this form.
    ''' </summary>
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colRMZ_NARUDZBA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GLETenderi As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUgovorDatum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_REAL_UGOVORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PRIMALACOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPopupPrint_Barkod As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOdUgovora As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btn_Ugovori_Template As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_OTAC_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNalogSkladistu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnNalogSkladistu2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colSKC_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDodavanjeViseStavki As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_DATDOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn

#Region "Declarations"

    ''' <summary>
    ''' These two are Friend, while the Dim fields below are Private, so code elsewhere in the
    ''' assembly can set them on a form instance.
    ''' </summary>
    Friend _vrstaDokumenta As VrsteDokumenata
    Friend _vrstaSkladista As VrsteSkladista
    Dim clAsync As classRMAsync
    ''' <summary>
    ''' Each Thread field holds one reference at a time. Assigning a new thread drops the old
    ''' reference without stopping that thread.
    ''' </summary>
    Dim SnimiZagThread As Thread
    Dim SnimiStaThread As Thread
    Dim bUnosPoKataloskom As Boolean

    ''' <summary>
    ''' Booleans start False and Integers start at 0 until assigned.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean
    Dim myFazRowIndex As Integer
    Dim myFasRowIndex As Integer


    Dim dvTLV As DataView

    ''' <summary>
    ''' zagid and staid share one Dim statement; both are Integer.
    ''' </summary>
    Dim zagid, staid As Integer
    Dim cPartner As classPartneri

#End Region

    Dim _DefBGColor As System.Drawing.Color
    Dim cCjenovnik As classCjenovnik
    Dim clZag As classRMZag
    Dim clSta As classRMSta
    Dim myArtikalStruktura As ArtikalStruktura
    Dim MySobaID As Guid
    ''' <summary>
    ''' Until assigned, this Date holds Date.MinValue, which is 1/1/0001.
    ''' </summary>
    Dim MyStanjeNaDan As Date

    Private GodineThread As Thread


    Private brziUnosStavki As Boolean
    Dim stanjeArtiklaThread As Thread

    ''' <summary>
    ''' These DataTable and DataView references are Nothing until something assigns them.
    ''' </summary>
    Dim puniCjenovnikDobavljacaDT As DataTable
    Dim dobavGridThred As Threading.Thread
    Dim dvCjeneKodDobavljaca As DataView
    Dim stavkeTenderaThread As Thread
    Dim populateThread As Thread

    ''' <summary>
    ''' An unassigned String field is Nothing, which is not the same as an empty string.
    ''' </summary>
    Dim DelegatNapomene As String

#Region "Popusti"

    ''' <summary>
    ''' Both Decimal fields start at 0.
    ''' </summary>
    Private oldValue As Decimal
    Private oldValuePopustPos As Decimal


#End Region

    Dim threadImport As Thread

End Class
