' Declares the controls and per-instance state of POSForm, a DevExpress XtraForm marked as
' designer-generated and declared Partial. Controls appear as Friend WithEvents fields, so event
' handlers bound with Handles follow whatever object each field holds. The private fields hold
' Microsoft.PointOfService device objects (two PosPrinter instances, a scale and an event-raising
' scanner), two serial ports, a file watcher, several Thread objects, and many flags, counters,
' cached rows and helper-class references. The class declares no methods, so these fields act as
' shared state for all code of the class, whatever thread it runs on.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports LineWin.modVarGlobal
Imports System.IO
Imports Microsoft.PointOfService
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class POSForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With Friend WithEvents, assigning a new object to one of these fields moves every
    ''' Handles-bound handler to that object, and setting it to Nothing unhooks them.
    ''' </summary>
    Friend WithEvents ceKolicina2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKolicina2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceCijena2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblCijena2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePopust2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPopust2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznos2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMS_UNESENIBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_GridArtikli As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_ArtikalInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_GridProdaje As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_ArtikalInfo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUMemoriju As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIzMemorije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarUMemoriju As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarIzMemorije As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents colART_KATBR2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_CIJENASA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzPredracuna As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarIzPredracuna As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents colRMS_POS_PRINTORDER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtRecept As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRecept As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarKodWingman As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPreostaloDug As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSKC_POS_APOTEKACIJENABEZ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAGP_BOJA2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_UDIOZAVODA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_SERBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_POS_DOKTOR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_KATBR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblRaspolozivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMS_STATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPreracunPopusta As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, not the UI thread. Code handling
    ''' either port must marshal to the form (for example with Control.Invoke) before touching any
    ''' control.
    ''' </summary>
    Friend WithEvents KomPort As System.IO.Ports.SerialPort
    Friend WithEvents KomPortBar As System.IO.Ports.SerialPort
    Friend WithEvents colRMS_DODATNIOPIS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnLyonessReminder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NavBarRazmjena As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnUplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarAdmin As DevExpress.XtraNavBar.NavBarItem

    Private _SetBFCallback As SetBFUbaciDelegat
    Private radOnemogucen As Boolean

    ''' <summary>
    ''' POS for .NET devices must be opened, claimed and enabled before use (Open, Claim,
    ''' DeviceEnabled = True), and released and closed afterwards. Each of these two printers is a
    ''' separate object and goes through that sequence on its own.
    ''' </summary>
    Private prnOPOS As PosPrinter
    Private prnOPOSKuponi As PosPrinter

    ''' <summary>
    ''' The full namespace is written out so that Scale resolves to the POS for .NET device class,
    ''' whatever other namespaces are imported.
    ''' </summary>
    Private vagaOPOS As Microsoft.PointOfService.Scale
    ''' <summary>
    ''' With WithEvents, the scanner's DataEvent can be handled with Handles. Under POS for .NET,
    ''' DataEventEnabled returns to False after each DataEvent, so it must be set to True again
    ''' before the next scan is delivered.
    ''' </summary>
    Private WithEvents skenerOPOS As Scanner

    ''' <summary>
    ''' PosExplorer lists the installed POS devices and creates device instances from the DeviceInfo
    ''' it returns. The three POSDeviceTag fields below are held apart from it.
    ''' </summary>
    Private PE As PosExplorer
    Private tagPOS As POSDeviceTag
    Private tagPOSVaga As POSDeviceTag
    Private tagPOSSkener As POSDeviceTag

    Private prniMozeTransPrint As Boolean
    Private prniBrojKaraktera As Integer
    Private prniImaCuter As Boolean
    Private prniBrojLinijaDoCut As Integer
    ''' <summary>
    ''' Chr(27) is the ASCII escape character. Holding it as a Char constant lets it be joined into
    ''' control strings such as the sequence fields that follow.
    ''' </summary>
    Private Const CH As Char = Chr(27)
    Private prniSekvencaRezacaDOS As String
    Private prniSekvencaLadiceDOS As String

    ''' <summary>
    ''' Each background job has its own Thread field, so each can be checked with IsAlive or joined
    ''' on its own. Code on these threads cannot touch form controls directly.
    ''' </summary>
    Private pumpeTotaliThread As System.Threading.Thread
    Private pumpeSondeThread As System.Threading.Thread
    Private SnimanjeTotalaThread As System.Threading.Thread
    Private pumpeFajlGotovi As String
    Private iBrojPumpe As Short
    Private iBrojPistolja As Short
    Private decimalniSeparator As String

    ''' <summary>
    ''' Protected, so a class derived from POSForm can read and set it as well.
    ''' </summary>
    Protected sTotaliTekst As String

    Private bTotaliNaPocetkuSmjena As Short

    Private PumpeSoftver As PumpeSoftverEnum
    Private statusCaljkusic As Integer
    Private pistoljZapamceni As Short
    Private pumpeZapamcene As Short

    Private racunZreoZaDuplikat As Boolean

    Private dtTotalizatori As DataTable
    Private drTotali As DataRow

    Private bUnosPoKataloskom As Boolean
    Private bNovaSmjena As Boolean
    Private bNefiskalniRezim As Boolean

    Private isLoading As Boolean
    Private myGK As Short
    Private myArtikalStruktura As modConstants.ArtikalStruktura
    Private myKupac As modConstants.KupacPrimalacStrukturaPOS
    Private myKontakt As modConstants.KontaktStruktura
    Private drSkladPOS As DataRow
    Private drProdavnica As DataRow
    Private myVS As VrsteSkladista
    Private clPolitike As classPolitike.classPopust
    Private StvarniKupac As String
    Private ZadnjiCtl As Control
    Private zagID As Integer
    Private staID As Integer
    Private cPartner As classPartneri

    Private bPrintMod As Boolean

    Private pozvaniBFZaStorno As String
    Private ukupanBrojNacinaPlacanja As Short

    Private myBarKodMultiplikator As Integer
    Private myBarKodPopust As Decimal
    Private myParticipacija As Decimal
    Private myPromoKonto As Short
    Private myPromoPartner As String

    Private bSlobodniRezim As Boolean

    ''' <summary>
    ''' These Protected strings are visible to derived forms. As String fields they start as Nothing
    ''' until assigned.
    ''' </summary>
    Protected myIzmjeni As String
    Protected myParametri As String
    Protected myPrintaj As String
    Protected myReklamirani As String
    Protected myArtikalinfo As String

    Protected myPresjekStanja As String
    Protected myDnevniIzvjestaj As String
    Protected myTestPrintera As String
    Protected myNefiskalniRezim As String
    Protected myIzlaz As String
    Protected myUMemoriju As String
    Protected myIzMemorije As String
    Protected myIzPredracuna As String

    Protected myRazmjena As String
    Protected myAdminLogin As String


    Private putDoXML As String
    Private ctlPrvaGotovina As CalcEdit
    Private ctlKontrolaPlacanjaBodovima As CalcEdit
    Private ctlZavodCekApotekarski As CalcEdit

    Private bFiskalizacijaOK As Boolean

    ''' <summary>
    ''' A compile-time constant shared by every instance. Changing its text requires recompiling.
    ''' </summary>
    Private Const NEFISKALNITEST As String = "lorneTra TEST"

    Private cNSC As classNSCtxt
    Private cPELDETIX As classPeldetixXML
    Private cERP As classERPTXT
    Private cHCP As classHCPxml
    Private cFlink As classFLink
    Private cTring As classTringXML
    Private cCONFIG As classConfig

    Private cRSAPI As classRSAPI

    ''' <summary>
    ''' FileSystemWatcher raises its events only while EnableRaisingEvents is True, and it raises
    ''' them on a thread-pool thread. A single file write can raise Changed more than once, so
    ''' handlers should tolerate repeats.
    ''' </summary>
    Private WithEvents fswIn As FileSystemWatcher

    Private _JeLiReklamirani As Boolean
    Private _uFAZID As Integer

    Private _SlusamKojiTipUredjaja As Short
    Private dir_Provjere As DirectoryInfo

    Private trenutnoPravo As Short
    Private trenutnoSistemskoPravoUPScale As Short

    Private izPredracuna_RMZID As Integer

    Private nefiskRacunNa As KomeRacun

    Private zadnjaAkcijaPreracunPopusta As Short
    Private bMozeVagaBarkodRad As Short

    Private iskoristeniVaucerSerBr As String

    Private lyonessCardIDpolje As String

    Private lyonessLiveThread As System.Threading.Thread

    Private imeVozacaZaPumpe As String

    Private bDoneseniNPizPredracuna As Boolean

    Private dtNP_od_Predracuna As DataTable

    Private brojOdstampanihRacuna_LokalniSQL As Integer

    ''' <summary>
    ''' Fixed at 25 at compile time and the same for every form instance.
    ''' </summary>
    Private Const BROJODSTAMPANIHCONST As Integer = 25

    Private razmjenaLokalniSQLThread As System.Threading.Thread
    Private bRazmjenaUToku As Boolean

    Private OPAiD_KodStorniranja As Long

    Private myOLDSifra As String

    Private bPrebacioArtikalIzGrida As Boolean

    Private myOLDKupac As String
    Private myOldPopust As Decimal

    Private ceEdit As CalcEdit

    Private razmakVertikalni As Integer

    ' Made with the form: no code of the tree places it or txtBFStorna, and parking a receipt (RacunUMemorijuProc) clears both.
    Private chkZbirna As New CheckEdit
    ''' <summary>
    ''' Unlike chkZbirna above, these are declared without New, so they stay Nothing until assigned.
    ''' Reading a property on them before that throws NullReferenceException.
    ''' </summary>
    Private chkPrintA4 As CheckEdit
    Private chkKaoPredracun As CheckEdit

    ''' <summary>
    ''' Declared without New, unlike txtBFStorna below, so it remains Nothing until code assigns a
    ''' label.
    ''' </summary>
    Private lblBFStorna As DevExpress.XtraEditors.LabelControl
    Private txtBFStorna As New DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Another independent Thread handle. Like the other Thread fields, it holds Nothing until a
    ''' thread is created.
    ''' </summary>
    Private zingThreadSlanjeStavki As System.Threading.Thread

    Private decPrenosVrijednostiUplate As Decimal
    Private ctlKojiPrenosiVrijednost As CalcEdit

    Private oldIznos As Decimal
    Private oldVrijednost As Decimal

    Private inicijalnoKolikiJePopust As Decimal

    Private dtSnimanja As DataTable

    Protected zadnjaPorukaSaTotala As String
    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so any comparison made before the first assignment
    ''' sees that minimum value.
    ''' </summary>
    Protected vrijemeIzvlacenjaTotala As Date

    ''' <summary>
    ''' Two separate Thread objects with a Boolean flag beside them. A flag written on a worker
    ''' thread and read on the UI thread is shared between both threads.
    ''' </summary>
    Private threadDugPartnera As System.Threading.Thread
    Private threadRaspolozivo As System.Threading.Thread
    Private bDonioRasolozivost As Boolean

    Private bStatusPreracunaPopusta As Boolean

    Private AccessFormMarshalCallback As AccessFormMarshalDelegate


    Private krugCitanjaVagaBarKod As Short


    ''' <summary>
    ''' Being class fields, these strings keep their contents between separate event calls instead
    ''' of being reset on each call.
    ''' </summary>
    Private DijeloviSaComPorta As String
    Private DijeloviSaComPortaBar As String
    Private textDoSada As String
    ''' <summary>
    ''' An Integer field starts at 0 until set.
    ''' </summary>
    Private karakter As Integer


End Class
