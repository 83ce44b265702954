' Prints the chosen rows of DTKnjizenja as one combined preview. On load every row is selected. On
' print, the ID of each selected row builds one report: a calculation report when the sender is
' "Kalkulacije", otherwise an invoice report titled from txtNaslov. Each report's pages are
' appended to the first report, and SetPrintCallback then receives the printed IDs.
Imports DevExpress.XtraReports.UI

''' <summary>
''' Zbirno printanje oznacenih dokumenata iz DTKnjizenja (kolone ID, DOK, DATDOK, PARTNER, ...): fakture
''' kroz RMFaktura, kalkulacije (myPosiljalac "Kalkulacije") kroz RMKalkulacijeLReport, sve stranice u
''' jednom pregledu. myKonto je skladiste pozivaoca, myPOSPoziv poziv iz kase; SetPrintCallback javlja kraj.
''' </summary>
Public Class FaktureZbirnoPrintForm
    Friend myKonto As Short
    Friend myPOSPoziv As Boolean
    Friend myPosiljalac As String = "Fakture"
    Friend DTKnjizenja As DataTable
    Friend SetPrintCallback As SetJedanStringDelegat

    Private Sub FaktureZbirnoPrintForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(15, 0)
        txtNaslov.Text = If(myPosiljalac = "Kalkulacije", LR(1668), LR(1666))
        chkMemo.Visible = (myPosiljalac <> "Kalkulacije")
        gcDokumenti.DataSource = DTKnjizenja
        gvDokumenti.SelectAll()
    End Sub

    ''' <summary>Izvjestaj jednog dokumenta.</summary>
    Friend Function Izvjestaj(ByVal dr As DataRow) As XtraReport
        Dim id As Integer = CInt(dr("ID"))
        If myPosiljalac = "Kalkulacije" Then
            Dim vs As Byte = classSklad.DajVrstuSkladistaSamo(myKonto)
            ' The document kind is 60 plus the warehouse kind of myKonto, so warehouse kind 2
            ' gives kind 62.
            Return New RMKalkulacijeLReport(Nothing, id, "dbo.tblRMSta.RMS_ID ASC", CType(60 + vs, VrsteDokumenata), "0")
        End If
        Return New RMFaktura(Nothing, False, "", txtNaslov.Text, id, "1", If(chkMemo.Checked, "1", "0"))
    End Function

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        Dim redovi As New List(Of DataRow)
        For Each rh As Integer In gvDokumenti.GetSelectedRows()
            ' Negative handles are group rows, which have no DataRow, so they are skipped.
            If rh >= 0 Then redovi.Add(gvDokumenti.GetDataRow(rh))
        Next
        If redovi.Count = 0 Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        SetHourGlass(True)
        Dim prvi As XtraReport = Nothing
        For Each dr As DataRow In redovi
            Dim rpt As XtraReport = Izvjestaj(dr)
            rpt.CreateDocument()
            If prvi Is Nothing Then
                prvi = rpt
            Else
                ' Every later report is rendered first, then its pages move into the first report,
                ' so one preview shows them all.
                prvi.Pages.AddRange(rpt.Pages)
            End If
        Next
        ' Page numbers run on across documents instead of restarting for each one.
        prvi.PrintingSystem.ContinuousPageNumbering = True
        SetHourGlass(False)
        Dim pt As New ReportPrintTool(prvi, False)
        pt.ShowRibbonPreview()
        ' IDs are joined in selection order, for example "5,9".
        If SetPrintCallback IsNot Nothing Then SetPrintCallback.Invoke(String.Join(",", redovi.Select(Function(r) NullToPrazno(r("ID")))))
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
