' Builds a report from data fetched through a remote service client and fills its header labels
' with an identity, a period and the submission date. The constructor logs in with the stored
' global credentials and requests the data. It chooses between company data and the returned unit
' columns by ENTITET, then sets the label bindings and running counts. Only when no error text was
' set does it replace the report's dataset tables with a copy of the first returned table.
Partial Public Class PLSpecifikacijaRSGlavnaReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents lbl713113 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl712199 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtOvlastena As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBrojLica As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtBrojZaposlenih As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txt713113 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txt712199 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel202 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel201 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtU4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents txtDL5 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' InitializeComponent must run first, because every label this constructor writes to is
    ''' created there.
    ''' </summary>
    Public Sub New(ReportName As String, PLZID As Integer, MJESEC As Short, GODINA As Short, ENTITET As Short, Niz As String, Optional isZbirno As Boolean = False, Optional ObrJed As String = "")
        InitializeComponent()

        Dim BrojLica As Integer = 0
        Dim strError As String = String.Empty
        Dim plate As New DataSet("PlateDataSet1")

        'preuzmi iz clouda podatke
        Dim plateClient As New SolreRel.SolreRelClient
        plateClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        plateClient.ClientCredentials.UserName.Password = gAutoLoginPassword

        'podesi potrebnu lokaciju web servisa
        plateClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Dim lozinka As String = ""
        Dim lozinkaZaIzvozEnkriptirana As String = ""
        If NullToPrazno(Niz) <> "" Then
            lozinka = EncryptString(Niz, lozinkaZaIzvozEnkriptirana)
            lozinka = lozinkaZaIzvozEnkriptirana & lozinka
        End If

        ' A blank unit code and "0" are treated alike: both are sent to the service as "%".
        If ObrJed = "0" Or ObrJed = "" Then ObrJed = "%"

        ' A thrown exception and an error reported by the service both end up in strError, so the
        ' check further down handles them the same way. Abort, not Close, releases the client
        ' after a failure.
        Try
            plate = plateClient.SpecifikacijaRS_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, isZbirno, ObrJed, strError)
            plateClient.Close()
        Catch ex As Exception
            strError = ex.Message
            plateClient.Abort()
        End Try

        ' With ENTITET 0, the header always shows company data, and the two amount labels are
        ' renamed and bound to the ZO and ZN columns of RS_DL1.
        If ENTITET = 0 Then
            txtJIB.Text = Kockice(GetFirma.JIB)
            txtNaziv.Text = GetFirma.FirmaIme
            txtAdresa.Text = GetFirma.Adresa
            txtTel.Text = "5. Telefon: " & GetFirma.Tel
            txtEmail.Text = "6. Email: " & GetFirma.Email

            lbl712199.Text = "712149"
            lbl713113.Text = "712159"

            txt712199.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.ZO")})
            txt713113.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.ZN")})
        Else
            ' Any other ENTITET reads the OJ_ columns from the first returned row. If there is no
            ' table or no row, the Catch falls back to the same company data used for ENTITET 0.
            Try
                txtJIB.Text = Kockice(NullToPrazno(plate.Tables(0).Rows(0)("OJ_JIB")))
                txtNaziv.Text = NullToPrazno(plate.Tables(0).Rows(0)("OJ_NAZIV"))
                txtAdresa.Text = NullToPrazno(plate.Tables(0).Rows(0)("OJ_ADRESA"))
                txtTel.Text = "5. Telefon: "
                txtEmail.Text = "6. Email: "
            Catch
                txtJIB.Text = Kockice(GetFirma.JIB)
                txtNaziv.Text = GetFirma.FirmaIme
                txtAdresa.Text = GetFirma.Adresa
                txtTel.Text = "5. Telefon: " & GetFirma.Tel
                txtEmail.Text = "6. Email: " & GetFirma.Email
            End Try
        End If

        ' This zero shows only until the Count summary below replaces it when the report prints.
        txtBrojLica.Text = BrojLica
        txtBrojZaposlenih.Text = BrojLica
        ' Both counts are the paid persons (RS_DL1 rows) of each municipality's form, the OPCINA
        ' group, counted as the group prints.
        For Each broj In {txtBrojLica, txtBrojZaposlenih}
            broj.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RS_DL1.RBR")})
            broj.Summary = New DevExpress.XtraReports.UI.XRSummary With {.Running = DevExpress.XtraReports.UI.SummaryRunning.Group, .Func = DevExpress.XtraReports.UI.SummaryFunc.Count}
        Next
        txtOvlastena.Text = GetFirma.Direktor
        Dim mjStr, danStr As String
        ' For example, MJESEC 803 gives "3", which is padded to "03", so the period start becomes
        ' "0103" with no year attached.
        mjStr = MJESEC - 800
        danStr = "01"
        If mjStr.Length = 1 Then mjStr = "0" & mjStr
        txtPeriodOD.Text = Kockice(danStr & mjStr)
        txtIsplataOD.Text = txtPeriodOD.Text
        ' The month 3 from that example has 31 days, so the period end becomes "3103" followed by
        ' GODINA. For February, the day count depends on whether GODINA is a leap year.
        danStr = DateTime.DaysInMonth(GODINA, MJESEC - 800)
        If danStr.Length = 1 Then danStr = "0" & danStr
        txtPeriodDO.Text = Kockice(danStr & mjStr & GODINA.ToString)
        txtIsplataDO.Text = txtPeriodDO.Text
        ' The submission date is today's day and month, each padded to two digits, followed by the
        ' four-digit year.
        danStr = DateAndTime.Day(Now)
        If danStr.Length = 1 Then danStr = "0" & danStr
        mjStr = Month(Now)
        If mjStr.Length = 1 Then mjStr = "0" & mjStr
        txtDatumPodnosenja.Text = Kockice(danStr & mjStr & Now.Year.ToString)

        ' On any error text, the message is shown and placed in the title. Exit Sub then leaves
        ' the report's dataset as designed and skips FixedResursi.
        If strError <> "" Then
            WarningMessage(strError)
            txtTitle.Text = strError
            Exit Sub
        Else
            Me.PlateDataSet1.Tables.Clear()
            ' The table is copied because a DataTable can belong to only one DataSet, and the one
            ' returned from the service still belongs to plate.
            PlateDataSet1.Tables.Add(plate.Tables(0).Copy())
        End If

        FixedResursi()
    End Sub

    Private Sub FixedResursi()

    End Sub
End Class
