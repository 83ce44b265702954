Imports DevExpress.XtraReports.UI

''' <summary>
''' Stampa upisanog bar koda u Code128 obliku, u zadanom broju kopija, kroz knjigu bar kodova.
''' </summary>
Public Class BarKod128

    Private Sub BarKod128_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        btnPrintaj.Text = LR(160, 0)
        btnIzlaz.Text = LR(15, 0)
        spnKopija.EditValue = 1
    End Sub

    ''' <summary>Redovi za knjigu bar kodova: upisani bar kod i naziv, jednom po kopiji.</summary>
    Friend Function Redovi() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("SIFRA", GetType(String))
        dt.Columns.Add("NAZIV", GetType(String))
        dt.Columns.Add("JM", GetType(String))
        dt.Columns.Add("BARKOD", GetType(String))
        Dim kopija As Integer = Math.Max(1, CInt(NullToNula(spnKopija.EditValue)))
        For i As Integer = 1 To kopija
            dt.Rows.Add("", txtNaziv.Text.Trim, "", txtTekst.Text.Trim)
        Next
        Return dt
    End Function

    Private Sub btnPrintaj_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintaj.Click
        If txtTekst.Text.Trim = "" Then
            WarningMessage(LR(175, -1))
            Exit Sub
        End If
        Dim report As New KnjigaBarkodovaReport(Redovi(), True, False)
        Dim pt As New ReportPrintTool(report, False)
        pt.ShowRibbonPreview()
    End Sub

    Private Sub btnIzlaz_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIzlaz.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

End Class
