' Formats the quote grid and works out an end date from hours and workers. Cell drawing blanks
' zero quantity, price and amount cells, and bolds the name and ordinal cells of rows whose kind
' is 1 with one cached font. Leaving the hours or workers box puts 0 in it if empty and
' recalculates the end date.
Imports DevExpress.BarCodes
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class BuildPonudeForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"
#Region "Delegates"
    Public Delegate Sub ToDoDelegat()
#End Region

    Public Enum VrsteFaktureIndex As Short
        NormalnaFaktura
        AvansnaFaktura
        ReklamiranaFaktura
    End Enum

    ''' <summary>
    ''' Bold font shared by every bolded cell, rebuilt only when the grid's font name or size
    ''' changes.
    ''' </summary>
    Private boldCellFont As System.Drawing.Font


#End Region

#Region "Events Procedures"


    Private Sub GVSta_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GVSta.CustomDrawCell
        If e.RowHandle >= 0 Then
            If e.Column Is colKOL Or e.Column Is colCijena Or e.Column Is colIznos Then
                If e.CellValue = 0 Then
                    e.DisplayText = ""
                End If
            ElseIf (e.Column Is colNAZIV Or e.Column Is colRBR) AndAlso GVSta.GetRowCellValue(e.RowHandle, colVrsta) = 1 Then
                If boldCellFont Is Nothing OrElse boldCellFont.Name <> e.Appearance.Font.Name OrElse boldCellFont.Size <> e.Appearance.Font.Size Then
                    ' The old font is disposed before being replaced.
                    If boldCellFont IsNot Nothing Then boldCellFont.Dispose()
                    boldCellFont = New System.Drawing.Font(e.Appearance.Font.FontFamily, e.Appearance.Font.Size, FontStyle.Bold)
                End If
                e.Appearance.Font = boldCellFont
            End If
        End If
    End Sub
#End Region

    Private Sub txtNS_LostFocus(sender As Object, e As EventArgs) Handles txtNS.LostFocus
        If txtNS.Text = "" Then txtNS.Text = 0
        Call PreracunNS()
    End Sub

    Private Sub txtRadnici_LostFocus(sender As Object, e As EventArgs) Handles txtRadnici.LostFocus
        If txtRadnici.Text = "" Then txtRadnici.Text = 0
        Call PreracunNS()
    End Sub

    Private Sub PreracunNS()
        Dim dana As Integer = 0
        If txtNS.Text = "" Then txtNS.Text = 0
        If txtRadnici.Text = "" Then txtRadnici.Text = 0
        If deDinPocetak.EditValue <> Nothing AndAlso (txtNS.Text <> "" And txtRadnici.Text <> "") Then
            ' Zero workers or non-numeric text throws here; the exception is swallowed and the end
            ' date is left as it was.
            Try
                ' Days are hours over an 8-hour day, then shared among workers, each step rounded
                ' to a whole number: 80 hours and 2 workers give 10, then 5 days after the start.
                dana = Convert.ToInt32(CDec(txtNS.Text) / 8)
                dana = Convert.ToInt32(dana / CDec(txtRadnici.Text))
                deDinKraj.EditValue = DateAdd(DateInterval.Day, dana, CDate(deDinPocetak.EditValue))
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
