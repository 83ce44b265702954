' Declares the controls and the instance state of a DevExpress form. The controls include a grid
' control whose view has typed columns, three buttons, radio groups, lookup editors, date editors,
' text editors and check editors. The Friend fields can be read and set by other code in the same
' assembly, while the Private fields hold state that only this class uses. The constructor builds
' the control tree, and Dispose releases the component container when the form is disposed.
Imports DevExpress.XtraEditors
Imports System.Threading
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FaktureServisiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True; the container field can be Nothing,
        ' so it is checked before use.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are always handed to
        ' XtraForm for release.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The grid control hosts GView, and the colXXX GridColumn fields declared below are columns of
    ''' that view.
    ''' </summary>
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgVrstaFakture As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lbnKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKupac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblKupac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents panelNovaFaktura As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LookUpNacinPlacanja As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblNacinPlacanja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNarudzbe As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatumNarudzbe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNarudzba As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNarudzba As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUFakture As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpObrJed As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents deDPO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDPODani As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblValuta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceSpojiKolicine As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpValuta As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cePromjeniPrimaoca As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRMS_IZLAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rgNacinKreiranja As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkCijeneIzCjenovnika As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUGOVOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LookUpSkladista As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblSkladiste As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Friend fields have no initializer here unless one is shown, so numeric fields start at zero,
    ''' Boolean at False, Date at its default, and enum fields at their zero value.
    ''' </summary>
    Friend isFU As Boolean
    Friend myVrstaDokumenta As VrsteDokumenata
    Friend myVrstaSkladista As VrsteSkladista
    Friend myID As Integer
    Friend mySkladiste As Short
    Friend myPosiljalac As String
    Friend myUZagID As Integer
    ''' <summary>
    ''' Several string fields start as empty strings rather than Nothing, so they can be compared or
    ''' concatenated before anything assigns them.
    ''' </summary>
    Friend myObrJed As String = String.Empty
    ''' <summary>
    ''' Keeps a reference to a Thread; the delegate field further down is of type PopulateRMDelegat.
    ''' </summary>
    Private populateThread As Thread

    ''' <summary>
    ''' myStep starts at 0 for every new instance.
    ''' </summary>
    Private myStep As Short = 0
    Private cPartner As classPartneri
    Private clZag As classRMZag
    Private clSta As classRMSta
    Private vidiSeIzborKreiranja As Boolean
    Friend myKupac As String = ""

    Friend myDatDok As Date

    Private _SetPopulateRMCallBack As PopulateRMDelegat

    Private partnerKnjigaKIF As Short = 0
    Private partnerPorukaUpozorenja As String = String.Empty
    Private bPorezIde As Boolean = True
    Private kontoPartnera As String = String.Empty
    Private primalacPuniOpis As String = String.Empty
    ''' <summary>
    ''' This initializer runs for each new instance before the constructor body calls
    ''' InitializeComponent, so modMain.GetFirma is queried once per form creation.
    ''' </summary>
    Private ugovoreniDPO As Short = modMain.GetFirma.InicijalniDPO
    ''' <summary>
    ''' oldKupac has no initializer, unlike the other string fields, so it is Nothing until
    ''' assigned.
    ''' </summary>
    Private oldKupac As String
    Private partnerTipPartnera As String = ""

    ''' <summary>
    ''' Field initializers have already run when this body executes; InitializeComponent then
    ''' creates and lays out the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
