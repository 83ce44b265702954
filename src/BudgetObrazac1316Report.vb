' Builds one of four budget plan forms (R13 to R16) for the current firm and date range. The
' constructor fetches the form's data from the CloudBudzet web service, copies its first two
' tables into DS_Reports1 and fills the header labels from the second table and from GetFirma. It
' then derives the title and column headings from the dates and, when the account column is off,
' rearranges the first columns. Each time fldRBR is about to print, its BeforePrint handler
' reformats the four numeric fields and sets bold or regular fonts according to fldBolde.
Imports System.ServiceModel

Public Class BudgetObrazac1316Report

    Public Sub New(Obrazac As String, OdDatuma As DateTime, DoDatuma As DateTime, Napomena As String, saPrikazomKonta As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        Dim dtBudzet As New DataSet
        Dim DtExport As New DataTable("DTBudzetasi1316")
        ' ErrMSG is handed to the service call and checked afterwards; a non-empty value stops
        ' construction the same way a thrown error does.
        Dim ErrMSG As String = String.Empty

        ' Credentials come from the global auto-login values, and the endpoint is resolved by key,
        ' so both must be set before the first operation is called.
        Dim CloudBudzetSQL As New LineWin.CloudBudzet.CloudBudzetClient()
        CloudBudzetSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudBudzetSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudBudzetSQL.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudBudzet"))

        Try

            ' Every case passes the same firm GUID and date range; only the service operation
            ' differs. Any other Obrazac value calls no operation.
            Select Case Obrazac
                Case "R13"
                    dtBudzet = CloudBudzetSQL.Budzet_Report_Obrazac13(gFirmaGUID, OdDatuma, DoDatuma, ErrMSG)
                Case "R14"
                    dtBudzet = CloudBudzetSQL.Budzet_Report_Obrazac14(gFirmaGUID, OdDatuma, DoDatuma, ErrMSG)
                Case "R15"
                    dtBudzet = CloudBudzetSQL.Budzet_Report_Obrazac15(gFirmaGUID, OdDatuma, DoDatuma, ErrMSG)
                Case "R16"
                    dtBudzet = CloudBudzetSQL.Budzet_Report_Obrazac16(gFirmaGUID, OdDatuma, DoDatuma, ErrMSG)
            End Select


            ' Close runs only on the success path; the Catch uses Abort instead, because a faulted
            ' WCF channel cannot be closed gracefully.
            CloudBudzetSQL.Close()

        Catch ex As Exception
            CloudBudzetSQL.Abort()
            ErrMSG = ex.ToString
            ' A thrown error ends construction here, after the title shows it and before any other label or data is set.
            lblTitle.Text = ErrMSG
            Return
        End Try

        If ErrMSG <> "" Then
            lblTitle.Text = ErrMSG
            Return
        End If

        ' The table is renamed before it is copied, so the copy added to DS_Reports1 carries this
        ' name.
        dtBudzet.Tables(0).TableName = "DTBudzetasi1316"

        ' Clearing first leaves the two copies as the only tables and avoids a duplicate-name
        ' error on Add.
        DS_Reports1.Tables.Clear()
        ' Copy is needed because a DataTable can belong to only one DataSet at a time; adding the
        ' original would throw.
        DS_Reports1.Tables.Add(dtBudzet.Tables(0).Copy)
        DS_Reports1.Tables.Add(dtBudzet.Tables(1).Copy)

        ' Tables(1)'s POM_ columns feed the header; without a row, or where a field is null, the label
        ' stays empty.
        Dim Definicija As DataRow = If(dtBudzet.Tables(1).Rows.Count > 0, dtBudzet.Tables(1).Rows(0), dtBudzet.Tables(1).NewRow)
        lblNadleznoMinistrastvo.Text = NullToPrazno(Definicija("POM_VECINSKIVLASNIK"))
        ' The firm name, city and the three identifiers come from GetFirma rather than from the
        ' service result.
        lblPotrosackaJedinica.Text = GetFirma.FirmaIme
        lblOpcina.Text = GetFirma.GradIme
        lblDjelatnost.Text = NullToPrazno(Definicija("POM_DJELATNOST"))

        lblIdentifikacijski.Text = Kockice(GetFirma.JIB)
        lblOperativni.Text = Kockice(GetFirma.PIB)
        lblSifDjelatnosti.Text = Kockice(GetFirma.Statistika)
        lblFond.Text = NullToPrazno(Definicija("POM_RACUNOVODJA"))
        lblOrganizacijski.Text = NullToPrazno(Definicija("POM_RACUNOVODJAADRESA"))
        lblFunkcionalni.Text = NullToPrazno(Definicija("POM_RACUNOVODJADOZVOLA"))

        lblPeriod.Text = "Period izvještavanja: od " & FormatDateTime(OdDatuma, DateFormat.ShortDate) & " do " & FormatDateTime(DoDatuma, DateFormat.ShortDate) & " godine"

        Select Case Obrazac
            Case "R13"
                ' In VB, + binds tighter than &, so the year is added before concatenation. For
                ' example, a DoDatuma in 2023 gives "FINANSIJSKI PLAN PRIHODA ZA 2024.
                ' (KONSOLIDOVANI)".
                lblTitle.Text = "FINANSIJSKI PLAN PRIHODA ZA " & Year(DoDatuma) + 1 & ". (KONSOLIDOVANI)"
                lblObrazac.Text = "Obrazac 13"
            Case "R14"
                lblTitle.Text = "FINANSIJSKI PLAN RASHODA ZA " & Year(DoDatuma) + 1 & ". (KONSOLIDOVANI)"
                lblObrazac.Text = "Obrazac 14"
            Case "R15"
                lblTitle.Text = "FINANSIJSKI PLAN PRIHODA FEDERALNOG FONDA SOLIDARNOSTI ZA " & Year(DoDatuma) + 1 & "."
                lblObrazac.Text = "Obrazac 15"
            Case "R16"
                lblTitle.Text = "FINANSIJSKI PLAN RASHODA FEDERALNOG FONDA SOLIDARNOSTI ZA " & Year(DoDatuma) + 1 & "."
                lblObrazac.Text = "Obrazac 16"
        End Select

        ' Three column headings are taken from the range. For example, 1 January to 30 September
        ' 2023 gives "Plan 2023.", "Izvršenje 1-9 2023." (months without leading zeros) and "Plan
        ' 2024.".
        lblPlan.Text = "Plan " & Year(DoDatuma) & "."
        lblIzvrsenje.Text = "Izvršenje " & Month(OdDatuma) & "-" & Month(DoDatuma) & " " & Year(DoDatuma) & "."
        lblPlan2.Text = "Plan " & Year(DoDatuma) + 1 & "."

        lblNapomena.Text = Napomena

        ' Without accounts, the konto heading, lbl1 and the konto field are hidden. The ordinal
        ' column's heading, lbl2 and field all move to x 33.33 and widen to 138.54, so the three
        ' stay aligned.
        If saPrikazomKonta = False Then
            lblKonto.Visible = False
            lbl1.Visible = False
            fldKonto.Visible = False

            lblRBR.LocationF = New System.Drawing.PointF(33.33, lblRBR.LocationF.Y)
            lbl2.LocationF = New System.Drawing.PointF(33.33, lbl2.LocationF.Y)
            fldRBR.LocationF = New System.Drawing.PointF(33.33, fldRBR.LocationF.Y)

            lblRBR.SizeF = New System.Drawing.SizeF(138.54, lblRBR.SizeF.Height)
            lbl2.SizeF = New System.Drawing.SizeF(138.54, lbl2.SizeF.Height)
            fldRBR.SizeF = New System.Drawing.SizeF(138.54, fldRBR.SizeF.Height)

            ' The headings lbl2 to lbl7 are renumbered 1 to 6, and the index heading names columns
            ' 5 and 3 of that new numbering.
            lbl2.Text = "1"
            lbl3.Text = "2"
            lbl4.Text = "3"
            lbl5.Text = "4"
            lbl6.Text = "5"
            lbl7.Text = "6"

            lblIndex.Text = "Index" & vbNewLine & "5/3"

        End If

    End Sub

    ''' <summary>
    ''' The = 0 test converts the field text to a number. Zero is shown as " - ". A negative value
    ''' is shown as its absolute value in parentheses, with no decimals and grouping from the
    ''' regional settings: for example, -1234.6 becomes "(1,235)". Positive values are left
    ''' unchanged.
    ''' </summary>
    Private Sub fldRBR_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldRBR.BeforePrint
        Try
            ' A conversion error jumps to that field's empty Catch and leaves only that field
            ' unformatted; the other fields and the fonts are still set.
            If fldPlan.Text = 0 Then
                fldPlan.Text = " - "
            ElseIf CDec(fldPlan.Text) < 0 Then
                fldPlan.Text = "(" & FormatNumber(-CDec(fldPlan.Text), 0) & ")"
            End If
        Catch ex As Exception
        End Try
        Try

            If fldIzvrsenje.Text = 0 Then
                fldIzvrsenje.Text = " - "
            ElseIf CDec(fldIzvrsenje.Text) < 0 Then
                fldIzvrsenje.Text = "(" & FormatNumber(-CDec(fldIzvrsenje.Text), 0) & ")"
            End If
        Catch ex As Exception
        End Try
        Try



            If fldPlan2.Text = 0 Then
                fldPlan2.Text = " - "
            ElseIf CDec(fldPlan2.Text) < 0 Then
                fldPlan2.Text = "(" & FormatNumber(-CDec(fldPlan2.Text), 0) & ")"
            End If
        Catch ex As Exception
        End Try
        ' fldIndeks follows the same zero and negative rules as the three amount fields.
        Try

            If fldIndeks.Text = 0 Then
                fldIndeks.Text = " - "
            ElseIf CDec(fldIndeks.Text) < 0 Then
                fldIndeks.Text = "(" & FormatNumber(-CDec(fldIndeks.Text), 0) & ")"
            End If
        Catch ex As Exception
        End Try
        ' Only the exact text "1" makes the row bold. Every branch sets all seven fonts, so a bold
        ' row cannot carry its style over to the next printed row.
        Try

            If fldBolde.Text = "1" Then
                fldKonto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPlan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldIzvrsenje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPlan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldIndeks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            Else
                fldKonto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPozicija.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPlan.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldIzvrsenje.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldPlan2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
                fldIndeks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
