' Builds a DevExpress report from two tables. The constructor fills the signature labels from the
' first row of DTGO and binds a copy of DT as the report's data. Each time fldKonto prints, the
' amount fields are reformatted and their weight is set.
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.Utils

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI

Public Class GKBilansStanjaReport2

    Inherits DevExpress.XtraReports.UI.XtraReport

    Sub New(ByVal DT As DataTable, ByVal DTGO As DataTable)


        InitializeComponent()


        ' DTGO must have at least one row, or this throws.
        lblRacunovodja.Text = DTGO.Rows(0).Item("POM_RACUNOVODJA")
        lblDozvolaKnjigovodje.Text = DTGO.Rows(0).Item("POM_RACUNOVODJADOZVOLA")
        lblTelefonKnjigovodje.Text = DTGO.Rows(0).Item("POM_RACUNOVODJATELEFON")

        lblDirektor.Text = GetFirma.Direktor

        ' Clearing first leaves the copy of DT as the dataset's only table, so the caller's table
        ' is never attached.
        DS_Reports1.Tables.Clear()
        DS_Reports1.Tables.Add(DT.Copy)


    End Sub

    Private Sub fldKonto_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldKonto.BeforePrint
        ' Zero prints as a dash, and negatives print as whole numbers in parentheses, so -250
        ' becomes (250).
        If (fldTek.Text = 0) Then
            fldTek.Text = " - "
        ElseIf CDec(fldTek.Text) < 0 Then
            fldTek.Text = "(" & FormatNumber(-CDec(fldTek.Text), 0) & ")"
        End If

        If (fldPre.Text = 0) Then
            fldPre.Text = " - "
        ElseIf CDec(fldPre.Text) < 0 Then
            fldPre.Text = "(" & FormatNumber(-CDec(fldPre.Text), 0) & ")"
        End If

        ' Any value other than "1" resets the fonts to regular, so bold never carries over to
        ' later rows.
        If fldBOLDE.Text = "1" Then
            fldPozicija.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point, 238)
            fldTek.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point, 238)
            fldPre.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Bold, GraphicsUnit.Point, 238)
        Else
            fldPozicija.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point, 238)
            fldTek.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point, 238)
            fldPre.Font = New System.Drawing.Font("Tahoma", 7, FontStyle.Regular, GraphicsUnit.Point, 238)
        End If
    End Sub
End Class
