' Declares the controls and private state of an XtraForm, split as a designer-generated partial
' class. The controls are text and calc editors paired with labels, two combo boxes, an image
' list, a save-file dialog, grid columns, and a bar manager with its dock controls, a popup menu
' and bar button items. Each control is declared WithEvents, so handlers elsewhere in the class
' can attach through Handles clauses. Dispose releases the components container before handing off
' to the base form.
Imports System.Data.SqlClient
Imports DevExpress.XtraDataLayout
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports LineWin.DataModule
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class VirmaniForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtVI_VRSTAU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVI_VRSTAU As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVI_BPO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVI_BPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVI_HITNO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVI_KM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVI_RAC2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVI_RAC2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVI_RAC1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVI_RAC1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVI_HITNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceVI_KM As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnPrintaj As DevExpress.XtraEditors.DropDownButton
    ''' <summary>
    ''' Bar items and popup menus in DevExpress belong to a BarManager, and the four dock controls
    ''' give it the form edges where bars can dock.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupPrintaj As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPrintajNalog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents comboOpcije As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents colVI_TIPVIRMANA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVI_TIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTipVirmana As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTipVirmana As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnPrintajBlank As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintajDOS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintajDOSPostavke As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintajEpson As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' All of these fields start at the language defaults: False, 0 and Nothing.
    ''' </summary>
    Private isLockedWindow As Boolean ' jel forma zakljucana
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myRowIndex As Integer
    Private myID As Integer
    Private selektiranO As GridCheckMarkSelection

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization. components
        ' stays Nothing when the designer added nothing to it, so the check avoids a null call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
