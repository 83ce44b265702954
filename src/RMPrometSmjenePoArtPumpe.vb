' Builds a shift turnover report for one warehouse from a dataset returned by the CloudRMServisi3
' service. The constructor picks the query by date range or by shift range, then fills the
' localized titles and column captions and binds the report to the PrometSmjeneDT table. It
' formats quantities with gK decimals and builds a fixed-width tax recap from the Porezi table.
' The hourglass is shown for the whole load and cleared on every exit path.
Imports DevExpress.XtraReports.UI

Public Class RMPrometSmjenePoArtPumpe

    Sub New(ByVal ZaSkladiste As Short, ByVal NazivSkladista As String, ByVal PoDatumima As Boolean, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer,
            ByVal OdDatuma As DateTime, ByVal DoDatuma As DateTime, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte)

        ' Ovaj poziv je zahtijevan od strane dizajnera.
        InitializeComponent()
        ' Dodajte sve prilagodene inicijalizacije poslije poziva InitializeComponent().
        SetHourGlass(True)
        Dim ds As New DataSet


        Dim RMServis = New CloudRMServisi3.CloudRMServisi3Client

        RMServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        RMServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        ' Close runs only on success. Both catch blocks abort the client, clear the hourglass and
        ' return before any captions or data binding, so a failed call leaves the report unbound.
        Try

            ' PoDatumima chooses between the date pair and the shift pair, and the other pair is
            ' not used. Both calls pass the same DnevnaObrada, SamoSaKase and isGorivo flags.
            If PoDatumima Then
                ds = RMServis.PrometSmjene_PoDatumuReportPumpe(gFirmaGUID, ZaSkladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo)
                txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608), FormatDateTime(OdDatuma, DateFormat.ShortDate), LR(609), FormatDateTime(DoDatuma, DateFormat.ShortDate))
            Else
                ds = RMServis.PrometSmjene_PoSmjeniReportPumpe(gFirmaGUID, ZaSkladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo)
                txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(1869), OdSmjene, LR(609), DoSmjene)
            End If
            ' An isGorivo of 0 gives the fuel label, and any other value gives the shop label.
            If isGorivo = 0 Then
                lblSubTitle3.Text = "(GORIVO)"
            Else
                lblSubTitle3.Text = "(OSTALO-PRODAVNICA)"
            End If

            RMServis.Close()

        Catch ex As System.Net.WebException

            GlobalWebServiceMessage()
            RMServis.Abort()
            SetHourGlass(False)

            Return

        Catch ex As System.Exception

            GlobalServiceMessage("RMPrometSmjenePoArtPumpe", ex.ToString())
            ex.ToString()
            RMServis.Abort()
            SetHourGlass(False)

            Return

        End Try

        txtTitle.Text = LR(1867)
        lblSubTitle2.Text = LR(1041) + ": " + NazivSkladista

        lblSifra.Text = LR(181)
        lblNaziv.Text = LR(1118)
        lblKolicina.Text = LR(929)
        lblCijena.Text = LR(922)
        lblPopust.Text = LR(1077)
        lblIznos.Text = LR(709)

        lblTotal.Text = LR(557)

        FixedResursi()

        ' The report binds to a copy of the table, so the binding does not depend on ds, which is
        ' disposed at the end.
        Me.DataSource = ds.Tables("PrometSmjeneDT").Copy()
        Me.DataMember = "PrometSmjeneDT"

        ' With gK = 3 the format becomes "{0:n3}", so 12.5 prints as 12.500. This assumes the
        ' label has at least one data binding.
        DirectCast(fldKolicina, XRLabel).DataBindings(0).FormatString = "{0:n" & gK & "}"

        Dim XrSummary2 As New XRSummary()
        XrSummary2.FormatString = "{0:n" & gK & "}"
        XrSummary2.IgnoreNullValues = True
        ' Group running makes the sum restart for each report group.
        XrSummary2.Running = SummaryRunning.Group

        fldKolicinaSum.Summary = XrSummary2

        Dim Rekapitulacija2 As String = ""
        Dim Rekapitulacija As String = "Rekapitulacija načina plaćanja" & vbCrLf

        Rekapitulacija2 = ""

        Rekapitulacija = ""

        'Porezi

        Rekapitulacija = "Rekapitulacija poreza" & vbCrLf

        Rekapitulacija += "Stopa     %        Osnovica        PDV" & vbCrLf

        ' Each tax row becomes one line. The tariff is left unpadded, then the rate is
        ' right-aligned to 10, the base to 16 and the tax to 11 characters, so a rate of "17" gets
        ' eight leading spaces.
        For i As Integer = 0 To ds.Tables("Porezi").Rows.Count() - 1
            Rekapitulacija2 = ds.Tables("Porezi").Rows(i).Item("RMS_TARIFA")
            Rekapitulacija += Rekapitulacija2
            Rekapitulacija2 = ds.Tables("Porezi").Rows(i).Item("RMS_POREZPOS")
            Rekapitulacija += Rekapitulacija2.PadLeft(10)
            Rekapitulacija2 = ds.Tables("Porezi").Rows(i).Item("Osnovica")
            Rekapitulacija += Rekapitulacija2.PadLeft(16)
            Rekapitulacija2 = ds.Tables("Porezi").Rows(i).Item("Porez")
            Rekapitulacija += Rekapitulacija2.PadLeft(11) & vbCrLf
        Next

        lblRekapitulacijaPoreza.Text = Rekapitulacija


        ds.Dispose()

        SetHourGlass(False)

    End Sub

    ''' <summary>
    ''' The user line shows the first name and the surname initial. The current date and time are
    ''' appended only when the firm's DatumNaDokumentima is set.
    ''' </summary>
    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = String.Format("{0} {1}. {2}", GetUser.Ime, Strings.Left(GetUser.Prezime, 1), Now())
        Else
            txtUser.Text = String.Format("{0} {1}. ", GetUser.Ime, Strings.Left(GetUser.Prezime, 1))
        End If

    End Sub


End Class
