' The partial form class declares the DevExpress controls and private state for a posting screen,
' builds its controls in the constructor and releases the designer's component container on
' dispose. Field initializers set the starting state before the constructor body runs, so
' _isLoading is already True while the controls are built.
Imports DevExpress.XtraEditors
Imports System.Resources
Imports DevExpress.XtraEditors.Repository
Imports LineWinBase.classConfiguration

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKSingleBLForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents, so handlers with a Handles clause attach
    ''' automatically whenever one of these fields is assigned.
    ''' </summary>
    Friend WithEvents lblIzBlagajne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbluBlagajnu As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrometBlagajne As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUkupnoIsplaceno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUkupnoNaplaceno As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpEditShema As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblShemaKnjizenja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbKUF As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPrenesi As DevExpress.XtraEditors.SimpleButton

    Private cKonto As classKonta
    Private cPartner As classPartneri

    Private _TipKonta As String
    Private _TipKontaBlagajne As String
    Private _isPDV As Boolean = False
    ''' <summary>
    ''' This starts as True and stays so until other code clears it.
    ''' </summary>
    Private _isLoading As Boolean = True
    Private _isKifRad As Boolean = False
    Private ProvjeraThread As System.Threading.Thread
    Private _Konto1SchemaPartner As String
    Private _Konto2SchemaTROSAK As String
    Private _Konto3SchemaPDV As String

    Private _Konto1SchemaOpis As String
    Private _Konto2SchemaOpis As String
    Private _Konto3SchemaOpis As String

    Private _Konto1SchemaTip As String
    Private _Konto2SchemaTip As String
    Private _Konto3SchemaTip As String

    Private _DonesenoKontoBlagajne As String


    ''' <summary>
    ''' Both totals start at zero, so any sum built on them begins from an empty balance.
    ''' </summary>
    Private _TotalNaplaceno As Decimal = 0
    Private _TotalIsplaceno As Decimal = 0

#Region "ZAKLJUCAK_BLAGAJNE"
    Private _mojID As Integer

    'Broj odjednom knjizenih stavki, d ako ih ima 0, onda ih nema
    Private _BrojStavki As Integer

    'Ako broj knjizenih stavki > 0 onda _NastavakNaloga = TRUE
    Private _NastavakNaloga As Boolean = False
#End Region

#Region "DELEGATI"
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat

#End Region

#Region "EVENTS"
    Private _oldValue As Decimal = 0

    Private trenutniDelegatKonta As String = ""
    Private trenutnidelegatPartner As String = ""
    Private partnerKnjigaKIF As Int16 = 0
    Private partnerKnjigaKUF As Int16 = 0

    Private partnerPorukaUpozorenja As String = ""
#End Region

    ''' <summary>
    ''' VB runs the field initializers after the implicit base constructor call and before
    ''' InitializeComponent, so the controls are created with those defaults in place.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on the explicit dispose path, where disposing is True,
        ' while the base class is always disposed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
