' RMArtikalInfoForm is an XtraForm split across partial class files, and this part holds its
' control declarations, a few state fields and the disposal logic. The controls include labels, an
' MRU edit, a grid lookup with its own view and two columns, a period combo box with from and to
' date editors, grid columns, two tooltip controllers and a menu item. Each control is declared
' WithEvents, so Handles clauses anywhere in the class can bind to its events.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RMArtikalInfoForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblProizvodjac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrend As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mruBrend As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents lblMAX As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnZatvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colART_GRUPA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_PROIZVID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPCNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPUSTPOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPCNeto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridLookUpKupac As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gridLookupSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridLookupNaziv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblBrojRekorda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPOC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboPeriodi As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents deOdDatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblOdDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDoDatuma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDodatuma As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ToolTipController2 As DevExpress.Utils.ToolTipController
    Friend WithEvents CmArtikalZurnalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents colRMZ_SKLADISTE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZNV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSKC_OPIS As DevExpress.XtraGrid.Columns.GridColumn

    Private isLoading As Boolean

    ''' <summary>
    ''' Private, so unlike myCallBack only code inside this class can assign this delegate.
    ''' </summary>
    Private _SetArtikalPuniCallBack As SetArtikalPuniDelegat

    ''' <summary>
    ''' Friend, so callers in the same assembly can set this enum value on the form.
    ''' </summary>
    Friend VrstaPoziva As modConstants.VrstaPozivaEnum

    ''' <summary>
    ''' Friend callback that stays Nothing until it is assigned, so invoking it before then would
    ''' throw.
    ''' </summary>
    Friend myCallBack As SetArtikalDelegat

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing check skips managed cleanup on the finalizer path, and components stays
        ' Nothing when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, which releases the form itself and its child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
