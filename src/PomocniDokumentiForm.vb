' Designer-side half of the form's partial class, which declares its controls, working fields and
' thread references and releases the designer's component container on disposal.
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PomocniDokumentiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in the class catch this control's events and lets
    ''' other code in the assembly reach it.
    ''' </summary>
    Friend WithEvents chkSamoNeRealizirani As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnImportExcel As DevExpress.XtraBars.BarButtonItem

    Friend vrstaSkladista As VrsteSkladista
    ''' <summary>
    ''' At class level Dim declares a Private field, the same access as the Private fields below.
    ''' </summary>
    Dim clAsync As classRMAsync
    Dim isNew As Boolean

    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private zagId As Integer
    Private staId As Integer

    Private SnimiZagThread As System.Threading.Thread
    Private SnimiStaThread As System.Threading.Thread
    Private stanjeArtiklaThread As System.Threading.Thread
    Private myArtikalStruktura As ArtikalStruktura
    Private myOldSifra As String
    Private myOldPartner As String

    Dim cPartner As classPartneri

    Private GodineThread As System.Threading.Thread

    Private dragHitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
    Private populateThread As System.Threading.Thread

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False on the finalizer path, so components are released only on an explicit
        ' Dispose, and components stays Nothing when the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
