Imports LineWin.Code
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpGrad As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMjestoIzdavanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVezni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUpozorenje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MruOpisKnjizenja As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents txtGalrania2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFlex As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents MRUGalrania1 As DevExpress.XtraEditors.MRUEdit

#Region "Delegati"
    'glavna forma u kojoj je otvoren dnevnik ima proceduru kojom osvježava grid sa stavkama tabele.
    'Kada se prilikom snimanja prenese nalog u tabelu ne zna se o kojem je nalogu u pitanju pa ne znamo koji se slogovi u dnevniku trebaju osvježiti ponovnim učitavanjem. Zbog toga je najsigurnije osvježiti sve stavke u dnevniku odnosno učitati sve
    'Delegatom želimo iz ove forme pozvati proceduru iz forme u kojoj je otvoren dnevnik da osvježi prikaz svih slogova 
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat
#End Region
#Region "Privatne - vezane za PDV"
    Private cKonto As classKonta
    Private cPartner As classPartneri
    Private _TipKonta As String
    Private _TipProtukonta As String
    ''' <summary>
    ''' Both book selectors start at 0 until a partner supplies its own values.
    ''' </summary>
    Private partnerKnjigaKIF As Short = 0
    Private partnerKnjigaKUF As Short = 0
    Private partnerPorukaUpozorenja As String = ""
    Private partnerDPO As Integer = 0
    ''' <summary>
    ''' This is zero until first assigned, since Decimal fields default to 0.
    ''' </summary>
    Private oldOsnovica As Decimal
    Private _isPDV As Boolean = False
#End Region
    ''' <summary>
    ''' This is True from construction, so it already reads as loading while InitializeComponent
    ''' runs.
    ''' </summary>
    Private _isLoading As Boolean = True
    Private _oldValue As String
    ''' <summary>
    ''' These are Friend rather than Private so that code elsewhere in the assembly can set them
    ''' before the form is shown.
    ''' </summary>
    Friend isGalraniaFlex As Boolean = False
    Friend isGalraniaAVR As Short = 0
    Private ProvjeraThread As Thread
    Private _IsNew As Boolean
    Private _mojID As Integer
    Private _BrojStavki As Integer
    Private _NastavakNaloga As Boolean = False
    Private trenutniDelegatKonta As String = ""

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents control field is Nothing
    ''' and any code using them would fail.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True. A call from the finalizer
        ' passes False and must not touch other objects that may already be finalized. components
        ' stays Nothing when the designer added nothing that needs disposal.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs even when components is Nothing, so the form's handle and its child controls
        ' are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
