''' <summary>
''' Dospjela potrazivanja (myPosiljalac 1, kupci) ili obaveze (2, dobavljaci) na dan za izabrane
''' partnere (GK_Rucno_Partneri kroz clsZatvaranjeStavki): ZatvaranjeReport (GK_ZatvaranjeRacuna).
''' Bez izabranih partnera izvjestaj ide za sve partnere liste.
''' </summary>
Public Class GKZatvaranjeIzvForm
    ''' <summary>
    ''' Compared only against 2: any other value, including an unset 0, gives the receivables title
    ''' and passes True as the customer flag to the report.
    ''' </summary>
    Friend myPosiljalac As Integer

    Private Sub GKZatvaranjeIzvForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnOtkazi.Text = LR(15, 0)
        btnPrintaj.Text = LR(160, 0)
        Text = If(myPosiljalac = 2, "Dospjele obaveze", "Dospjela potrazivanja")
        deNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)
        seBrojDana.EditValue = 0
        ' Multi-select lets NizPartnera send only the highlighted partners.
        GVPartneri.OptionsSelection.MultiSelect = True
        GCPartneri.DataSource = clsZatvaranjeStavki.PopulateGridPartnera(CStr(myPosiljalac))
    End Sub

    ''' <summary>Codes of the selected partners (all when none is selected), quoted and comma-joined.</summary>
    Friend Function NizPartnera() As String
        Dim dt As DataTable = TryCast(GCPartneri.DataSource, DataTable)
        ' A missing or columnless source yields an empty string, which goes to the report as it
        ' is.
        If dt Is Nothing OrElse dt.Columns.Count = 0 Then Return ""
        ' Falls back to the first column when the list has no P_SIFRA column.
        Dim kolona As String = If(dt.Columns.Contains("P_SIFRA"), "P_SIFRA", dt.Columns(0).ColumnName)
        Dim lista As New List(Of String)
        Dim redovi As Integer() = GVPartneri.GetSelectedRows
        ' With no selection every row of the table goes in, including rows the grid's filter
        ' hides; codes A1 and B2 give 'A1','B2'.
        If redovi Is Nothing OrElse redovi.Length = 0 Then
            For Each r As DataRow In dt.Rows
                lista.Add("'" & NullToPrazno(r(kolona)) & "'")
            Next
        Else
            ' Selected values are grid row handles; a handle without a data row is skipped.
            For Each h As Integer In redovi
                Dim r As DataRow = GVPartneri.GetDataRow(h)
                If r IsNot Nothing Then lista.Add("'" & NullToPrazno(r(kolona)) & "'")
            Next
        End If
        Return String.Join(",", lista)
    End Function

    Friend Function NapraviIzvjestaj() As DevExpress.XtraReports.UI.XtraReport
        If deNaDan.Text = "" Then deNaDan.EditValue = FMDT(Now, DateFormat.ShortDate)
        Dim naDan As Date = CDate(deNaDan.EditValue)
        ' The report appends G_GRADIME of each partner row to the name.
        Dim dtGrid As DataTable = If(TryCast(GCPartneri.DataSource, DataTable), New DataTable).Copy
        If Not dtGrid.Columns.Contains("P_SIFRA") Then dtGrid.Columns.Add("P_SIFRA")
        If Not dtGrid.Columns.Contains("G_GRADIME") Then dtGrid.Columns.Add("G_GRADIME").DefaultValue = ""
        ' The chosen day fills all three date parameters, and the day count comes from the spin
        ' editor.
        Return New ZatvaranjeReport(NizPartnera, naDan, chkSin.Checked, myPosiljalac <> 2, chkPoDok.Checked, 0, naDan, naDan, CInt(NullToNula(seBrojDana.EditValue)), "", dtGrid, False)
    End Function

    Private Sub btnPrintaj_Click(sender As Object, e As EventArgs) Handles btnPrintaj.Click
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(NapraviIzvjestaj(), False)
        printTool.ShowRibbonPreview()
        printTool.PreviewRibbonForm.BringToFront()
    End Sub

    Private Sub btnOtkazi_Click(sender As Object, e As EventArgs) Handles btnOtkazi.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
