' Declares, as one part of a partial DevExpress XtraForm class, the form's WithEvents controls and
' its private instance state: flags, row indexes, data tables, helper class instances and thread
' references. Every part of a partial class compiles into one type, so these fields are shared by
' code in all its parts.
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Pdf

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these members receive their events, and
    ''' assigning a different instance to such a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents cm_EmailCC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMZ_MJESEC_PUMPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_GODINA_PISTOLJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceStatVrijednostIzvoza As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStatVrijednostIzvoza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnKopiranjeViseDokumenata As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportIPI As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnZbirnoPrintanje As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colRMZ_POS_SIFRAOSIGURANJA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnZbirniPrintanjeAvansne As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportFaktureXML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnKopriranjePredracuna As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only code inside this class can read
    ''' or write them.
    ''' </summary>
    Dim myGK As Short
    Dim myVrstaDokumenta As VrsteDokumenata
    Dim isLockedWindow As Boolean
    Dim isNew As Boolean
    Dim isLoading As Boolean
    Dim myFazRowIndex As Integer
    Dim myFasRowIndex As Integer
    Dim putDoXMLFaz As String
    Dim putDoXMLFas As String
    Dim dtZag As Data.DataTable
    Dim dtSta As Data.DataTable
    Dim myPRIKAZ As Short
    Dim isPrintano As Boolean
    Dim zagID As Integer
    Dim staID As Integer
    Dim clZag As classRMZag
    Dim clSta As classRMSta
    Dim cKonto As classKonta
    Dim cPartner As classPartneri
    Dim cArtikal As classArtikal
    Dim dtNP As Data.DataTable
    Dim SnimiZagThread As System.Threading.Thread
    Dim artikalInfoThread As System.Threading.Thread
    Dim myOldSifra As String
    Dim isMalRezim As Boolean
    Dim xDTGodine As Data.DataTable
    Dim GodineThread As Threading.Thread
    Dim bPuniLoad As Boolean
    Dim bDodaoGodineKol As Boolean
    ''' <summary>
    ''' Short holds only -32768 to 32767, so converting a larger Integer into these fields raises an
    ''' OverflowException under Visual Basic's default overflow checking.
    ''' </summary>
    Dim myRealGodina As Short
    Dim myRealMjesec As Short
    Dim myRealUgovorID As Short
    Dim mySklad As Integer
    Dim myNarudzba As String
    Dim myDokPrateci As String
    ''' <summary>
    ''' A GridHitInfo describes which element of a grid view, such as a row or a column header, lies
    ''' under a given point.
    ''' </summary>
    Dim dragHitInfo As GridHitInfo
    Dim trenutniDelegatKonta As String
    Dim trenutnidelegatPartner As String
    Dim partnerKnjigaKIF As Short
    Dim partnerKnjigaKUF As Short

End Class
