' Defines a DevExpress XtraForm partial class, including its designer-side setup. The constructor
' builds the controls through InitializeComponent, and Dispose frees the designer component
' container before disposing the base form. The form also keeps private state that lasts as long
' as the instance: account and partner helper objects, account type strings, status flags, record
' identifiers, a thread reference, a callback delegate and a previous base amount.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKSingleGalrania
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Poznato"

    Dim cKonto As classKonta
    Dim cPartner As classPartneri

    Private _TipKonta As String
    Private _TipProtukonta As String

    Private _isPDV As Boolean = False
    ''' <summary>
    ''' Starts as True, while the other Boolean flags here start as False, so a new instance begins
    ''' in the loading state.
    ''' </summary>
    Private _isLoading As Boolean = True
    Private _oldValue As String

    Private ProvjeraThread As Threading.Thread

    Private _IsNew As Boolean
    Private _mojID As Integer
    Private _BrojStavki As Integer

    Private _NastavakNaloga As Boolean = False

    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat

    Dim trenutniDelegatKonta As String = ""

    ''' <summary>
    ''' Both book values start at zero until something assigns them.
    ''' </summary>
    Private partnerKnjigaKIF As Short = 0
    Private partnerKnjigaKUF As Short = 0
    Private partnerPorukaUpozorenja As String = ""

    Private oldOsnovica As Decimal

#End Region

    ''' <summary>
    ''' InitializeComponent must run first because it creates every WithEvents control; any code
    ''' added after it may use the controls, but code placed before it would see them as Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not during finalization. The
        ' Nothing check covers a form whose designer created no component container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths of the check above, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses once
    ''' InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCWebLink As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt04 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt03 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExcelJOU As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExcelEMP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt09 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt08 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt07 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt06 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txt05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl

End Class
