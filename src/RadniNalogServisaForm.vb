' Declares the designer-held half of a DevExpress XtraForm. It holds the grid columns, editors,
' labels, buttons, bar items and menus as Friend WithEvents fields, plus private state:
' class-typed helpers, a DataView, integer ids and row indexes, several Thread references and a
' grid hit-test record. Dispose releases the designer's component container before handing off to
' the base form. Every private field starts at its type default (Nothing, 0 or False) until other
' code assigns it.
Imports System.Threading
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RadniNalogServisaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing True), not from
        ' the finalizer path. The Nothing check covers a form where the designer never created the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container existed, so the XtraForm still releases
        ' its own handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance to one moves any
    ''' Handles-clause handlers onto that instance. Friend access lets other code in the same
    ''' assembly reach these controls directly.
    ''' </summary>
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
    ''' <summary>
    ''' Bar items are components rather than controls, so they live in the bar system instead of a
    ''' container's Controls collection.
    ''' </summary>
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
    ''' <summary>
    ''' The only field written with its full Windows Forms type name. The two unqualified Windows
    ''' Forms types at the end of this block resolve without an Imports line here.
    ''' </summary>
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A DropDownButton exposes a separate dropdown part next to its main click area.
    ''' </summary>
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents prt_zahjevZaOvjeru As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents prt_zahtjevServisiranje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents prt_zahtjevKalibracija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colOznaka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOpis As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblGarancija As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGarancija As DevExpress.XtraEditors.TextEdit
    Friend WithEvents prt_pogaranciji As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMS_GARANACIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents prt_saOpisom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents prt_saTablicom As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' ContextMenuStrip and ToolStripMenuItem are plain Windows Forms types, not DevExpress
    ''' editors.
    ''' </summary>
    Friend WithEvents cm As ContextMenuStrip
    Friend WithEvents cm_kopiranje As ToolStripMenuItem


    ''' <summary>
    ''' Plain private fields rather than WithEvents, so no Handles clauses can bind to this object.
    ''' </summary>
    Private clAsync As classRMAsync

    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Private isNew As Boolean
    ''' <summary>
    ''' Both indexes default to 0, which is also a valid first-row index, so 0 alone does not show
    ''' that nothing was chosen.
    ''' </summary>
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer
    ''' <summary>
    ''' Stays Nothing until a view is assigned, so any member access before that would fail.
    ''' </summary>
    Private dvZag As DataView
    ''' <summary>
    ''' These ids also default to 0 until assigned.
    ''' </summary>
    Private zagid As Integer
    Private staid As Integer

    ''' <summary>
    ''' Each Thread field starts as Nothing and holds only a reference. Keeping them in separate
    ''' fields lets each one be checked for Nothing or IsAlive on its own.
    ''' </summary>
    Private SnimiZagThread As Thread
    Private SnimiStaThread As Thread

    Private myArtikalStruktura As ArtikalStruktura
    Private myOldSifra As String

    Private GodineThread As Thread

    Private clZag As classRMZag
    Private clSta As classRMSta
    Private cPartner As classPartneri

    Private populateThread As Thread

    ''' <summary>
    ''' GridHitInfo holds the result of a DevExpress grid hit test: the view element and row under a
    ''' given point.
    ''' </summary>
    Private dragHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

    ''' <summary>
    ''' A String field defaults to Nothing, not an empty string, so comparisons should allow for
    ''' both.
    ''' </summary>
    Private trenutniPartnerDelegat As String
End Class
