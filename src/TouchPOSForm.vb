' Partial half of the touch point-of-sale form. Its Dispose override frees the form's component
' container before the base form's own cleanup runs. The rest of the class declares the form's
' grid and editor controls as WithEvents fields, plus Microsoft.PointOfService printer objects and
' plain state fields such as flags, counters, DataViews, DataTables and worker Thread references.
Option Explicit On
Imports Microsoft.PointOfService ' The namespace for all OPOS/JavaPOS objects
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.Utils
Imports System.ServiceModel
Imports System.Threading
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class TouchPOSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing when no components were added, and testing disposing keeps
        ' managed objects from being touched when this runs from a finalizer rather than an
        ' explicit Dispose.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on every path, whether or not the container existed, so the form's
        ' own window resources are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles clauses on these controls bind to their
    ''' events, and Friend exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents lblTotalRacun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnInstrukcijeChk As DevExpress.XtraEditors.CheckButton
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnAdministracija As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colART_INSTRUKCIJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents advRMS_DODATNIOPIS As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents pnlKonobariLogovani As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnNazadKonobar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand

    Private _SetBFCallback As SetBFUbaciDelegat
    Private _SetOslobodiConfig As SetBFDelegat

    ''' <summary>
    ''' Two separate PosPrinter references are held, so two printer devices can be kept open
    ''' independently.
    ''' </summary>
    Private prnOPOS As PosPrinter
    Private prnOPOSKuponi As PosPrinter
    Private PE As PosExplorer
    Private tagPOS As POSDeviceTag
    Private prniMozeTransPrint As Boolean
    Private prniBrojKaraktera As Integer
    Private prniImaCuter As Boolean
    Private prniBrojLinijaDoCut As Integer

    Private narudzbeNa As KomeNarudzba
    ''' <summary>
    ''' ChrW(27) is the ASCII escape character, the leading character of printer escape command
    ''' sequences.
    ''' </summary>
    Private Const CH As Char = ChrW(27)

    Private presretniEnterKartice As Boolean
    Private clKonobar As classUser
    Private digI As Digitron
    Private prijavaKonobara As Boolean
    Private isLoading As Boolean
    Private dvArtikala As DataView
    Private myArtikalStruktura As ArtikalStruktura
    Private clSta As classRMSta ' Klasa stola

    Private drSkladPOS As DataRow
    Private drProdavnica As DataRow
    Private myVS As VrsteSkladista

    Private staID As Integer
    Private zagID As Integer
    Private Const StoTable As String = "Sto/Table"
    ''' <summary>
    ''' Int16 bounds this value to the range -32768 to 32767.
    ''' </summary>
    Private brojStola As Int16

    Private putDoXML As String

    Private myKupac As KupacPrimalacStrukturaPOS
    Private bNovaSmjena As Boolean
    Private bFiskalizacijaOK As Boolean
    Private bJeLiAB As Boolean
    Private cTRING As classTringXML ' Klasa za snimanje XML-a
    Private cPELDETIX As classPeldetixXML
    Private cNSC As classNSCtxt
    Private cERP As classERPTXT

    Private cCONFIG As classConfig
    Private configZavrsioRacun As Boolean

#Region " Razmjena :TXT po datumima "

    Private _JeLiReklamirani As Boolean
    Private _uFAZID As Int32

    Private _SlusamKojiTipUredjaja As Int16


#End Region

#Region " Razmjena : Lokalni - Centralni SQL "
    ''' <summary>
    ''' Dim at class level declares a Private field.
    ''' </summary>
    Dim dir_Provjere As DirectoryInfo
    Private brojOdstampanihRacuna_LokalniSQL As Integer
    Private razmjenaLokalniSQLThread As System.Threading.Thread
    Private bRazmjenaUToku As Boolean
#End Region

#Region "Razmjena - Poll socket za OneData"
    Private myKontakt As KontaktStruktura
#End Region

    Dim btnK As DevExpress.XtraEditors.SimpleButton

    Private tekstDoSada As String ' Sadrzaj labele, da znamo koliko slova treba brisati
    Private FolderSlike As String
    ''' <summary>
    ''' Non-generic Hashtable stores keys and values as Object, so reads need a cast back to the
    ''' stored type.
    ''' </summary>
    Private hashSlike As Hashtable
    Private tPage As DevExpress.XtraTab.XtraTabPage

    Private trenutniDelegatPrinta As DelegatPrintaEnum
    Private dtSnimanja As DataTable
    Private SnimiThread As Threading.Thread

End Class
