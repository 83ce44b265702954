' Declares, as one part of the partial CRMForm class, the controls of a DevExpress XtraForm: two
' grid controls, each with a grid view, plus card views, many grid columns, a context menu strip
' with its items and separators, and two printable component links. Every field is Friend and
' WithEvents, so other parts of the class can reach them, and any Handles clause on a field
' follows whichever instance the field currently holds. Each field starts as Nothing, so reading a
' column or menu item before it is assigned throws a NullReferenceException.
Imports System.ComponentModel
Imports DevExpress.Utils.Menu
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Filtering
Imports LineWin.FrmUserDocs

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CRMForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a GridColumn does not place it in any view. A column appears only once it is in a
    ''' view's Columns collection, so the number in the name says nothing about its position or
    ''' which view owns it.
    ''' </summary>
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A GridControl shows its data through views. The link between GCKontakti, GVKontakti and the
    ''' cok columns exists only once they are assigned to each other, not through their shared
    ''' naming.
    ''' </summary>
    Friend WithEvents GCKontakti As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVKontakti As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A GridColumn binds to data through its FieldName property, so renaming this variable does
    ''' not change which data field the column shows.
    ''' </summary>
    Friend WithEvents cokP_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_TEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_FAX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_EMAIL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_MOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokCENTRALA As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A CardView shows each record as a card instead of a row. A GridControl can hold it next to a
    ''' GridView, but only one view at a time is its main view.
    ''' </summary>
    Friend WithEvents CardView2 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_RADNOMJESTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cokP_ODJEL As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' GCTasks is a second grid. GVTasks raises its own events, so handlers written for GVKontakti
    ''' do not fire for task rows unless they also list GVTasks.
    ''' </summary>
    Friend WithEvents GCTasks As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVTasks As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cotCRM_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotTIPNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotVR_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_SERBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotUSERNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotSTATUSNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_OTACID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotCRM_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cotP_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CardView3 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Because the field is WithEvents, a handler with Handles cm_journal_email.Click fires only
    ''' for the item instance stored in this field at the moment of the click.
    ''' </summary>
    Friend WithEvents cm_journal_email As ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip opens only for controls whose ContextMenuStrip property points at it, or
    ''' when it is shown from code. Declaring the items next to it does not add them to its Items
    ''' collection.
    ''' </summary>
    Friend WithEvents cm_kontakti As ContextMenuStrip
    Friend WithEvents cm_kontakti_Dodaj As ToolStripMenuItem
    ''' <summary>
    ''' Use this name exactly as spelled. Any Handles clause or reference must match it letter for
    ''' letter.
    ''' </summary>
    Friend WithEvents cm_konkatki_razduzi As ToolStripMenuItem
    ''' <summary>
    ''' ToolStripSeparator fields only draw dividing lines between groups of menu items and need no
    ''' handler.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem9 As ToolStripSeparator
    Friend WithEvents cm_kontakti_kolone As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As ToolStripSeparator
    Friend WithEvents cm_kontakti_novi As ToolStripMenuItem
    Friend WithEvents cm_kontakti_izmjeni As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As ToolStripSeparator
    Friend WithEvents cm_kontakti_printaj As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As ToolStripSeparator
    Friend WithEvents cm_kontakti_slobodni As ToolStripMenuItem
    ''' <summary>
    ''' A PrintableComponentLink prints or exports whatever IPrintable component is assigned to its
    ''' Component property, such as a GridControl. It needs one assigned before its document is
    ''' created.
    ''' </summary>
    Friend WithEvents PCL_Kontakti As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PCL_Journal As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents ToolStripMenuItem13 As ToolStripSeparator
    Friend WithEvents cm_journal_printajlistu As ToolStripMenuItem
    ''' <summary>
    ''' The short type name works through the DevExpress.XtraGrid.Columns import. It is the same
    ''' GridColumn type as the fully qualified declarations above.
    ''' </summary>
    Friend WithEvents cojVD As GridColumn
    Friend WithEvents ToolStripMenuItem14 As ToolStripSeparator
    ''' <summary>
    ''' Unlike the cm_ items, this name has no underscore prefix, so Handles clauses and lookups
    ''' must use it exactly as written.
    ''' </summary>
    Friend WithEvents CmTaskCopyToolStripMenuItem As ToolStripMenuItem

    'Slobodni Kontakt
End Class
