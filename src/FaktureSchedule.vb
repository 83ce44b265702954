' Declares one part of a DevExpress form class. It holds the form's layout items, editors, grid
' columns, an image list, and a context menu with its items. Each of these is a Friend WithEvents
' field, so other parts of the class can handle its events with Handles clauses. Private state
' fields follow: data tables, a data view, thread references, helper class instances, row indexes
' and a stored hit-test result. No member here runs code, and each field keeps its type's default
' (Nothing, False or zero) until other code assigns it.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Export
Imports DevExpress.Printing.Core
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList
Imports System.Threading
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPrinting
Imports DevExpress.Data
Imports DevExpress.Office.Utils
Imports System.ComponentModel

Imports System.Threading.Thread
Imports DevExpress.Utils.Menu
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraScheduler


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' LayoutControlItem fields are the cells of a DevExpress layout control; each one hosts a
    ''' control and carries its caption and placement, while the hosted editors are declared as
    ''' separate fields.
    ''' </summary>
    Friend WithEvents lblGarancija As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblDodatniOpis As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' An EmptySpaceItem occupies layout space without hosting a control; it is used only to
    ''' position the surrounding items.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnSnimiSta As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents deRokTrajanja As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblRokTrajanja As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRokIsporuke As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRokIsporuke As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkKolicina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkKolicinalbl As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' CalcEdit editors hold a numeric value that can also be entered through a calculator
    ''' dropdown.
    ''' </summary>
    Friend WithEvents ceMPCPopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVPCPopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVPCPopust As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblMPCPopust As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ceIznosBez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznosBez As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A LookUpEdit lists rows from a data source and keeps an edit value separate from the text it
    ''' displays.
    ''' </summary>
    Friend WithEvents LookUpValuta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpTarifa As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTarifa As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The column fields ending in 2 reuse the base names of earlier columns but are separate
    ''' GridColumn objects, so a caption or visibility set on one does not carry over to the other.
    ''' </summary>
    Friend WithEvents colAGP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_POS_PLUKASE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ROK2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_NAZIV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_TARIFA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_GARANCIJA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_POS_PLUKASE2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' An ImageList stores images that other controls reference by index or key.
    ''' </summary>
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_TIPPARTNERA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblUkupnoFakturaBez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcIsporuke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBrojIsporuke As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojIsporuke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatusIsporuke As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblStatusIsporuke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceBesplatnaIsporuka As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboNacinIsporuke As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblNacinIsporuke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_ISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_BROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_BESPLATNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOMSUMMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCUSTOMSUMMPV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPrebaciUnos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ZadnjaDonjaEmptyLinija As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents ceMarzaPosPopust As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnNovoZaglavlje As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each ToolStripMenuItem below is declared WithEvents, so its Click can be handled with a
    ''' Handles clause elsewhere in the class.
    ''' </summary>
    Friend WithEvents cm_Zag As ContextMenuStrip
    Friend WithEvents cm_printListZag As ToolStripMenuItem
    Friend WithEvents cm_karticaKupca As ToolStripMenuItem
    Friend WithEvents colSALDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOEF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_CRM As ToolStripMenuItem
    Friend WithEvents cm_ArtikalInfo As ToolStripMenuItem
    Friend WithEvents cboSifra As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lbfSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colDOSPJELO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKOEF_DOSPJELO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_eMailKartica As ToolStripMenuItem
    Friend WithEvents cm_eMailKartica2 As ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator draws a divider between menu items and has no click behaviour of its
    ''' own.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn

    Private bPoreskiTretmanSaPorezom As Boolean

    ''' <summary>
    ''' A Dim at class level is Private in Visual Basic, so these fields are visible to every part
    ''' of the partial class but not from outside it.
    ''' </summary>
    Dim NaslovForme As String
    Dim bUnosPoKataloskom As Boolean

    Dim myGK As Short

    ''' <summary>
    ''' The Thread fields only hold references; no thread is created here. A Thread object can be
    ''' started only once, so each new run needs a new Thread instance.
    ''' </summary>
    Dim SnimiZagThread As Thread

    Dim artikalInfoThread As Thread

    Dim vrstaDokumenta As VrsteDokumenata

    Dim isNew As Boolean
    ''' <summary>
    ''' These row indexes start at 0, which is also a valid first row, so a value of 0 alone cannot
    ''' signal that no row is selected.
    ''' </summary>
    Dim myFazRowIndex As Integer
    Dim myFasRowIndex As Integer

    ''' <summary>
    ''' A DataView filters and sorts the rows of its DataTable without copying them.
    ''' </summary>
    Dim dvTLV As DataView

    Dim zagid As Integer
    Dim staid As Integer

    Dim jobID As Guid
    ''' <summary>
    ''' As a Color structure, this field equals Color.Empty until it is assigned.
    ''' </summary>
    Dim _DefBGColor As Color

    Private clZag As classSCHZag

    Private clZagPop As classRMZag

    Private clSta As classSCHSta

    Private cKonto As classKonta

    Private cPartner As classPartneri

    Private myArtikalStruktura As ArtikalStruktura

    Private dtNP As DataTable

    ''' <summary>
    ''' Because this field is WithEvents, assigning a new instance moves any Handles-bound handlers
    ''' from the old object to the new one.
    ''' </summary>
    Private WithEvents selektiranO As GridCheckMarkSelection

    Private priDT As DataTable

    Private serBrDT As DataTable

    Private clPopust As classPolitike.classPopust

    Private GodineThread As Thread

    ''' <summary>
    ''' A GridHitInfo describes what lies under a point in a grid view, such as a row, a column or
    ''' an area; this field keeps one such result beyond a single method call.
    ''' </summary>
    Private dragHitInfo As GridHitInfo

    ''' <summary>
    ''' Decimal fields start at 0D.
    ''' </summary>
    Private oldVrijednostKontroleStavke As Decimal

    Private oldValuePopustPos As Decimal

    Private populateThread As Thread

    ''' <summary>
    ''' Like the other class-typed fields, this stays Nothing until other code creates an instance,
    ''' so any use before then must expect Nothing.
    ''' </summary>
    Private clAsync As classTemplAsync
End Class
