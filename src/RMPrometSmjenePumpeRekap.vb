' Fills a report for one warehouse with data fetched from a remote service, selected either by a
' date range or by a range of shift numbers. All the work happens in the constructor. It sets up
' the client, calls one of two service methods, puts the first returned table into the report's
' data source, and builds a plain-text payment-method recap from the "NP" and "NPTotal" tables.
' The hourglass cursor is turned on at the start and turned off on each exit path.
Imports System
Imports System.Data
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms

Public Class RMPrometSmjenePumpeRekap
    Public Sub New(ByVal ZaSkladiste As Int16, _
                   ByVal NazivSkladista As String, _
                   ByVal VrstaSkladista As Int16, _
                   ByVal PoDatumima As Boolean, _
                   ByVal OdSmjene As Integer, _
                   ByVal DoSmjene As Integer, _
                   ByVal OdDatuma As Date, _
                   ByVal DoDatuma As Date, _
                   ByVal DnevnaObrada As Byte, _
                   ByVal SamoSaKase As Byte)

        MyBase.New()
        InitializeComponent()

        'mijenja kursor
        SetHourGlass(True)

        Dim DataSetPodaci As New DataSet

        Dim RM As New CloudRMServisi3.CloudRMServisi3Client
        RM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials and endpoint are set before any service call is made.
        RM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi3"))

        Try
            ' PoDatumima picks the service method and the subtitle format; the unused pair of
            ' range arguments is ignored.
            If PoDatumima Then
                DataSetPodaci = RM.PrometSmjene_PoDatumuPumpeRekap(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase)
                txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(608, -1), FormatDateTime(OdDatuma, DateFormat.ShortDate), _
                                                                      LR(609, -1), FormatDateTime(DoDatuma, DateFormat.ShortDate))
            Else
                DataSetPodaci = RM.PrometSmjene_PoSmjeniPumpeRekap(gFirmaGUID, ZaSkladiste, VrstaSkladista, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase)
                txtSubTitle.Text = String.Format("{0}:{1}  {2}:{3}", LR(1869, -1), OdSmjene, LR(609, -1), DoSmjene)
            End If
            RM.Close()
        Catch WebEx As System.Net.WebException
            ' On failure the client is aborted rather than closed, the cursor is restored, and the
            ' constructor returns with the report left unfilled.
            RM.Abort()
            GlobalWebServiceMessage()
            SetHourGlass(False)
            Exit Sub
        Catch Ex As Exception
            RM.Abort()
            GlobalServiceMessage("RMPrometSmjenePumpeRekap", Ex.ToString)
            Ex.ToString()
            SetHourGlass(False)
            Exit Sub
        End Try

        txtTitle.Text = LR(1867, -1)
        lblSubTitle2.Text = LR(1041, -1) & ": " & NazivSkladista

        lblTarifa.Text = LR(200, -1)
        lblPorezPos.Text = LR(828, -1)
        lblOsnovica.Text = LR(816, -1)
        lblPorez.Text = LR(1970, -1)

        FixedResursi()

        Try
            ' punim odmah podacima
            Me.RmIzvjestaji1.Tables.Clear()
            ' The tables are cleared first so the report holds only this table; because it is a
            ' copy, disposing DataSetPodaci later does not remove it.
            Me.RmIzvjestaji1.Tables.Add(DataSetPodaci.Tables(0).Copy)
        Catch ex As Exception
            ex.ToString()
        End Try

        Dim kupac$ = ""
        Dim SviJeziNP$ = "Rekapitulacija načina plaćanja" & vbCrLf
        ' Tracks the last KASA seen so a "Kasa:" header is written only when the value changes;
        ' starting at "-1" makes the first row start a group unless its KASA is "-1".
        Dim pom$ = "-1"
        Dim DtvNP As DataView
        DtvNP = New DataView(DataSetPodaci.Tables("NP"))
        DtvNP.Sort = "KASA"
        ' Rows are sorted by KASA so each cash register's rows sit together, with a blank line
        ' before every header except the first.
        For i As Integer = 0 To DtvNP.Count - 1
            If pom <> DtvNP(i)("KASA") Then
                pom = DtvNP(i)("KASA")
                If i = 0 Then
                    kupac = "Kasa: " & pom & vbCrLf
                Else
                    kupac = vbCrLf & "Kasa: " & pom & vbCrLf
                End If
                SviJeziNP = SviJeziNP & kupac
            End If

            ' Each line is the label plus a colon padded to 20 characters, then the amount with
            ' two decimals right-aligned in 24; for example, POLJE2 1234.5 is shown as "1,234.50"
            ' under a culture with comma grouping.
            kupac = DtvNP(i)("POLJE1") & ":"
            SviJeziNP = SviJeziNP & kupac.PadRight(20)

            kupac = FormatNumber(NullToNula(DtvNP(i)("POLJE2")), 2)
            SviJeziNP = SviJeziNP & kupac.PadLeft(24) & vbCrLf
        Next
        DtvNP.Dispose()
        ' Total
        SviJeziNP = SviJeziNP & vbCrLf & "--------------------------------------------" & vbCrLf
        SviJeziNP = SviJeziNP & "U K U P N O " & vbCrLf

        ' Totals use the same column layout but are not grouped by register.
        For i As Integer = 0 To DataSetPodaci.Tables("NPTotal").Rows.Count - 1
            kupac = DataSetPodaci.Tables("NPTotal").Rows(i)("POLJE1") & ":"
            SviJeziNP = SviJeziNP & kupac.PadRight(20)

            kupac = FormatNumber(NullToNula(DataSetPodaci.Tables("NPTotal").Rows(i)("POLJE2")), 2)
            SviJeziNP = SviJeziNP & kupac.PadLeft(24) & vbCrLf
        Next
        lblNacinPlacanja.Text = SviJeziNP

        DataSetPodaci.Dispose()

        SetHourGlass(False)
    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        'Prepare
        If GetFirma.DatumNaDokumentima Then
            ' DatumNaDokumentima decides whether the current date and time follow the first name
            ' and surname initial.
            txtUser.Text = String.Format("{0} {1}. {2}", GetUser.Ime, Strings.Left(GetUser.Prezime, 1), Now)
        Else
            txtUser.Text = String.Format("{0} {1}. ", GetUser.Ime, Strings.Left(GetUser.Prezime, 1))
        End If
    End Sub

End Class
