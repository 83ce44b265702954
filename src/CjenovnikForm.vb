' Declares the controls and private state of a DevExpress form. The form holds a tree list (TLV),
' a main grid (GControl/GView) with stock and price columns, and a detail group (GCStavka) of
' calculator, date, text and check editors. It also holds a second grid inside PanelVrati whose
' first column is a check column, a print link and a save dialog. Below the controls sit private
' fields: data views, a row index, callbacks, and a set of decimals that mirror the price editors.
' The Dispose override releases the component container before the base form disposes itself.
Imports DevExpress.XtraGrid
Imports LineWin.classCjenovnik
Imports LineWin.modEnumeracije
Imports System.Windows.Forms
Imports LineWin.General
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports LineWin.modConstants
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports LineWin.classOpstiPodaci
Imports LineWin.classPartnerAkcije
Imports LineWin.classPorudzbine
Imports DevExpress.Utils
Imports DevExpress.Map.Native
Imports DevExpress.Xpo.DB
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList.Nodes
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CjenovnikForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer created no non-visual components, so the
        ' check avoids a NullReferenceException. The disposing flag limits this to an explicit
        ' Dispose call; during finalization other managed objects may already be gone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not the container existed, so the form's own window handle
        ' and child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method declared with a Handles clause on one of these fields receive
    ''' that control's events. Assigning a new object to the field moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVrati As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The tree list has a storage id column, a name column, a rights column, and separate ID and
    ''' ParentID columns.
    ''' </summary>
    Friend WithEvents TLV As DevExpress.XtraTreeList.TreeList
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents tlvSKL_ID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvSKL_NAZIV As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvVrstaPrava As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvID As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents tlvParentID As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' The main grid's columns mix stock keys with article data (catalogue number, name, unit,
    ''' group, category, maker) and price fields such as purchase price, prices without and with
    ''' tax, min/max quantity, dates and the active flag.
    ''' </summary>
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSKC_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MINKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_MAXKOL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_AKTIVNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_OPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_POS_APOTEKACIJENABEZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' GCStavka groups the per-row editors. Most of them pair with a grid column of matching
    ''' suffix, such as ceMinKol with colSKC_MINKOL.
    ''' </summary>
    Friend WithEvents GCStavka As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceMarza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMarzaPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colART_JM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTAR_POSTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCijenaBez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaBez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePorez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cePorezPos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPorez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaxKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMaxKol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMinKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMinKol As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCijenaSa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijenaSa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblAtraktivanDo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deAtraktivanDo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblAtraktivanOd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deAtraktivanOd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtOpis As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOpis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSKC_ATRAKTIVANOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_ATRAKTIVANDO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_HAPPYHOUR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceHappyHour As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblUdioZavoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceudioZavoda As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblApotekaCijenaBez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceApotekaCijenaBez As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceNC As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents txtRabbit As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A PrintableComponentLink builds a printable document inside a PrintingSystem from whatever
    ''' component it is linked to.
    ''' </summary>
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponent1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colGRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKategorija As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProizvodjac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUvoznik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZemljaPorijekla As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' PanelVrati carries its own grid. GVVrati starts with a check column (colVratiCHK) followed
    ''' by article code, catalogue number and name.
    ''' </summary>
    Friend WithEvents PanelVrati As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GCVrati As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVVrati As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVratiCHK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVratiART_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVratiART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVratiART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_PAKOVANJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_VRSTA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnServisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSKC_MINMARZA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblMinMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMinMarza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colART_MARKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_RANG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colART_ZAMJENSKI As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' SFD is a standard Windows save dialog. It only returns a chosen path and writes nothing
    ''' itself.
    ''' </summary>
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents colART_CARINSKATARIFA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSifraAkoJeIma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deRok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colSKC_ROKDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_VS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_DATUMPRIJAVE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceDozvoljeniUlazi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colSKC_WEB_IDE As DevExpress.XtraGrid.Columns.GridColumn

   ''' <summary>
   ''' The same class is imported at the top of the file, so its shared members can be called
   ''' without qualification, while this field holds an instance.
   ''' </summary>
   Private clCjenovnik As classCjenovnik

   ''' <summary>
   ''' dvTLV and dvMain are both Nothing until assigned.
   ''' </summary>
   Private dvTLV As DataView
   Private dvMain As DataView
   ''' <summary>
   ''' myRowIndex starts at 0.
   ''' </summary>
   Private myRowIndex As Integer

   ''' <summary>
   ''' oldValue starts at 0D until the form stores a value in it.
   ''' </summary>
   Private oldValue As Decimal

   ''' <summary>
   ''' As a constant its text is fixed when compiled and cannot be changed at run time.
   ''' </summary>
   Private Const LOKALNICJENOVNIK As String = "LokalniCjenovnik"

   ''' <summary>
   ''' Friend access lets other code in the same assembly set this before the form is shown. Until
   ''' then it holds the enum's zero value.
   ''' </summary>
   Friend VrstaPoziva As VrstaPozivaEnum

   ''' <summary>
   ''' Each underscore field starts at its type default: Nothing for the strings, 0 for the Byte,
   ''' False for the Boolean.
   ''' </summary>
   Private _PosiljalacVrijednost As String
   Private _VrstaSkladista As Byte
   Private _SifraAkoJeIma As String
   Private _JeNeaktivnaUCjenovniku As Boolean

   ''' <summary>
   ''' Both callbacks are Nothing until assigned, so code that calls them needs a Nothing check
   ''' first.
   ''' </summary>
   Private _SetArtikalCallBack As SetArtikalDelegat
   Private _SetArtikalPuniCallBack As SetArtikalPuniDelegat

   ''' <summary>
   ''' These follow the detail editors' order: ceNC, ceMarza/ceMarzaPos, ceCijenaBez,
   ''' cePorez/cePorezPos, ceCijenaSa. The Pos fields match the Pos editors, and every field starts
   ''' at 0D.
   ''' </summary>
   Private decNC As Decimal
   Private decMarzaPos As Decimal
   Private decMarza As Decimal
   Private decCijenaBez As Decimal
   Private decPorezPos As Decimal
   Private decPorez As Decimal
   Private decCijenaSa As Decimal


End Class
