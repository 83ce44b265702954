' Partial designer class for a DevExpress form. It declares the form's grid columns, editors, bar
' buttons and context menu, plus the form-level fields its other methods share: a view, integer
' ids and row indexes, flags, three thread references and a structure object. Dispose releases the
' designer component container before the base form is disposed.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraPrinting

Imports System
Imports System.Threading
Imports System.Xml.Serialization
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NormativiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is True and the designer actually created
        ' it. This skips the finalizer path and a form with no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, including when components is Nothing, so the form's
        ' own resources are still freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other partial parts wire these controls' events.
    ''' Friend makes them reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrikaziNeaktivne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupSnimiSta As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnSnimiStaZatvori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ceKolicina2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lbnSifra2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colNOZ_IDstavke As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcVrstaTroska As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrstaTroska As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents colNOZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKopiranjeDokumenta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblTipNormativa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mruTipNormativa As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents colART_KATBR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNOZ_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceKolicinaPosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnPrintKnjige As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ceZakljucaj As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_KreirajPomDok As ToolStripMenuItem

#Region "Class Variables"
    ''' <summary>
    ''' Form-level state starts at its type default (0, False or Nothing) until some method assigns
    ''' it, so readers must allow for those defaults.
    ''' </summary>
    Dim nozVrsta As Short
    Dim clAsync As classRMAsync
    Dim isNew As Boolean
    Dim myFazRowIndex As Integer
    Dim myFasRowIndex As Integer
    Dim dvZag As DataView
    Dim zagid As Integer
    Dim staid As Integer
    ''' <summary>
    ''' Each thread field starts as Nothing, so code touching it must check for that before calling
    ''' members.
    ''' </summary>
    Dim SnimiZagThread As Thread
    Dim SnimiStaThread As Thread
    Dim myArtikalStruktura As ArtikalStruktura
    Dim myOldSifra As String
    Dim populateThread As Thread
    ''' <summary>
    ''' Holds a grid hit-test result, and is Nothing until one has been recorded.
    ''' </summary>
    Private dragHitInfo As GridHitInfo
    Private trenutniSifraDelegat As String
#End Region

End Class
