' Designer-held part of a DevExpress XtraForm: it declares the form's editors, grid, buttons and
' context menus as WithEvents fields so that Handles clauses can bind to their events, plus fields
' for state shared across the class, namely two thread references, a DataTable, a DataView, a flag
' and an ID. Dispose releases the designer's component container first, then lets the base form
' dispose the rest.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NarudzbeDobavZbirna
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container exists only when the designer added non-control components, so it may be
        ' Nothing; when disposing is False the call comes from finalization and managed objects
        ' are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the form's own resources are released even when the container was
        ' skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnOtkazCjen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNASID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceUkupnoNaruceno As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblUkupno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePotrebno As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPotrebno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgresStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents GLEPartneri As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPrijedlogPartnera As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNasilnoNarucivanje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCNaruceno As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvNaruceno As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colNASX_DOBAV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNASX_KOLICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNASX_NC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents colNAS_ID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm As ContextMenuStrip
    Friend WithEvents cm_UparivanjeSifre As ToolStripMenuItem
    Friend WithEvents imgList As ImageList
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcOdredivanjeSkladistaCijena As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSnimiSkladiste As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkazSkladista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookUpSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRASPOLOZIVO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm2 As ContextMenuStrip
    Friend WithEvents cm2_PregledNarucenogPoProdavnici As ToolStripMenuItem
    Friend WithEvents cm3 As ContextMenuStrip
    Friend WithEvents cm3_OdbijSveKolicine As ToolStripMenuItem

    ''' <summary>
    ''' Friend, so code outside the class can set it before the form is shown; it is False until
    ''' assigned.
    ''' </summary>
    Friend isArhivska As Boolean
    ''' <summary>
    ''' Holds 0 until assigned, since nothing in this part sets it.
    ''' </summary>
    Friend myID As Integer
    Dim puniCjenovnikDobavljacaDT As DataTable
    Private dobavGridThred As Threading.Thread
    ''' <summary>
    ''' A DataView is a filtered or sorted view over a DataTable, so changes to that table show
    ''' through it.
    ''' </summary>
    Private dvCjeneKodDobavljaca As DataView
    ''' <summary>
    ''' Compile-time constant, inlined wherever it is used.
    ''' </summary>
    Const LOKALNICJENOVNIK As String = "LokalniCjenovnik"

    Private populateThread As Threading.Thread

End Class
