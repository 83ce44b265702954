' Declares the editor controls, buttons and grid column of a DevExpress form, along with the
' per-instance state fields it works with, and supplies the constructor and disposal logic. The
' constructor builds the controls through InitializeComponent, after which the Friend WithEvents
' fields refer to live controls. Dispose releases the container of designer components before
' handing off to the base form. The DataSet, year, flag and callback fields hold their
' initializers or language defaults until assigned.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ObracunPlataSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets procedures in the class attach handlers to them with
    ''' Handles clauses, and Friend scope lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents lblPorez As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorezIznos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceDodatniKoef As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceKoeficijent As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblKoeficijnet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceLicniOdbitak As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceKoefLicnogOdbitka As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblLicniOdbitak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceMinuliGod As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ceMinuliKoef As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMinuli As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOsnovicePoreza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNeto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNETO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVrstaIsplate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboVrstaIsplate As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCOsnovice As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LookUpOsnovice As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSnimiOsnovice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtkaziOsnovice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceStopa_ili_Iznos As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblStopa_ili_Iznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSati As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblSati As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNazivOsnovice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNazivOsnovice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPozivNaBroj As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPozivNaBroj As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePIODodatniPosto As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPIODodatni As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPIODodatniIznos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPreracunNefinansijski As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPLO_BROJRACUNA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtBrojRacuna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojRacuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPreracunNefinansijskiPraviBruto As DevExpress.XtraEditors.SimpleButton

    Private _StaID As Integer
    Private _IndexGrida As Integer
    Private _FederalniObracun As Byte

    ''' <summary>
    ''' InitializeComponent has to run before anything touches the controls, because every
    ''' WithEvents control field stays Nothing until it creates and assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' This call is required by the Windows Form Designer.
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not during finalization, and the
        ' check skips the call when no designer container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Field initializers such as this DataSet run before the rest of the constructor body, so the
    ''' set already exists, named "tblPlaZag", when InitializeComponent is called.
    ''' </summary>
    Friend xDS As New DataSet("tblPlaZag")
    Friend myGodina As Integer = 0
    Private DSPodataka As DataSet
    Private DSLookup As DataSet
    Private isNew As Boolean
    Dim myPozivalac As Short

    Private isLoading As Boolean

    ''' <summary>
    ''' Starts as Nothing, so no callback is held until one is assigned.
    ''' </summary>
    Private _PopulatePlateStavkaCallBack As PopulatePlateStavkaDelegat
    Private oldOsnovicePoreza As Decimal

End Class
