' Declares the controls and private state of a DevExpress XtraForm partial class. The fields are
' WithEvents references to grid columns, bar buttons, menu items and a label, plus DataTables,
' flags, counters and thread references. These are held for the life of the form instance. No
' member here runs code: every field starts at its type's default, except the two initialized
' string arrays and dtTenderi. Because several System.Threading.Thread fields sit beside the
' DataTables and flags, background work and the UI thread can reach the same state. The Imports
' apply only to this source file, since Visual Basic scopes Imports per file even for a partial
' class.
Imports System.Net.Mail
Imports System.Drawing.Drawing2D

Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode

Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Office.Utils
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraRichEdit

Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports ICSharpCode.SharpZipLib.Zip

Imports LineWin.FideliWinClass 'dodano zbog kasa fidelilita

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets methods handle their events through Handles clauses,
    ''' and assigning a different object to one of them moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents colRMS_IZLAZMARZAV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZMARZAV2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_oznaka As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbnLimitKupca As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnTovarniList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_AzurirajDodatniTest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KreirajPomDok As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExportExcelSifra As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportExcelBarCode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDodavanjeViseStavki As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportExcelKIF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colPDVKM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARZA_POS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMARZA_POS2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUgovori_Template As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_LabelaDOC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_eMail_CC_EL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colART_ORGBROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_BREND As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ORGBROJ2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_BREND2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_NARUDZBA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATNARUDZBE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportExcelZamjenska As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnIndikator As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_CopySifra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_PovratRobe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KreirajKO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Rokovi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExportFaktureCloud As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportExcelSifraNaziv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_AzurirajStatusIsporuke As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_KontrolaIzlaza As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Boolean fields below start as False and numeric fields start at 0 until code assigns them.
    ''' </summary>
    Private bPoreskiTretmanSaPorezom As Boolean
    Private NaslovForme As String  'cuvani case membera
    Private bUnosPoKataloskom As Boolean

    Private TrenutnaVelicinaFonta As Single
    Private myGK As Short

    Private clAsync As classRMAsync

    ''' <summary>
    ''' The item-info kinds and delivery statuses fill their combos on Load (as FaktureSchedule declares them);
    ''' nizVrstaFaktureReal stays Nothing until assigned.
    ''' </summary>
    Private nizComboInfoFakt() As String = {LR(1142, -1), LR(1143, -1)}
    ''' <summary>
    ''' Each entry is its own index and a period, followed by the LR text, so element 3 is "3."
    ''' &amp; LR(2343, -1); the prefixes run 0 through 4 in step with the array positions.
    ''' </summary>
    Private nizIsporukeStatus() As String = {"0." & LR(1152, -1), "1." & LR(1153, -1), "2." & LR(1154, -1), "3." & LR(2343, -1), "4." & LR(1155, -1)}
    Private nizVrstaFaktureReal() As String

    ''' <summary>
    ''' These fields are Nothing until a thread is created. Any work they run that touches the
    ''' form's controls has to go through Invoke, because WinForms controls belong to the thread
    ''' that created them.
    ''' </summary>
    Private SnimiZagThread As System.Threading.Thread
    Private stavkeTenderaThread As System.Threading.Thread
    Private stanjeArtiklaThread As System.Threading.Thread
    Private artikalInfoThread As System.Threading.Thread

    Private vrstaDokumenta As VrsteDokumenata

    Private VrstaSkladista As VrsteSkladista

    Private isNew As Boolean
    Private isLoading As Boolean

    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private putDoXMLFaz As String
    Private putDoXMLFas As String
    Private putDoLayoutStavki As String

    ''' <summary>
    ''' dtZag and dtSta are Nothing until assigned, so reading rows or columns from them before that
    ''' raises a NullReferenceException.
    ''' </summary>
    Private dtZag As DataTable
    Private dtSta As DataTable
    Private myPRIKAZ As Short
    Private trenutnoPravo As Short

    Private dtTLV As DataTable
    Private dvTLV As DataView

    Private _Konto As Short
    Private zagid As Integer
    Private staid As Integer

    ''' <summary>
    ''' Color is a structure, so this starts as Color.Empty rather than Nothing. A test against
    ''' Nothing cannot tell whether it was set; Color.Empty or IsEmpty can.
    ''' </summary>
    Private _DefBGColor As Color

    Private clZag As classRMZag

    Private clSta As classRMSta

    Private cKonto As classKonta
    Private cPartner As classPartneri

    Private myArtikalStruktura As modConstants.ArtikalStruktura
    Private dtNP As DataTable

    ''' <summary>
    ''' Unlike the other DataTable fields, this one is created together with the form instance. It
    ''' is not Nothing unless reassigned, and can be filled or cleared without a null check.
    ''' </summary>
    Private dtTenderi As New DataTable

    Private myZadnjaSifra As String
    Private myZadnjiNaziv As String
    Private myBarKodMultiplikator As Integer
    Private myBarKodPopust As Decimal

    Private myOldSifra As String
    Private myUneseniBarKod As String

    Private priDT As DataTable
    Private serBrDT As DataTable

    Private bMijenjaoLayoutStavki As Boolean

    Private myModeFiskaliziran As Boolean

    Private xDTGodine As DataTable
    Private GodineThread As System.Threading.Thread
    Private bDodaoGodineKol As Boolean

    ''' <summary>
    ''' Friend makes this visible to any code in the same assembly, so it can be set from outside
    ''' the form, for example before the form is shown.
    ''' </summary>
    Friend HotelSklad As Integer

    Friend isRealEstate As Boolean

    Private dragHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo

    Private frPrint As FakturePrintForm
    Private DirektPrintSaFiskalnim As Short
    Private zapamtiSortZaDirektPrint As String
    Private oldKupac As String
    Private oldPrimalac As String
    Private trenutniDelegatKonta As String
    Private trenutnidelegatPartner As String
    Private oldVozac As String
    Private partnerKnjigaKIF As Short
    Private partnerKnjigaKUF As Short
    Private partnerTDKIF As Short
    Private partnerPorukaUpozorenja As String
    Private PartnerTipPartnera As String
    Private DoneseniBrojFakture As String

    Private threadDugPartnera As System.Threading.Thread

    Private oldVrijednostKontroleStavke As Decimal
    Private oldValuePopustPos As Decimal
    Private jesamPlus As Boolean

    ''' <summary>
    ''' Assigning a new Thread to this or any other thread field replaces the reference only. An
    ''' earlier thread keeps running, and it can still write to the shared fields.
    ''' </summary>
    Private populateThread As System.Threading.Thread

    Private printDS As DataSet

End Class
