' A form for browsing orders for a chosen year in two linked grids. The upper grid (GCC) is filled
' for the selected year. Focusing one of its rows fills the lower grid (GCCNalozi) with the orders
' for that row's VN value. Both queries share the myPERIOD filter fragment, which the year combo
' rebuilds. The isLoading flag keeps the focus and year handlers from reloading while another
' refresh is running. Printing turns the selected lower-grid rows into a key string and opens a
' ribbon preview of the report.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class RMUpitnaNaloziForm
    ''' <summary>
    ''' SQL-style fragment appended by both grid loaders; it starts as the current year until a year
    ''' is picked.
    ''' </summary>
    Dim myPERIOD As String = " AND YEAR(GKM_DATNALOG) = " & Year(Now)
    ''' <summary>
    ''' While True, the year and focus handlers exit at once, so refreshes do not trigger nested
    ''' reloads.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Must be set before Load, since the title, the help topic and the report all depend on it.
    ''' </summary>
    Friend myVS As VrsteSkladista
    Private Sub RMUpitnaNaloziForm_HelpButtonClicked(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.HelpButtonClicked
        Select Case myVS
            Case VrsteSkladista.VeleprodajnoSkladiste
                HelpPoziv(121303)
            Case VrsteSkladista.MaloprodajnoSkladiste
                HelpPoziv(131503)
            Case VrsteSkladista.ProizvodnoSkladiste
                HelpPoziv(141503)
        End Select
    End Sub

    Private Sub RMUpitnaNaloziForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Setting SelectedIndex in PopulateGodine would otherwise fire the year handler before the
        ' first grid load.
        isLoading = True

        Resursi()
        PopulateGodine()

        isLoading = False

        ' The first load uses the current-year filter, not necessarily the combo's first entry.
        PopulateGrid()



    End Sub

    Private Sub Resursi()
        If myVS = VrsteSkladista.VeleprodajnoSkladiste Then
            Text = LR(1594, -1)
        ElseIf myVS = VrsteSkladista.MaloprodajnoSkladiste Then
            Text = LR(1595, -1)
        Else
            Text = LR(1596, -1)
        End If
        btnIzlaz.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)

        colGKM_VN.Caption = LR(450, -1)
        colVN2.Caption = LR(450, -1)
        colNALOG2.Caption = LR(489, -1)
        colDATNALOG2.Caption = LR(443, -1)
        colVN_NAZIV.Caption = LR(171, -1)
    End Sub

    Private Sub PopulateGodine()
        cboGodine.Properties.Items.Clear()
        Dim godine As String() = classGKDnevni.PopulateCboGodineKufKif()
        ' With no years, the combo stays empty and myPERIOD keeps the current year.
        If godine.Length > 0 Then
            For Each godina As String In godine
                cboGodine.Properties.Items.Add(godina)
            Next
            cboGodine.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")

        Me.Close()
    End Sub

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        Dim index As Integer = 0
        Dim _selectedRowsCount As Integer = 0
        Dim currentRow As DataRow
        Dim sbNalozeId As New System.Text.StringBuilder
        ' moramo napuniti string builder vezu sa Print Enginom 
        ' "VN1|GKM_NALOG1|DATNALOG1,VN2|GKM_NALOG2|DATNALOG2" 

        _selectedRowsCount = gViewNalozi.SelectedRowsCount
        If _selectedRowsCount = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        ' Each selected row adds VN|NALOG|DATNALOG, and entries are joined with commas; two rows
        ' give "V1|N1|D1,V2|N2|D2".
        For index = 0 To gViewNalozi.SelectedRowsCount - 1
            currentRow = gViewNalozi.GetDataRow(gViewNalozi.GetSelectedRows()(index))
            If sbNalozeId.Length = 0 Then
                sbNalozeId.Append($"{currentRow("VN")}|{currentRow("NALOG")}|{currentRow("DATNALOG")}")
            Else
                sbNalozeId.Append($",{currentRow("VN")}|{currentRow("NALOG")}|{currentRow("DATNALOG")}")
            End If

        Next

        ' The storage kind and the key string are passed to the report, which resolves the orders
        ' itself.
        Dim _report As XtraReport = New RMNalogReport(myVS, sbNalozeId.ToString())
        Dim pt As ReportPrintTool = New ReportPrintTool(_report, False)
        pt.ShowRibbonPreview()

    End Sub

    Private Sub PopulateGrid()
        Dim objDS As DataSet
        objDS = classServisiRM.PopulateGridNaloga(myPERIOD)

        GCC.DataSource = objDS.Tables(0)

    End Sub

    Private Sub PopulateGrid2(ByVal zaVN As String)
        Dim objDS As DataSet
        objDS = classServisiRM.PopulateGridNaloga_ZaVN(zaVN, myPERIOD)

        GCCNalozi.DataSource = objDS.Tables(0)

    End Sub

    Private Sub cboGodine_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboGodine.SelectedIndexChanged
        If isLoading = True Then Exit Sub
        ' CInt raises an exception if the combo text is not numeric.
        myPERIOD = " AND YEAR(GKM_DATNALOG) = " & CInt(cboGodine.Text)
        isLoading = True
        PopulateGrid()

        ' Clears the lower grid so orders from the previous year do not stay visible.
        If GView.RowCount = 0 Then
            GCCNalozi.DataSource = Nothing
            isLoading = False
            Exit Sub
        End If

        ' A negative handle means no data row has focus, so the lower grid is left unchanged.
        If GView.FocusedRowHandle >= 0 Then
            PopulateGrid2(GView.GetFocusedRowCellValue(colGKM_VN))
        End If

        isLoading = False

    End Sub

    Private Sub GView_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles GView.FocusedRowChanged
        ' During a year change, that handler reloads the lower grid itself.
        If isLoading = True Then Exit Sub
        If GView.RowCount = 0 Then Exit Sub

        If GView.FocusedRowHandle >= 0 Then
            PopulateGrid2(GView.GetFocusedRowCellValue(colGKM_VN))
        End If

    End Sub

End Class
