' Builds a printable budget report in one of three variants, BS, PR or KIF, for a date range. The
' constructor fetches a DataSet from the CloudBudzet service using the auto-login credentials. It
' copies the first table into the report's own data source and fills the header labels from the
' second table and from GetFirma. If the call fails, the error text replaces the title and no data
' is bound. At print time, a handler on each detail row reformats the amount fields and switches
' the row's fonts between bold and regular.
Imports DevExpress.XtraPrinting
Public Class BudzetObrazacBSReport

    Sub New(ByVal Obrazac As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet
        Dim DTBudzetasiBS As New DataTable("DTBudzetasiBS")
        ' Greska doubles as the success flag: if it is non-empty after the call, the branch below
        ' shows it instead of loading the report.
        Dim Greska As String = String.Empty


        'Provjera&Load podataka
        Dim Cloud As New LineWin.CloudBudzet.CloudBudzetClient
        Cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        Cloud.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBudzet"))
        Try

            ' Only these three codes load data, and any other value leaves ds as the new, empty
            ' DataSet created above.
            Select Case Obrazac
                Case "BS"
                    ds = Cloud.Budzet_Report_ObrazacBS(gFirmaGUID, OdDatuma, DoDatuma, Greska)
                Case "PR"
                    ds = Cloud.Budzet_Report_ObrazacPR(gFirmaGUID, OdDatuma, DoDatuma, Greska)
                Case "KIF"
                    ds = Cloud.Budzet_Report_ObrazacKIF(gFirmaGUID, OdDatuma, DoDatuma, Greska)
            End Select

            ' Close runs only after a successful call, while the Catch uses Abort, because a
            ' faulted WCF channel cannot be closed gracefully.
            Cloud.Close()
        Catch ex As Exception
            Cloud.Abort()
            ' The full exception text, including the stack trace, becomes the title label.
            Greska = ex.ToString
        End Try
        'poruka o gresci
        If Greska <> "" Then
            lblTitle.Text = Greska
        Else
            ' The detail bindings use "DTBudzetasiBS.<column>", so table 0 must carry this name.
            ' Table 1 holds the header data; without a row, or where a field is null, the label stays
            ' empty.
            ds.Tables(0).TableName = "DTBudzetasiBS"
            ds.Tables(1).TableName = "Definicija"
            ' A DataTable can belong to only one DataSet, so a Copy is added, and clearing first
            ' keeps a table of the same name from colliding.
            DS_Reports1.Tables.Clear()
            DS_Reports1.Tables.Add(ds.Tables(0).Copy)

            ' NewRow gives a detached row whose fields are DBNull, so the lookups below need no
            ' separate empty-table branch, but the columns must still exist.
            Dim Definicija As DataRow = If(ds.Tables(1).Rows.Count > 0, ds.Tables(1).Rows(0), ds.Tables(1).NewRow)
            lblNadleznoMinistrastvo.Text = NullToPrazno(Definicija("POM_VECINSKIVLASNIK"))
            lblPotrosackaJedinica.Text = GetFirma.FirmaIme
            lblOpcina.Text = GetFirma.GradIme
            lblIdentifikacijski.Text = Kockice(GetFirma.JIB)
            lblOperativni.Text = Kockice(GetFirma.PIB)
            lblSifDjelatnosti.Text = Kockice(GetFirma.Statistika)
            lblFond.Text = NullToPrazno(Definicija("POM_RACUNOVODJA"))
            lblOrganizacijski.Text = NullToPrazno(Definicija("POM_RACUNOVODJAADRESA"))
            lblFunkcionalni.Text = NullToPrazno(Definicija("POM_RACUNOVODJADOZVOLA"))
            ' Only the end date appears on the form; OdDatuma is used solely for the service call.
            lblPeriod.Text = "na dan " & FormatDateTime(DoDatuma, DateFormat.ShortDate) & ". godine"

            Select Case Obrazac
                Case "BS"
                    lblTitle.Text = "BILANS STANJA"
                    lblObrazac.Text = "Obrazac BS"
                Case "PR"
                    lblTitle.Text = "RAČUN PRIHODA I RASHODA"
                    lblObrazac.Text = "Obrazac PR"
                Case "KIF"
                    lblTitle.Text = "IZVJEŠTAJ O KAPITALNIM IZDACIMA I FINANSIRANJU"
                    lblObrazac.Text = "Obrazac KIF"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Rewrites every amount cell in the row. A non-numeric amount throws, and the empty Catch then
    ''' skips the remaining amount cells of that row; the fonts are still set.
    ''' </summary>
    Private Sub fldRBR_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldRBR.BeforePrint
        Try
            ' Comparing the text with 0 makes VB convert it to a number, so "0" and "0.00" both
            ' match and empty text throws. A value of -1234.6 prints as (1,235) under comma
            ' grouping.
            If fldTEK.Text = 0 Then
                fldTEK.Text = " - "
            ElseIf CDec(fldTEK.Text) < 0 Then
                fldTEK.Text = "(" & FormatNumber(-CDec(fldTEK.Text), 0) & ")"
            End If
            If fldPRE.Text = 0 Then
                fldPRE.Text = " - "
            ElseIf CDec(fldPRE.Text) < 0 Then
                fldPRE.Text = "(" & FormatNumber(-CDec(fldPRE.Text), 0) & ")"
            End If
            ' The percentage gets the same treatment, so a negative percentage also loses its
            ' decimals.
            If fldPosto.Text = 0 Then
                fldPosto.Text = " - "
            ElseIf CDec(fldPosto.Text) < 0 Then
                fldPosto.Text = "(" & FormatNumber(-CDec(fldPosto.Text), 0) & ")"
            End If
        Catch ex As Exception

        End Try
        Try
            ' Only the exact text "1" selects bold. The Else reset is needed because the same
            ' controls print every row, so a bold row would otherwise leave later rows bold.
            If fldBOLDE.Text = "1" Then
                fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldPosto.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldAOP.Font = New Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
            Else
                fldPozicija.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldTEK.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPRE.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldKonto.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPosto.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldAOP.Font = New Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
