' Declares one partial piece of a DevExpress XtraForm: the form's controls and the per-instance
' state that its other parts share, such as data tables and views, worker threads, row indexes and
' status flags.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InventuraForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other parts of this partial class attach to these bar buttons,
    ''' grid columns and the print link through Handles clauses, and reassigning a field moves those
    ''' handlers to the new object.
    ''' </summary>
    Friend WithEvents btnPopisDokumenata As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintableComponentLink2 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents colRAZLIKAZAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintViskovi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintManjkovi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colRMZ_NAPOMENA As DevExpress.XtraGrid.Columns.GridColumn

#Region "Deklaracije"
    Private NaslovForme As String
    ''' <summary>
    ''' Unlike the Private and Dim fields, these two are Friend, so other code in the same assembly
    ''' can read and set them.
    ''' </summary>
    Friend _vrstaDokumenta As VrsteDokumenata
    Friend _vrstaSkladista As VrsteSkladista
    Private clAsync As classRMAsync
    Dim SnimiZagThread As Thread
    Dim SnimiStaThread As Thread
    Dim stanjeArtiklaThread As Thread
    Private isLockedWindow As Boolean
    Private isNew As Boolean
    Private isLoading As Boolean

    Private myFazRowIndex As Integer
    Private myFasRowIndex As Integer

    Private putDoXMLFaz As String
    Private putDoXMLFas As String
    Private dtZag As DataTable
    Private dtSta As DataTable
    Private myPRIKAZ As Short
    Private isPrintano As Boolean
    Private trenutnoPravo As Short
    Private dtTLV As DataTable
    Private dvTLV As DataView

    Dim _Konto As Int16
    Dim zagId As Integer
    Dim staId As Integer
    Dim _DefBGColor As Color
    Dim cCjenovnik As classCjenovnik
    Dim OLDSifra As String
    Dim clZag As classRMZag
    Dim clSta As classRMSta
    Private myArtikalStruktura As ArtikalStruktura
    ''' <summary>
    ''' This is the only field created at construction, with the table name Godine; every other
    ''' DataTable, DataView and Thread field stays Nothing until assigned.
    ''' </summary>
    Dim xDTGodine As New DataTable("Godine")
    Private GodineThread As Thread
    Dim bDodaoGodineKol As Boolean
    Private SkladVPC As Short
    Dim populateThread As Thread
#End Region

End Class
