' Builds a receivables-by-loan report from a caller's DataTable: the constructor edits the rows in
' place, binds the table to RmIzvjestaji1, and sets titles and column captions. GetFirma's
' chronological-closing flag picks a period subtitle or an as-of-date subtitle, and also decides
' whether due dates and installment numbers are overwritten.
Imports DevExpress.XtraReports


Public Class RMOtplatniIzvjestaj

#Region " Konstruktori "

    Public Sub New(ByVal DT As System.Data.DataTable, ByVal odDat As Date, ByVal DoDat As Date, _
                    ByVal Vrsta As Int16)
        InitializeComponent()
        txtTitle.Text = "Pregled potraživanja po kreditima"
        If Not GetFirma.ZatvaranjeHronoloski Then
            txtSubTitle.Text = "stanje na dan: " & FormatDateTime(DoDat, DateFormat.ShortDate)
        Else
            txtSubTitle.Text = "za period od: " & FormatDateTime(odDat, DateFormat.ShortDate) & " do " & _
                                                  FormatDateTime(DoDat, DateFormat.ShortDate)

        End If

        For i As Int32 = 0 To DT.Rows.Count - 1
            ' Recipient names longer than 50 characters keep only their first 50, so a
            ' 60-character name loses its last 10.
            If NullToPrazno(DT.Rows(i)("PRIMALAC")).ToString.Length > 50 Then
                DT.Rows(i)("PRIMALAC") = DT.Rows(i)("PRIMALAC").ToString.Substring(0, 50)
            End If
            ' Without chronological closing, every row shows the end date as its due date and 0 as
            ' its installment number.
            If Not GetFirma.ZatvaranjeHronoloski Then
                DT.Rows(i)("DATDOSP") = DoDat
                DT.Rows(i)("BRRATE") = 0
            End If

        Next

        ' Commits the row edits so the bound table holds no pending changes.
        DT.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DT)

        ' Mode 1 relabels the columns for installment amount, installment count and first
        ' installment date, and hides the difference total.
        If Vrsta = 1 Then
            lblDispjelo.Text = "Iznos rate"
            lblPlaceno.Text = "Broj rata"
            lblRazlika_DatDosp.Text = ""
            lblDatdosp.Text = "Datum prve rate"
            lblRata.Text = ""
            fldSumRazlika.Visible = False
        End If
        FixedResursi()

    End Sub

#End Region


#Region " Metode "


    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma().FirmaIme
        txtMojaFirma2.Text = GetFirma().Adresa & ", " & GetFirma().ZIP & " " & GetFirma().GradIme
        txtMojaFirma3.Text = "Tel:" & GetFirma().Tel & "  Fax:" & GetFirma().Fax
        txtMojaFirma4.Text = "JIB:" & GetFirma().JIB & "  PIB:" & GetFirma().PIB
        txtMojaFirma5.Text = GetFirma().BankaPlate & " " & GetFirma().RacunPlate

        txtCopyRight.Text = My.Application.Info.Copyright.ToString
        If GetFirma.DatumNaDokumentima Then
            ' When the company setting is on, the current date and time follow the user's first
            ' name and surname initial.
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If
    End Sub

#End Region

End Class
