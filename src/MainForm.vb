' Declares the ribbon form's toolbar buttons together with the fields that hold its alert,
' language, loading, timer, thread and online/offline state.
Imports DevExpress.XtraBars
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are declared WithEvents, so methods of this class can attach to their click events
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents ALCRMPartner As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALJIBPIB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUServisStronoAvansneFakture As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnFUAvansneStornoAvansne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnALImportFileMaker As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPROUtroseniMaterijal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gkElektroKUFKIF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GKExcelInjector As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALZZOIRImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMRute As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ALCRMVitrine As DevExpress.XtraBars.BarButtonItem

    'Private declaration segment
    Private Const VERZIJACLOUD_BL As String = "0.9.12.92"

    Private porukicaInfo As DevExpress.XtraBars.Alerter.AlertInfo
    Private MeLoading As Boolean
    Private myTrenutniJezikName As String

    Private putDoXML As String
    Private SyncOnLineOffLineThread As Thread

    Friend gX As Integer
    Friend gY As Integer
    ''' <summary>
    ''' Both timer types run their callbacks on thread-pool threads, not the form's thread, unless a
    ''' SynchronizingObject is set on the System.Timers.Timer. Code that touches controls from these
    ''' callbacks must go through Invoke or BeginInvoke.
    ''' </summary>
    Private myTimer As System.Timers.Timer
    Private tTimer As System.Threading.Timer
    Private DefaultButtonColor As System.Drawing.Color

    Private cOnLineOffLine As classOnlineChack
    Private bNasilnoOffLine As Boolean
    Private RefreshTestServiceThread As Thread 'Contains a reference to the thread which runs the the background process.

    ''' <summary>
    ''' As a Short, the stored progress value can be at most 32767.
    ''' </summary>
    Protected curProgress As Short
    Private _RefreshPosDelegat As RefreshDelegat
End Class
