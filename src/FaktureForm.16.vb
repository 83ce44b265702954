Option Strict Off
Option Explicit On

Imports DevExpress.XtraReports.UI
Imports System.Security.Cryptography
Imports DevExpress.XtraRichEdit
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports LineWin.CloudRMServisi2
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Enum VrsteFaktureIndex As Short
        NormalnaFaktura = 0
        AvansnaFaktura = 1
        ReklamiranaFaktura = 2
    End Enum

    Public Delegate Sub ExecuteDelegat(ByVal iTip As Short, ByVal zaSifru As String)
    Public Delegate Sub ToDoDelegat()
    Private Delegate Sub UpdateUIDelegat(ByVal Param1 As Short, ByVal Param2 As String)


    ''' <summary>
    ''' Builds the export from the rows GVZag currently shows and opens it in a separate export
    ''' window. Rows with an empty customer are left out.
    ''' </summary>
    Private Sub btnExportExcelKIF_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnExportExcelKIF.ItemClick
        Dim intI As Integer = 0
        Dim dt As New DataTable("KIF")
        dt.Columns.Add("KUPAC", GetType(System.String))
        dt.Columns.Add("FAKTURA", GetType(System.String))
        dt.Columns.Add("DATUM", GetType(System.String))
        dt.Columns.Add("DPO", GetType(System.String))
        ' Every column is text, so dates and amounts reach the export already formatted in the
        ' current culture.
        dt.Columns.Add("IZNOS", GetType(System.String))
        dt.Columns.Add("OSNOVICA", GetType(System.String))
        dt.Columns.Add("PDV", GetType(System.String))
        dt.AcceptChanges()

        Dim dtRow As DataRow
        ' The numbers 0 to RowCount - 1 are passed to GetRowCellValue as row handles.
        For intI = 0 To GVZag.RowCount - 1
            ' NullToPrazno comes before Trim so that a row with no customer is skipped instead of
            ' failing.
            If modPomocneFunkcije.NullToPrazno(GVZag.GetRowCellValue(intI, colRMZ_PARTNER)).Trim <> "" Then
                dtRow = dt.NewRow
                dtRow.Item("KUPAC") = GVZag.GetRowCellValue(intI, colRMZ_PARTNER)
                dtRow.Item("FAKTURA") = GVZag.GetRowCellValue(intI, colRMZ_DOK)
                ' CDate needs both date cells filled; an empty date raises an exception and stops
                ' the whole export.
                dtRow.Item("DATUM") = FormatDateTime(CDate(GVZag.GetRowCellValue(intI, colRMZ_DATDOK)), DateFormat.ShortDate)
                dtRow.Item("DPO") = FormatDateTime(CDate(GVZag.GetRowCellValue(intI, colRMZ_DPO)), DateFormat.ShortDate)
                dtRow.Item("IZNOS") = FormatNumber(GVZag.GetRowCellValue(intI, colMPV), 2)
                dtRow.Item("OSNOVICA") = FormatNumber(GVZag.GetRowCellValue(intI, colVPV), 2)
                ' VAT is gross minus net, computed in Decimal before rounding to two places, e.g.
                ' 122.00 - 100.00 = 22.00.
                dtRow.Item("PDV") = FormatNumber(CDec(GVZag.GetRowCellValue(intI, colMPV)) - CDec(GVZag.GetRowCellValue(intI, colVPV)), 2)
                dt.Rows.Add(dtRow)
            End If
        Next

        dt.AcceptChanges()

        ' The export window is shown modeless, so this method returns before the export finishes.
        Dim myShowExportDialog = New ExportToExcelForm With {
            .myFileName = "Export_KIF", .inDT = dt
        }
        myShowExportDialog.Show()

    End Sub

    Private Sub btnIndikator_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnIndikator.ItemClick
        ' Each grid's indicator is flipped on its own, so if the two grids differ they keep
        ' differing.
        GVZag.OptionsView.ShowIndicator = Not GVZag.OptionsView.ShowIndicator
        GVSta.OptionsView.ShowIndicator = Not GVSta.OptionsView.ShowIndicator
    End Sub


End Class
