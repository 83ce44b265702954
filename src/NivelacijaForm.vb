' Declares the designer-side part of a DevExpress form. It covers disposal, the editors, bar
' buttons, grid columns and menu items held in WithEvents fields, and private fields for worker
' threads, flags, row positions, identifiers and helper objects. Dispose releases the designer's
' component container before handing off to the base form's disposal.
Imports System.Threading
Imports LineWin.KontoMod
Imports LineWin.modConstants

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NivelacijaForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit dispose, where disposing is True, because
        ' managed components must not be touched during finalization. The Nothing check covers a
        ' form that never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on every path, so the form's own controls and handle are released
        ' even when there is no container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles attach to these controls. Assigning a new
    ''' object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents btnDefaultIzgled As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtObrJed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbnObrJed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMinMarza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMinMarza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlSta As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents txtMarzaPos As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ProgressStanja As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnServisOsvjeziStanja As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnServisKopiranjeNivelacije As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtTKM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTKM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRMZ_TKM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cm_TKM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colRMS_UNESENIBARKOD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblStaraCijena As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceStaraCijena As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents colSTARA_CIJENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_VPC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRMS_ULAZVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem

    Private NaslovForme As String
    Private _vrstaDokumenta As VrsteDokumenata
    Friend _vrstaSkladista As VrsteSkladista

    Private clAsync As classRMAsync

    ''' <summary>
    ''' Each thread gets its own field, so several background workers can be referenced at once.
    ''' </summary>
    Private SnimiZagThread As Threading.Thread
    Private SnimiStaThread As Threading.Thread

    Private stanjeArtiklaThread As Threading.Thread

    ''' <summary>
    ''' These Boolean flags start as False until code sets them.
    ''' </summary>
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean

    ''' <summary>
    ''' These Integer fields start at 0 until they are assigned.
    ''' </summary>
    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private zagId As Integer
    Private staId As Integer

    Private _DefBGColor As Color

    Private cCjenovnik As classCjenovnik


    Private clZag As classRMZag
    Private clSta As classRMSta

    Private myArtikalStruktura As ArtikalStruktura


    'Godine

    Private GodineThread As Threading.Thread

#Region "Populate Combo Thread"

    Private populateThread As Thread

#End Region

End Class
