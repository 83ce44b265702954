' Declares the designer-managed half of a DevExpress XtraForm that shows three GridControls,
' GCDrzave, GCKantoni and GCGradovi, each with its own GridView and typed columns. Beside them
' sits a LayoutControl of text, check and combo editors whose names match grid columns with G_ and
' K_ prefixes. Every control is a Friend WithEvents field, so handlers in other parts of this
' partial class can attach with Handles clauses. Dispose tears down the designer's components
' container before the base form releases its own resources. The region at the end adds private
' form state: mode flags, a row index, one DataView per grid and three integer selections.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DrzaveKantoniOpcineForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check is needed because components stays Nothing when the designer added nothing
        ' that needs it. When disposing is False the call comes from finalization, and managed
        ' objects must not be touched there, so the container is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Reached whatever the value of disposing, so the base form's own cleanup always runs
        ' after the container is released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, any Sub in the class can subscribe through a Handles clause. Assigning a
    ''' new instance to one of these fields moves those subscriptions from the old control to the
    ''' new one.
    ''' </summary>
    Friend WithEvents tlp1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents xTC2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtG_GRADIME As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' lblTIP is a real LabelControl, unlike the lbl-prefixed fields further down, which are layout
    ''' items.
    ''' </summary>
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtG_SIFOPCINA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtG_POR_RACUN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtG_POR_BANKA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceG_Aktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pe1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtPosBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPozBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNovaDrzava As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniDrzavu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniKanton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoviKanton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeniGrad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoviGrad As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A GridControl is only the host; the paired GridView renders rows and holds the focused row
    ''' and the column layout. Replacing one without the other leaves the grid without a working
    ''' view.
    ''' </summary>
    Friend WithEvents GCDrzave As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewDrzave As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDdatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDRZAVA_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCKantoni As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewKantoni As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A repository item is an in-place editor definition that grid columns can share; it is not a
    ''' control placed on the form.
    ''' </summary>
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents GCGradovi As DevExpress.XtraGrid.GridControl
    Friend WithEvents GViewOpcine As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemColorEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents colDRZAVAIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZDR2_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZDR2_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPIO_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPIO_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEZ30_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNEZ30_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colD_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKANTON_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KANTON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_ZDR98_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_ZDR98_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_NEZ70_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_NEZ70_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_DRZAVAID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKdatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRAD_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_GRADIME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_KANTONID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_POR_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_POR_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_SIFOPCINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPozBroj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPosBroj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colG_Aktivno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGdatum_vrijeme As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtG_DPSIFRA As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' ComboBoxEdit picks from a plain list of items, whereas the LookUpEdit below binds to a data
    ''' source and separates the stored value from the displayed text.
    ''' </summary>
    Friend WithEvents cboEntitet As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colK_ENTITET As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtK_INVAL_RACUN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtK_KOM_RACUN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtK_KOM_BANKA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtK_INVAL_BANKA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colK_INVAL_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_INVAL_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KOM_BANKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KOM_RACUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtK_KOM_RACUN2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtK_KOM_BANKA2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colK_KOM_BANKA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colK_KOM_RACUN2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDR_OZNAKA As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each lbl-prefixed LayoutControlItem wraps one editor and supplies its caption and position
    ''' inside LayoutControlPolja. Renaming or removing an editor therefore also affects its
    ''' matching item.
    ''' </summary>
    Friend WithEvents PanelPoljaLayoutControl1ConvertedLayout As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlPolja As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblG_GRADIME As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblG_POR_BANKA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_INVAL_RACUN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblG_POR_RACUN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_KOM_RACUN As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblG_SIFOPCINA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_KOM_BANKA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPozBroj As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_INVAL_BANKA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblPosBroj As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblEntitet As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblG_DPSIFRA As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_KOM_RACUN2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblK_KOM_BANKA2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ceG_Aktivnoitem As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Takes up the space left over in the group so the editors above keep their size instead of
    ''' stretching.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem

#Region "Deklaracije lokalnih varijabli"

    ''' <summary>
    ''' Uninitialised VB fields start at False and 0, so until code assigns them the form is in
    ''' neither the new nor the loading state, and myRowIndex is 0.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myRowIndex As Integer

    ''' <summary>
    ''' Each DataView is Nothing until assigned. Once set, a DataView can filter and sort its
    ''' underlying DataTable's rows without changing the table itself.
    ''' </summary>
    Private dvDrzave As DataView
    Private dvKantoni As DataView
    Private dvOpcine As DataView


    ''' <summary>
    ''' These default to 0 like the other Integer fields above.
    ''' </summary>
    Private myDrzava As Integer
    Private myKanton As Integer
    Private myOpcina As Integer

    ''' <summary>
    ''' As a Const, BiH is the compile-time value 12: it is substituted wherever it is used and
    ''' cannot be reassigned at run time.
    ''' </summary>
    Private Const BiH As Integer = 12


#End Region
End Class
