' Declares the designer-maintained part of an XtraForm for importing bank statements. It holds a
' bank combo box, a file text box with a browse button and open-file dialog, and a grid view with
' columns for account, partner, amounts, value date and a learned flag. It also holds statement
' header fields, debit, credit and balance labels, and buttons for rules, recalculation, creating
' an order and exiting. The form's other parts share the private fields at the end, including
' header constants, a rule table, a path, a rule ID and a callback. Dispose frees the component
' container first and then calls the base class.
Imports LineWin.Main.KontoIzvoda

Imports System.Transactions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Core.Model

Imports LineWin.Main

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GKImportIzvoda
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container exists only when the designer added non-visual components, so
        ' the Nothing check prevents a NullReferenceException on forms that have none. The check
        ' on disposing skips this step when called from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whether disposing is True or False, so the base form always releases its
        ' own window resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses anywhere in the partial class
    ''' can attach to them. Assigning a new control to one of these fields moves those handlers to
    ''' the new instance.
    ''' </summary>
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTIP As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKreirajNalog As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBanka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboBanke As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOdabirDatoteke As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatoteka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GCC As DevExpress.XtraGrid.GridControl
    Friend WithEvents gView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKonto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRED_BR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNALOGOPRIMAC_1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNALOGOPRIMAC_2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNALOGOPRIMAC_3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSVRHA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKNJIZENJE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDATUM_VALUTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPravila As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colNauceno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GCIzvod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBrojIzvoda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojIzvoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDatumNaloga As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRacun As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRacun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnNaTeret As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNaTeret As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnUKorist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUKorist As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPraviloIzvoda As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPrijedlogVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrijedlogKontaIzvoda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents slikaHalcom As System.Windows.Forms.PictureBox
    Friend WithEvents GCPromet As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgPromet As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cmdPreracun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cePrepisiPartnera As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' These private fields are shared by every part of the partial class, so any part may read or
    ''' change them between calls.
    ''' </summary>
    Private nizBanaka() As String
    Private isLoading As Boolean
    Private pravilaDT As DataTable
#Region "Premještanje"
    ''' <summary>
    ''' Each of these five constants is a header row with columns separated by '#'. This one and
    ''' HALCOMTEST2 both hold twelve columns in the same order: account, processing date, statement
    ''' number, currency, value date, debit, credit, posting mark, description, partner account,
    ''' partner name and purpose.
    ''' </summary>
    Private Const HALCOMTEST As String = "ST_RACUNA#DATUM_OBD#ST_IZPISKA#VALUTA#DATUM_VAL#ZNESEK_V_BREME#ZNESEK_V_DOBRO#OZNAKA_KNJ#OPIS#RAC_NAL_PREJ#NAZIV_NAL_PREJ#NAMEN"
    Private Const HALCOMTEST2 As String = "Br. računa#Datum obrade#Br. izvoda#Valuta#Datum valute#Iznos zaduženja#Iznos odobrenja#Oznaka knjiženja#Opis#Račun partnera#Naziv partnera#Svrha"
    ''' <summary>
    ''' Matches HALCOMTEST2 letter for letter, except that each accented letter is the replacement
    ''' character.
    ''' </summary>
    Private Const HALCOMTEST3 As String = "Br. ra�una#Datum obrade#Br. izvoda#Valuta#Datum valute#Iznos zadu�enja#Iznos odobrenja#Oznaka knji�enja#Opis#Ra�un partnera#Naziv partnera#Svrha"
    ''' <summary>
    ''' Has eleven columns in a different order than HALCOMTEST2: the statement number comes first,
    ''' the description comes before the amounts, and there is no posting-mark column.
    ''' </summary>
    Private Const HALCOMTEST4 As String = "Br. Izvoda#Datum obrade#Br. računa#Valuta#Datum zaduženja/valute#Opis#Iznos zaduženja#Iznos odobrenja#Svrha#Račun partnera#Naziv partnera"
    ''' <summary>
    ''' Matches HALCOMTEST4 except that each accented letter is the replacement character.
    ''' </summary>
    Private Const HALCOMTEST5 As String = "Br. Izvoda#Datum obrade#Br. ra�una#Valuta#Datum zadu�enja/valute#Opis#Iznos zadu�enja#Iznos odobrenja#Svrha#Ra�un partnera#Naziv partnera"
    Private putDoXML As String
    Private IDPrivilaKnjizenja As Integer

    ''' <summary>
    ''' Stays Nothing until a caller assigns it. In Visual Basic, invoking a delegate that is
    ''' Nothing throws, so check it first.
    ''' </summary>
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat
#End Region

End Class
