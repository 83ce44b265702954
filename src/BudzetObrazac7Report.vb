' Builds a budget report of outstanding obligations for one form code and date range, using data
' fetched from the CloudBudzet web service. The constructor calls the service and copies the first
' returned table into the report's dataset. It fills the header labels from the second table and
' from GetFirma. If there is error text, it shows that text in the title and stops. The
' BeforePrint handler then runs for each printed row and reformats that row's amount cells and
' fonts.
Imports DevExpress.XtraReports.UI

Public Class BudzetObrazac7Report

    Public Sub New(Obrazac As String, OdDatuma As DateTime, DoDatuma As DateTime)

        ' Poziv je obavezan Designeru.
        InitializeComponent()

        Dim DT_Report As New DataSet
        Dim DTBudzetasi01 As New DataTable("DTBudzetasi01")
        ' Err is passed to the service call and also receives any exception text. A non-empty
        ' value after the Try stops the constructor.
        Dim Err As String = String.Empty

        ' Credentials and endpoint address must be set on the client before its first call. They
        ' come from the global auto-login values and the URI looked up for "CloudBudzet".
        Dim srv As CloudBudzet.CloudBudzetClient = New CloudBudzet.CloudBudzetClient()
        srv.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        srv.ClientCredentials.UserName.Password = gAutoLoginPassword
        srv.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudBudzet"))

        Try
            Select Case Obrazac
                Case "7"
                    DT_Report = srv.Budzet_Report_Obrazac7(gFirmaGUID, OdDatuma, DoDatuma, Err)

            End Select

            ' Close is used on success. The Catch uses Abort instead, because Close on a faulted
            ' WCF channel can itself throw.
            srv.Close()

        Catch ex As Exception
            Err = ex.ToString
            srv.Abort()
        End Try

        ' With an error, only the title changes. The dataset and all other labels keep their
        ' designer values.
        If Err <> "" Then
            lblTitle.Text = Err

            Exit Sub
        End If

        ' The bindings and DataMember expect the name "DTBudzetasi07". Tables(1) holds the header
        ' fields; without a row, or where a field is null, the label stays empty.
        DT_Report.Tables(0).TableName = "DTBudzetasi07"
        DT_Report.Tables(1).TableName = "Definicija"

        ' The table is added as a Copy because an ADO.NET DataTable can belong to only one
        ' DataSet. Adding the original, which still belongs to DT_Report, would throw.
        DS_Reports1.Tables.Clear()

        DS_Reports1.Tables.Add(DT_Report.Tables(0).Copy)

        ' NewRow returns a detached row that is never added to the table. Its columns can still be
        ' read by name.
        Dim Definicija As DataRow = If(DT_Report.Tables(1).Rows.Count > 0, DT_Report.Tables(1).Rows(0), DT_Report.Tables(1).NewRow)
        lblNadleznoMinistrastvo.Text = NullToPrazno(Definicija("POM_VECINSKIVLASNIK"))
        ' Company name and city come from GetFirma, not from the service tables.
        lblPotrosackaJedinica.Text = GetFirma.FirmaIme
        lblOpcina.Text = GetFirma.GradIme
        lblDjelatnost.Text = NullToPrazno(Definicija("POM_DJELATNOST"))

        lblIdentifikacijski.Text = Kockice(GetFirma.JIB)
        lblOperativni.Text = Kockice(GetFirma.PIB)
        lblSifDjelatnosti.Text = Kockice(GetFirma.Statistika)

        lblFond.Text = NullToPrazno(Definicija("POM_RACUNOVODJA"))
        lblOrganizacijski.Text = NullToPrazno(Definicija("POM_RACUNOVODJAADRESA"))
        lblFunkcionalni.Text = NullToPrazno(Definicija("POM_RACUNOVODJADOZVOLA"))

        ' ShortDate follows the current culture's date pattern.
        lblPeriod.Text = "Period izvještavanja: od " + FormatDateTime(OdDatuma, DateFormat.ShortDate) + " do " + FormatDateTime(DoDatuma, DateFormat.ShortDate) + " godine"

        Select Case Obrazac
            Case "7"
                lblTitle.Text = "Registar neizmirenih obaveza"
                lblObrazac.Text = "Obrazac 7."
        End Select

    End Sub


    ''' <summary>
    ''' The same controls print every detail row, so this handler rewrites the sibling cells of
    ''' fldRBR's row each time the row prints.
    ''' </summary>
    Private Sub fldRBR_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles fldRBR.BeforePrint
        Try
            ' The bound text has already been through the "{0:n0}" format, so each value is
            ' converted back from text here. Zero prints as " - " and a negative prints in
            ' brackets without a sign, e.g. -1234 becomes "(1,234)". If a value does not convert,
            ' the empty Catch leaves the remaining values as bound.
            If fldPoc.Text = 0 Then
                fldPoc.Text = " - "
            ElseIf CDec(fldPoc.Text) < 0 Then
                fldPoc.Text = "(" + FormatNumber(-CDec(fldPoc.Text), 0) + ")"
            End If


            If fldKraj.Text = 0 Then
                fldKraj.Text = " - "
            ElseIf CDec(fldKraj.Text) < 0 Then
                fldKraj.Text = "(" + FormatNumber(-CDec(fldKraj.Text), 0) + ")"
            End If


            If fldPromjene.Text = 0 Then
                fldPromjene.Text = " - "
            ElseIf CDec(fldPromjene.Text) < 0 Then
                fldPromjene.Text = "(" + FormatNumber(-CDec(fldPromjene.Text), 0) + ")"
            End If
        Catch ex As Exception
        End Try

        ' The separate Try lets the font switch run even when the number conversion above fails
        ' part way.
        Try


            ' A fldBolde value of "1" bolds all five cells. Any other value, including empty,
            ' resets them to regular. The reset is needed because a bold font set for one row
            ' would otherwise stay on every later row.
            If fldBolde.Text = "1" Then

                fldPozicija.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldPoc.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldKraj.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))
                fldPromjene.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(238, Byte))

            Else

                fldPozicija.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPoc.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldKraj.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldRBR.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))
                fldPromjene.Font = New Drawing.Font("Tahoma", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(238, Byte))

            End If

        Catch ex As Exception
        End Try
    End Sub


End Class
