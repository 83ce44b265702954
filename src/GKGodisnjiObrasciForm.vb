' Declares a DevExpress form's state and controls: two halves of an ACE OLEDB connection string
' for an Excel workbook, a data table, a window title and a flag, plus check boxes, buttons, text
' and lookup editors, a save dialog and a spreadsheet control. The constructor builds the controls
' through InitializeComponent, and Dispose releases the component container before the base form.
Imports System.Data.SqlClient
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKGodisnjiObrasciForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This prefix ends with "Data Source=", and connStr2 starts with ";", so the workbook path
    ''' fits between them: prefix + path + connStr2 gives one complete ACE OLEDB connection string.
    ''' </summary>
    Private ConnStr1 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="
    ''' <summary>
    ''' HDR=No makes the provider read the first sheet row as data rather than as column names, so
    ''' columns come back with default names such as F1, F2 and so on.
    ''' </summary>
    Private connStr2 As String = ";Extended Properties='Excel 12.0 Xml;HDR=No;'"
    Private DTLoad As DataTable
    Dim myTitile As String = "Godišnji obrasci"
    Dim ucitaoExcel As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field below stays
    ''' Nothing until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True), not on the
        ' finalizer path. The Nothing check covers a form whose designer never created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when there is no container, so the form's own handle and
        ' child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause bound to a control follows the
    ''' field: assigning a new control to it moves the handlers to that control.
    ''' </summary>
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtFajlExcel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents ceBU As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceBS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceGotivisnkiTokovi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceGotivisnkiIndirektna As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPrintBudzet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents budzet_BilansStanja As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_RacunPrihodaRashoda As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_KapitalniIzdaciFinansiranje As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_IzvrsenjeBudzeta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_NovcaniTokovi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_PosebniPlace As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_GodisnjiInvesticije As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_ZastitaPrirodneNesrece As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_VodneNaknade As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_C_PotencijalneObaveze As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_B_OstalaDugotrajnaImovina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_A_OstaliStalna As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac10 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents budzet_Obrazac2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bn_Rashodi_FFS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bn_Prihodi_FFS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bn_Rashodi_Konsolidovani As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bn_Prihodi_Konsolidovani As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtBudgetNapomena As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceBudgetKonta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cboAce As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKontaVodaNepogoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ExcelGO As DevExpress.XtraSpreadsheet.SpreadsheetControl
End Class
