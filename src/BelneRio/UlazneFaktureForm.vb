Imports LineWin
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports System.Threading
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient

Namespace Global.BelneRio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UlazneFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False only when called from the finalizer, where other managed objects may
        ' already be gone, so the container is released only on an explicit Dispose. components is
        ' created only when the designer adds non-visual components, hence the Nothing check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This must run even when components is Nothing, because the base form disposes the child
        ' controls and the window handle.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in the form's code attach. Assigning a new
    ''' instance to one of these fields moves those handlers to the new object, and assigning
    ''' Nothing detaches them.
    ''' </summary>
    Friend WithEvents lblTip As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMZ_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOKPRATECI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DATDOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DOK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PARTNER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPARTNERNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnIzlaz As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKnjizi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBrisi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIzmjeni As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNovi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents xTC As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xTP1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtDobavljac As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatum As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBrojRacuna As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblBrojRacuna As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboOpcije As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboGodina As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnOtkazi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSnimi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMZ_OBRJED As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBRJEDNAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_FAKIZNOS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PDVDA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_PDVNE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMZ_DDC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOCFLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents REP_ImageCombo As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents imlDoc As System.Windows.Forms.ImageList
    Friend WithEvents lbnDobavljac As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosSaPDV As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVDa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePDVDa As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblPDVNe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cePDVNe As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznosSaPDV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GCStavke As DevExpress.XtraEditors.GroupControl
    Friend WithEvents deDatum As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deDPO As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDPO As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSifra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSifra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKolicina As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceKolicina As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblIznos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIznosTroska As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btnSniniSta As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GCSta As DevExpress.XtraGrid.GridControl
    Friend WithEvents GVSta As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRMS_SIFRA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_NAZIV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblKontoPartnera As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrojKalk As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cm As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cm_view As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_New As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_newTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cm_Brisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMS_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOZNAKA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtOznaka As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOznaka As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colSifra As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGetStavkePartner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colRMZ_DPO As DevExpress.XtraGrid.Columns.GridColumn

    Private clAsync As classRMAsync

    Private isLockedWindow As Boolean
    Private isNew As Boolean, isLoading As Boolean
    Private myRowIndex As Integer
    Private putDoXML As String
    ''' <summary>
    ''' A Dim at class level declares a Private field, so these have the same access as the Private
    ''' fields around them.
    ''' </summary>
    Dim myPRIKAZ As Short
    Dim myTip As String


    Dim dtZag As DataTable
    Dim xDTGodine As DataTable
    ''' <summary>
    ''' Windows Forms controls may only be touched from the UI thread. Work started on this thread
    ''' or on populateThread must hand its results back through Invoke or BeginInvoke before they
    ''' reach a grid or editor. DataTable is not safe for concurrent writes, so a table being filled
    ''' here must not be bound or read by the UI at the same time.
    ''' </summary>
    Dim GodineThread As Threading.Thread
    Dim ZagID As Integer

    Dim dtSta As DataTable
    Dim cPartner As classPartneri
    Private cArtikal As classArtikal

    Dim bSkocioCjenovnik As Boolean
    Dim clZag As classRMZag
    Dim dpoDani As Integer
    Private bMultiStavke As Boolean
    Dim bDodaoGodineKol As Boolean
    Private DefKontoPretporeza As String
    Dim staID As Integer
    Private myNaruzba As String
    Private populateThread As Threading.Thread
    Private myOldSifra As String


End Class
End Namespace
