' Declares the controls and form-level state of a DevExpress XtraForm that the Windows Forms
' designer treats as its own generated partial class. The controls include labels, lookup and
' calculator editors, a date editor, grid columns, bar buttons, context-menu items and a print
' link. Every field declared here is visible to all other parts of this partial class. The flags,
' IDs, data tables, helper objects and thread handles hold state that those parts share, so their
' starting values below matter.
Imports System.ComponentModel
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RadniNalogForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method elsewhere in this class bind to these controls through a Handles
    ''' clause. Assigning a new control to one of these fields moves that handler onto the new
    ''' control. Friend makes them reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents lblSkladKomOtpada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpKomSkladiste As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblKomOtpadKOM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKomOtpadKOM As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceKomOtpadPosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colRMZ_REAL_UGOVORID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ceVrijednostUsluge As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVrijednostUsluge As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_STATVRIJEDNOST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_ISPORUKA_NACIN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGenerisanjeSkarta As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cm_updateNC_jedna As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_updateNC_sve As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_PopisDokumenata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintableComponentLink2 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colRMZ_FAKIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKPOPUST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_IZLAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnProvjeraPorijekla As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOdPrijenosnica As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btlPrintMultiple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintNalogSkladistu2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDostupnostMaterijala As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMaterijaliPoDokumentu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cm_Rokovi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_RokoviStavke As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPrintRNZbirno As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblRok As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deRok As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colRMS_ROK As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A class-level Dim is Private, and this Integer starts at 0 until it is assigned.
    ''' </summary>
    Dim lokalnoUgovorID As Integer

    Dim NaslovForme As String
    Dim clAsync As classRMAsync
    ''' <summary>
    ''' All three names share the one As clause, so each is a Thread, and each stays Nothing until a
    ''' thread object is assigned.
    ''' </summary>
    Dim SnimiZagThread, SnimiStaThread, stanjeArtiklaThread As Threading.Thread
    ''' <summary>
    ''' A Const is fixed at compile time and is the same for every instance of the form.
    ''' </summary>
    Const _vrstaDokumenta As VrsteDokumenata = VrsteDokumenata.RadniNalog
    Dim isLockedWindow As Boolean
    ''' <summary>
    ''' Like isLockedWindow and isLoading, this Boolean starts as False, so a fresh form counts as
    ''' neither new, loading nor locked until set.
    ''' </summary>
    Dim isNew As Boolean 'Oznacava da li je novi dokument ili je postojeci
    Dim isLoading As Boolean

    Dim dtZagArtikal As DataTable 'Tabla koja nosi artikal po kome se dodaje vrijednost
    Dim dvTLV As DataView
    Dim myOLDSifra As String
    Dim _Konto As Short
    Dim trenutnoPravo As Short 'oznacava sa kojim je pravima ucitan dokument (OVU)
    ''' <summary>
    ''' All three IDs are Integers that start at 0, so 0 reads the same as no value assigned yet.
    ''' </summary>
    Dim zagId, otacZagId, staId As Integer
    Dim myFazRowIndex, myFasRowIndex As Integer
    ''' <summary>
    ''' As a Color structure, this starts as Color.Empty rather than any real colour.
    ''' </summary>
    Dim _DefBGColor As Drawing.Color
    Dim cCjenovnik As classCjenovnik
    Dim OLDSifra As String 'zbog POPUSTA
    Dim myOldVrijednost As Decimal 'zbog DDC pri promeni jedinice mere
    Dim clSta As classRMSta
    Dim myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' Unlike dtZagArtikal and dtProizvodi, which stay Nothing until assigned, this table is
    ''' created with each form instance. It is named Godine and starts with no columns or rows.
    ''' </summary>
    Dim xDTGodine As New DataTable("Godine")
    Dim GodineThread As Threading.Thread

    Dim dtProizvodi As DataTable

    Dim cPartner As classPartneri

    Dim bDodaoGodineKol As Boolean
    Dim bBrisanArtikal As Boolean

    Dim populateThread As Threading.Thread
    Dim oldKupac As String
    Dim dodaoKolonuZaLokkupUgovora As Boolean

End Class
