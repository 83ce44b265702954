' Prepares the offer form: the constructor sets number formats and panel sizes, and the Load
' handler fills the tree, picks the starting node, then fills the header grid and the item grid
' for the focused header. Rights are set from the focused tree node, then again from the focused
' header row's account if there is one. isLoading stays True through the whole Load sequence.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports ICSharpCode.SharpZipLib.Zip
Imports DevExpress.XtraTreeList.Nodes
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim vrstaskladista = 3
    Dim vrstadokumenta = 97
    Dim isLoading As Boolean = True
    Dim putDoXMLZag As String = ""
    Dim putDoXMLSta As String = ""
    Dim dtSta As New DataTable
    Dim isPrintano As Boolean = False
    Dim trenutnoPravo As Int16 = 2
    Dim dsTLV As New DataSet
    Private _Konto As String = "%"

    Private Sub FaktureForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Resursi()
        PopulateTLV()
        TLV.ExpandAll()
        ' When the tree has more than one node, focus moves from the first node to the next, so
        ' the starting account comes from that node.
        If TLV.AllNodesCount > 1 Then TLV.MoveNext()
        PostaviPravo(CStr(TLV.FocusedNode.GetValue(tlvSKL_KONTO)))
        _Konto = TLV.FocusedNode.GetDisplayText(tlvSKL_KONTO)
        PopulateGridZaglavlja()
        ' The header row's account replaces the tree node's rights only when a header row is
        ' focused.
        If GVZag.FocusedRowHandle >= 0 Then PostaviPravo(CStr(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colKonto)))
        LoadUserSettings()
        PopulateRepository()
        PopulateGridStavke(CInt(GVZag.GetRowCellValue(GVZag.FocusedRowHandle, colPonuda)))
        ButtonsEnabled()
        isLoading = False
        SetHourGlass(False)
    End Sub

    Public Sub New()
        InitializeComponent()
        _DefBGColor = GVZag.Appearance.Row.BackColor
        TableLayout.Dock = DockStyle.Fill
        pnlZag.Size = New Size(Me.Width - 10, Me.Height - 36)
        pnlSta.Size = New Size(Me.Width - 10, Me.Height - 36)

        ' "n" plus a digit count fixes the decimals shown; if gK is 3, quantities show three
        ' decimal places.
        colKOL.DisplayFormat.FormatString = "n" & gK
        colCijena.DisplayFormat.FormatString = "n" & gZ
        colA3.DisplayFormat.FormatString = "n" & gZ
        colB4.DisplayFormat.FormatString = "n" & gZ
        colC4.DisplayFormat.FormatString = "n" & gZ
        ceKol.Properties.EditFormat.FormatString = "n" & gK
        ceKol.Properties.DisplayFormat.FormatString = "n" & gK
        ceCijena.Properties.EditFormat.FormatString = "n" & gZ
        ceCijena.Properties.DisplayFormat.FormatString = "n" & gZ
    End Sub

    Private Sub FaktureForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not dtSta Is Nothing Then
            dtSta.Clear()
            dtSta.Dispose()
        End If
    End Sub


End Class
