' Declares the designer-side half of a DevExpress XtraForm: the WithEvents control fields, the
' form's private state fields, the constructor and the Dispose override. The constructor calls
' InitializeComponent, which creates and lays out the controls declared here, so each control
' field is Nothing until that call returns. Dispose releases the designer's components container
' first and then lets the base form release itself.
Imports System.Threading
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls with Handles clauses, and assigning a new
    ''' instance to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lblDatumNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojNaloga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookUpVN As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVN As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCFakture As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblUsluga As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUsluga As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblVr As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKol1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVr1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblGodina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seGodina As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblMjesec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seMjesec As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblKol1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKol2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVr2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKol2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKol4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKol3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKol4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVr4 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceKol3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVr3 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKol5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKol5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVr5 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblVr2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVr1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceVrijednost2 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceVrijednost1 As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblObjekat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboObjekat As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtGalrania1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGalrania2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFlex As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Dim at class level declares a Private field, so cKonto and cPartner are visible only inside
    ''' this class, like the Private fields below.
    ''' </summary>
    Dim cKonto As classKonta '- 18.10.2013
    Dim cPartner As classPartneri
    Dim _TipKonta As String
    Dim _TipProtukonta As String
    Private _isPDV As Boolean = False
    ''' <summary>
    ''' Field initializers run before the constructor body, so _isLoading is already True while
    ''' InitializeComponent builds the controls, and _isPDV and _NastavakNaloga start False.
    ''' </summary>
    Private _isLoading As Boolean = True
    Private _oldValue As String
    ''' <summary>
    ''' Only a reference is declared here; it stays Nothing until a thread is assigned to it.
    ''' </summary>
    Dim ProvjeraThread As System.Threading.Thread 'provjera - 17.12.2019
    Private _IsNew As Boolean
    Private _mojID As Integer
    Private _BrojStavki As Integer
    Private _NastavakNaloga As Boolean = False 'NastavakNaloga - 21.06.2022.
    ''' <summary>
    ''' The callback stays Nothing until it is assigned, and calling a Nothing delegate throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _PopulateGKDnevniCallback As PopulateGKDnevniDelegat 'ovdje se kreira ovako zato sto se ne ce vise kreirati new form - poziva se uvijek sa GKDnevni - 04.09.2014
    Private trenutniDelegatKonta As String = "" ' 11.08.2015
    'varijable za provjeru confide - 22.07.2022
    Private partnerKnjigaKIF As Short = 0
    Private partnerKnjigaKUF As Short = 0
    Private partnerPorukaUpozorenja As String = ""
    Private oldOsnovica As Decimal

    ''' <summary>
    ''' InitializeComponent must run before any code touches the control fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer added no components, and disposing is False on
        ' the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
