' Declares the DevExpress form's designer-managed controls as WithEvents fields, which lets event
' handlers in the class bind to them with Handles clauses. It also declares a few private fields
' that hold the form's editing state between events.
Imports ClassLibraryERP
Imports System.Data.OleDb
Imports System.ServiceModel.Syndication
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UgovoriODForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDjecijaZastita As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTroskovi As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The text editors come in Trosak/Obaveza pairs that share a suffix (VODA, NEPOG, NEZ, ZDR,
    ''' PIO). NETO has three Trosak editors (NETO0, NETO1, NETO2) but only one Obaveza editor.
    ''' POREZ's Trosak editor, txtTROSAKPorez, is declared further down, next to txtTROSAKDJE.
    ''' </summary>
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
    ''' <summary>
    ''' Every print and export command is a BarButtonItem, so it raises ItemClick from the bar
    ''' manager rather than a Click event of its own.
    ''' </summary>
    Friend WithEvents btnPrintPDN As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' CalcEdit editors take numeric input, with a drop-down calculator, through their EditValue
    ''' and Value properties.
    ''' </summary>
    Friend WithEvents ceNepogodePosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVodaPosto As DevExpress.XtraEditors.CalcEdit
    ''' <summary>
    ''' A PrintableComponentLink renders a printable control into pages through a PrintingSystem.
    ''' These two fields are the form's printing pipeline.
    ''' </summary>
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents chkNerezidenti As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblNapomena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNapomena As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Each grid column with the UG_ prefix has an editor field whose name ends in the same word:
    ''' NAPOMENA, DATUMZAVRSETKA, DATUMISPLATE, NAZIVPOSLA and VRSTAPOSLA.
    ''' </summary>
    Friend WithEvents colUG_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportAUG10311 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportAUG10312 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' There is one SaveFileDialog instance for the whole form. Its properties, such as FileName
    ''' and Filter, persist from one showing to the next unless code resets them.
    ''' </summary>
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnExportASD1032 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintEvidencija As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblNazivPosla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNazivPosla As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatumIsplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumIsplate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumZavrsetka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumZavrsetka As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblVrstaPosla As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A LookUpEdit picks a row from a bound list. Its EditValue holds the value of the list's key
    ''' field, not the text that is displayed.
    ''' </summary>
    Friend WithEvents cboVrstaPosla As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents colUG_DATUMZAVRSETKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUG_DATUMISPLATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUG_NAZIVPOSLA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUG_VRSTAPOSLA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUgovoriTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintAPR1036 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveScheme As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLoadScheme As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintJS3320 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' The state fields below are not WithEvents. They start at their defaults: False for the
    ''' Booleans, 0 for the Integers and Nothing for the object references.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    ''' <summary>
    ''' This field defaults to 0, which is also the index of a grid's first row. A value of 0 alone
    ''' therefore does not show that no row was chosen.
    ''' </summary>
    Private myRowIndex As Integer
    Private cPartner As classPartneri
    ''' <summary>
    ''' This field defaults to 0 until it is assigned.
    ''' </summary>
    Private myID As Integer
    Private cKonto As classKonta
    ''' <summary>
    ''' This field holds at most one TextEdit reference at a time and is Nothing until code assigns
    ''' it.
    ''' </summary>
    Private trenutniTXT As DevExpress.XtraEditors.TextEdit
End Class
