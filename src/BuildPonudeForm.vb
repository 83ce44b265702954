' Holds the designer-generated controls and member state of BuildPonudeForm, a DevExpress
' XtraForm. It declares an amount CalcEdit, three GridControls each paired with a GridView and its
' columns, date and text editors, bar buttons, and a PrintingSystem with three
' PrintableComponentLink objects. Every control field is Friend WithEvents, so any method of the
' class with a Handles clause on a field receives that control's events. The region at the end
' keeps per-form state: flags, a row index, a DataView, two integer IDs, a saved Color, helper
' class instances and a DataSet.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.Data.Odbc
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout.Utils
Imports LineWin.UtilityFunctions
Imports LineWin.PrintFunctions
Imports DevExpress.XtraGrid.Views.Base
Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' CalcEdit edits a numeric value with a drop-down calculator, and the number is exposed
    ''' through its Value and EditValue properties.
    ''' </summary>
    Friend WithEvents ceIznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colCijena As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKoefMas As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A GridControl draws its data through its main view, and GVRad only shows rows once it is
    ''' that grid's MainView.
    ''' </summary>
    Friend WithEvents GCRad As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVRad As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colA1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colA4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCMat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMat As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colB1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colB6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCMas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVMas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colC1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colC6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This is a standard Windows Forms TableLayoutPanel, not a DevExpress control, so its children
    ''' are placed by row and column cells.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblUkupno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrintMaterijalAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMasineAll As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each PrintableComponentLink renders an IPrintable component, such as a GridControl, into a
    ''' PrintingSystem document, so three links can produce three separate printouts.
    ''' </summary>
    Friend WithEvents PrintGControl As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents pcRadAll As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents pcMaterijalAll As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents pcMasAll As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents lblDinKraj As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' DateEdit.EditValue is Nothing when the editor is cleared, so check it for Nothing before
    ''' converting it to Date.
    ''' </summary>
    Friend WithEvents deDinKraj As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDinPocetak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDinPocetak As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colDinPocetak As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDinKraj As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDinPlan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintRadOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMaterijalOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintMasineOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtRadnici As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNS As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRadnici As DevExpress.XtraEditors.LabelControl

#Region "Clanske varijable"

    ''' <summary>
    ''' Class-level Dim fields are Private, and these Booleans start as False until code sets them.
    ''' </summary>
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    ''' <summary>
    ''' The index starts at 0, which is also a valid first-row value, so 0 alone cannot mean that no
    ''' row is chosen.
    ''' </summary>
    Dim myRowIndex As Int32

    ''' <summary>
    ''' The view stays Nothing until one is assigned, so any use before then raises
    ''' NullReferenceException.
    ''' </summary>
    Dim dvTLV As DataView

    Dim zagID As Integer
    Dim staID As Integer
    ''' <summary>
    ''' A Color field starts as Color.Empty until a value is stored in it.
    ''' </summary>
    Dim _DefBGColor As Color

    ''' <summary>
    ''' These references stay Nothing until instances are created.
    ''' </summary>
    Dim clZag As classBuildPonudeZag
    Dim clSta As classBuildPonudeSta
    Dim cKonto As classKonta
    Dim cPartner As classPartneri
    Dim dsNP As DataSet
#End Region

End Class
