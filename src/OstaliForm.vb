' Declares the event-wired controls and the private state fields of a partial DevExpress XtraForm
' class marked as designer-generated.
Imports LineLinkLibrary
Imports LineLinkLibrary.PermissionConstants
Imports LineWin.LineLinkService
Imports System.Threading
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraTreeList

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class OstaliForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' In designer-generated forms this container conventionally collects non-visual components so
    ''' they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods in this class handle these controls' events through Handles clauses,
    ''' and reassigning the field rewires those handlers.
    ''' </summary>
    Friend WithEvents lblVPV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMarzaV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSlobodanUnos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnExportDeklaracijeCSV As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZamjeniUlazIzlaz As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOdLagera As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcStanja As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ProgressStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents lbnTekuceStanje1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnKnjigStanje1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTekuceStanje1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKnjigStanje1 As DevExpress.XtraEditors.LabelControl

    Private NaslovForme As String
    Private clAsync As classRMAsync
    Private SnimiZagThread As Thread
    Private SnimiStaThread As Thread
    ''' <summary>
    ''' These two fields are Friend, so other code in the same assembly can read or set them, unlike
    ''' the Private fields around them.
    ''' </summary>
    Friend _vrstaDokumenta As VrsteDokumenata
    Friend _vrstaSkladista As VrsteSkladista
    ''' <summary>
    ''' Both flags start as False until code sets them.
    ''' </summary>
    Private isNew As Boolean
    Private isLoading As Boolean
    Private putDoXMLFaz As String
    Private putDoXMLFas As String
    Private dtZag As DataTable
    Private dtSta As DataTable
    Private myPRIKAZ As Short
    Private dtTLV As DataTable
    Private dvTLV As DataView
    Private myOLDSifra As String
    Private _Konto As Short
    Private trenutnoPravo As Short
    ''' <summary>
    ''' These identifiers and row indexes start at zero.
    ''' </summary>
    Private zagId As Integer
    Private staId As Integer
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer
    ''' <summary>
    ''' A Color field starts as Color.Empty until assigned.
    ''' </summary>
    Private _DefBGColor As Drawing.Color
    Private myOldVrijednost As Decimal
    Private clZag As classRMZag
    Private clSta As classRMSta
    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' This is the only field created at declaration, so it is never Nothing; every other reference
    ''' field here starts as Nothing.
    ''' </summary>
    Private xDTGodine As New DataTable("Godine")
    Private GodineThread As Thread
    Private bDodaoGodineKol As Boolean
    Private stanjeArtiklaThread As Thread
    Private cPartner As classPartneri
    Private populateThread As Thread

End Class
