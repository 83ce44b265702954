' Handlers of GKGodisnjiObrasciForm that none of its pieces has.

Partial Public Class GKGodisnjiObrasciForm

    ''' <summary>The title-bar help button opens the chapter of the yearly forms (Glavna knjiga, 1110).</summary>
    Private Sub GKGodisnjiObrasciForm_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        HelpPoziv(PoglavljeHelpa.GlavnaKnjiga_GodisnjiObrasci)
        e.Cancel = True
    End Sub

    ''' <summary>Browse ("...") loads the template workbook into ExcelGO, as GKExcelInject's Browse does; Export reads ucitaoExcel, which nothing else sets.</summary>
    Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
        ExcelGO.LoadDocument()
        txtFajlExcel.Text = NullToPrazno(ExcelGO.Document.Options.Save.CurrentFileName)
        ucitaoExcel = (txtFajlExcel.Text <> "")
    End Sub
End Class
