' Shows one year's rows in a grid and prints the selected ones as a report. Load sets the captions
' through LR, fills the year combo, then fills the grid. Picking another year rebuilds the
' myPERIOD filter and refills the grid. myPosiljalac picks both the data loader and the report: 1
' and 5 each have their own loader and share GKNaloziReport, while 21, 22 and 23 share one loader
' and RMNalogReport.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI
Imports System.Text

Public Class GK_SS_UpitnaNalozi
    ''' <summary>
    ''' Must be set before Load runs. Any other value leaves the title unset and the grid empty, and
    ''' printing would fall into the GK/SS branch.
    ''' </summary>
    Friend myPosiljalac As Short ' 1 - GK / 5 - SS / 21 - 23 - servis
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex in PopulateGodine raises SelectedIndexChanged. During Load this flag
    ''' stops that handler from filling the grid before Load does it.
    ''' </summary>
    Dim isLoading As Boolean
    '
    Dim myPERIOD As String = " AND YEAR(GKM_DATNALOG) = " & Year(Now)

    Private Sub GK_SS_UpitnaNalozi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        '
        RESURSI()
        ' Years go first, so myPERIOD already holds the first listed year when PopulateGrid runs.
        PopulateGodine()
        PopulateGrid()
        '
        isLoading = False
    End Sub
    Private Sub RESURSI()
        '
        If myPosiljalac = 1 Then 'GK
            Me.Text = LR(69, -1)
        ElseIf myPosiljalac = 5 Then 'SS
            Me.Text = LR(96, -1)
        ElseIf (myPosiljalac = 21) Then
            Me.Text = LR(1594, -1)
        ElseIf (myPosiljalac = 22) Then
            Me.Text = LR(1595, -1)
        ElseIf (myPosiljalac = 23) Then
            Me.Text = LR(1596, -1)
        End If
        '
        btnIzlaz.Text = LR(15, 1)
        btnPrint.Text = LR(160, 0)
        '
        colGKM_VN.Caption = LR(450, -1)
        colGKM_NALOG.Caption = LR(489, -1)
        colGKM_DATNALOG.Caption = LR(443, -1)
        colVN_NAZIV.Caption = LR(171, -1)
    End Sub
    Private Sub PopulateGodine()
        '
        cboGodine.Properties.Items.Clear()
        Dim sListaGodina() As String
        '
        sListaGodina = classGKDnevni.PopulateCboGodineKufKif()
        '
        If sListaGodina.Length > 0 Then
            For Each sGodina As String In sListaGodina
                cboGodine.Properties.Items.Add(sGodina)
            Next
            '
            cboGodine.SelectedIndex = 0
        End If
    End Sub
    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Sviraj("IZLAZ")
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim iSelectedRows As Integer = 0
        Dim iPom As Integer = 0
        Dim sList As StringBuilder = New System.Text.StringBuilder
        '
        iSelectedRows = GView.SelectedRowsCount
        '
        If iSelectedRows = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        '
        For iPom = 0 To GView.SelectedRowsCount - 1
            ' GetSelectedRows yields row handles, and GetDataRow turns each one into its
            ' underlying DataRow.
            Dim mvDataRow As DataRow = GView.GetDataRow(GView.GetSelectedRows(iPom))
            '
            If myPosiljalac = 21 Or myPosiljalac = 22 Or myPosiljalac = 23 Then 'RM
                If sList.Length = 0 Then
                    ' 21–23 entries are VN|NALOG|DATNALOG, joined by commas with no quotes.
                    sList.Append(mvDataRow("VN") & "|" & mvDataRow("NALOG") & "|" & mvDataRow("DATNALOG"))
                Else
                    sList.Append("," & mvDataRow("VN") & "|" & mvDataRow("NALOG") & "|" & mvDataRow("DATNALOG"))
                End If
            Else ' GK / SS
                If sList.Length = 0 Then
                    ' GK/SS entries are quoted keys, so VN "01", NALOG 5 and a 2023 date give
                    ' '01-5-2023'. They are comma-joined.
                    sList.Append("'" & mvDataRow("VN") & "-" & mvDataRow("NALOG") & "-" & Year(mvDataRow("DATNALOG")) & "'")
                Else
                    sList.Append(",'" & mvDataRow("VN") & "-" & mvDataRow("NALOG") & "-" & Year(mvDataRow("DATNALOG")) & "'")
                End If
            End If
        Next
        '
        Dim myReport As DevExpress.XtraReports.UI.XtraReport
        If myPosiljalac = 21 Or myPosiljalac = 22 Or myPosiljalac = 23 Then
            ' Subtracting 20 maps 21, 22 and 23 to 1, 2 and 3.
            myReport = New RMNalogReport((myPosiljalac - 20), sList.ToString)
        Else
            myReport = New GKNaloziReport(sList.ToString, myPosiljalac)
        End If

        Dim printTool As DevExpress.XtraReports.UI.ReportPrintTool = New ReportPrintTool(myReport, False)
        '
        printTool.ShowRibbonPreview()

        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub PopulateGrid()
        If myPosiljalac = 1 Then 'GK
            GCC.DataSource = classGKDnevni.PopulateGridNaloga(myPERIOD).Tables(0)
        ElseIf myPosiljalac = 5 Then 'SS
            GCC.DataSource = classSSDnevni.PopulateGridNaloga(myPERIOD).Tables(0)
        ElseIf (myPosiljalac = 21) Then
            GCC.DataSource = classServisiRM.PopulateGridNaloga(myPERIOD).Tables(0)
        ElseIf (myPosiljalac = 22) Then
            GCC.DataSource = classServisiRM.PopulateGridNaloga(myPERIOD).Tables(0)
        ElseIf (myPosiljalac = 23) Then
            GCC.DataSource = classServisiRM.PopulateGridNaloga(myPERIOD).Tables(0)
        End If
    End Sub

    Private Sub cboGodine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboGodine.SelectedIndexChanged
        ' The filter is rebuilt even while loading, so the first year is in place before Load
        ' calls PopulateGrid. The refill itself waits until loading ends.
        myPERIOD = " AND YEAR(GKM_DATNALOG) = " & CType(cboGodine.Text, Integer)
        If Not isLoading Then
            PopulateGrid()
        End If
    End Sub

End Class
