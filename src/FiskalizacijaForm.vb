' Declares the designer-side part of a DevExpress XtraForm: the menu items, grid columns, editors
' and rich-text control it holds as fields, plus its disposal. Every field is declared WithEvents,
' so any method with a Handles clause on one of them is attached when the field is assigned.
' Dispose releases the owned component container before handing off to the base form.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Designer
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.HScrollBar
Imports DevExpress.XtraScheduler
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Docs

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiskalizacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reminja da poništi dispose clean up popis komponenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on the explicit Dispose path, where disposing is True; on
        ' the finalizer path other managed objects may already be gone. The Nothing check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths and after the container is released, so the base XtraForm frees its
        ' own resources last.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds the form's non-visual components so that a single Dispose call releases them all.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The names that follow are kept as they stand: several ToolStripMenuItemN fields are actually
    ''' ToolStripSeparator instances, not clickable items.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_copyUGOVOR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Folder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_FolderOtkaz As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' GridColumn fields. Being WithEvents, their events can be handled through Handles clauses
    ''' without wiring them up by hand.
    ''' </summary>
    Friend WithEvents colP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colU As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_BOJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_DP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_DANI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_KreirajFolder As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Text editors paired with LabelControl captions. deServisDatum is a DateEdit, so it holds a
    ''' date value rather than free text.
    ''' </summary>
    Friend WithEvents txtRBRP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRBRP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTEH_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_IzmjeniCRM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colTMP_DANI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblServis As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServisNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colSERVISNAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents deServisDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colSERVISDATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_Historija As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_KreirajFolderNN14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KreirajFolderNN19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_KreirajFolderNO14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KreirajFolderNO19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrioritet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colPRIORITET As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Fully qualified because the DevExpress.XtraRichEdit namespace is not among this file's
    ''' imports.
    ''' </summary>
    Friend WithEvents REC As DevExpress.XtraRichEdit.RichEditControl
End Class
