' Partial declaration of a DevExpress XtraForm that holds designer-generated control fields
' (labels, grid columns, editors, and a drop-down print button with a popup menu of bar items)
' alongside private state fields for the form's logic. It also overrides Dispose so the designer's
' component container is released before the base form.
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler.Native
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Web.Services

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UgovoriTenderiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of this partial class attach event handlers to these controls
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents lbnKonto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colUG_BUDZKONTO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintMNU As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents popupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPrint_Ugovor_Standard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ceAktivno As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents MRUNaslov As DevExpress.XtraEditors.MRUEdit
    Friend WithEvents btnExportToExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnImportXLS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrint_Ugovor_Template As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtNapomenaSta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNapomenaSta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colUGS_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colART_ORGBROJ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVPVZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMPVZ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportIQVIA As DevExpress.XtraBars.BarButtonItem

    'myTip=2 'Tenderi

    Private clAsync As classServisiRM

    ''' <summary>
    ''' Boolean and Integer fields here start as False and 0, and object fields start as Nothing
    ''' until assigned.
    ''' </summary>
    Private isLockedWindow As Boolean

    Private isNew As Boolean

    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private dvZag As DataView

    Private zagid As Integer
    Private staid As Integer

    Private cPartner As classPartneri
    Private cKonto As classKonta

    Private SnimiZagThread As Thread
    Private SnimiStaThread As Thread

    Private myArtikalStruktura As modConstants.ArtikalStruktura
    Private myOldSifra As String

    Private populateThread As Thread
    Private dragHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
    Private staraVelicina As Size

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only on an explicit Dispose call (disposing True) and only when the
        ' designer created a container; the finalizer path passes False and skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, after the container, so its own resources are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub
End Class
