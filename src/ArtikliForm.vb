' Declares the fields of a DevExpress XtraForm partial class. These cover designer-created layout
' items, lookup and MRU editors, and a documents grid with three columns. They also cover a
' three-item context menu, private state flags, helper objects, two thread references and two
' callback delegates.
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ArtikliForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers automatically each time a control is
    ''' assigned to the field.
    ''' </summary>
    Friend WithEvents lblFZO As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblTekDok As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents mruZamjenski As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents cboAce As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutDokumentacija As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GCDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cpd_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cpd_DATUM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cpd_VELICINA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmdDoc As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmd_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmd_Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Boolean fields start as False and Integer fields as 0 until assigned, so every flag begins
    ''' cleared.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean
    Private myRowIndex As Integer

    Private dvMain As DataView

    ''' <summary>
    ''' A Date field holds Date.MinValue until it is set.
    ''' </summary>
    Private myDatumPrijave As Date

    Private bSlikaPromjenjena As Boolean
    Private cArtikal As classArtikal
    Private cPartner As classPartneri
    Private cKonto As classKonta

    Private bDiraoBarkodove As Boolean

#Region "INFO"

#End Region

#Region "THREAD"
    ''' <summary>
    ''' This stays Nothing until a thread is assigned.
    ''' </summary>
    Private snimiThread As Threading.Thread
#End Region

#Region "DELEGATE"
    Friend VrstaPoziva As modConstants.VrstaPozivaEnum

    ''' <summary>
    ''' Delegate fields start as Nothing, so invoking one before it is set throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _SetArtikalCallBack As SetArtikalDelegat
    Private _SetCjenovnikCallBack As SetArtikalPuniDelegat

    Private trenutniPosiljalac As String
#End Region

    ''' <summary>
    ''' Hashtable stores keys and values as Object, so retrieved values need casting.
    ''' </summary>
    Private CopyHash As Hashtable

    Private RefreshSlikaThread As Threading.Thread
    Private _oldSifra As String
End Class
