' Builds the TKV ledger report for one warehouse and date range from data returned by the CloudRM
' service. The constructor fetches the data, copies its RobnoTablica table into the report's bound
' dataset, then fills headers and captions from the warehouse record and localized strings. The
' isVPC flag it sets decides the caption wording. At print time, the two BeforePrint handlers
' compute the closing balances from the report's summary totals.
Imports DevExpress.XtraReports.UI

Public Class TKVReport
    ''' <summary>
    ''' Set only in the constructor, when the cached warehouse row has SKL_VPC = 1; stays False if
    ''' the warehouse is missing from the cache.
    ''' </summary>
    Dim isVPC As Boolean = False


    Sub New(ByVal Sklad As Short, _
                ByVal OdDat As Date, _
                ByVal DoDat As Date, _
                ByVal DnevnaObrada As Int16, _
                ByVal BezVirtNivelacije As Boolean)

        InitializeComponent()


        Dim ds5 As New DataSet("Izvjestaji1")
        Dim eraSQL As New CloudRM.CloudRMClient

        Dim ERAmessage As String = String.Empty
        eraSQL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        eraSQL.ClientCredentials.UserName.Password = gAutoLoginPassword
        eraSQL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        Try
            ds5 = eraSQL.Report_TKV(gFirmaGUID, gLanguage, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivelacije, ERAmessage)
            eraSQL.Close()
            ' A non-empty service message means no usable data: the warning is shown and the
            ' constructor returns with the report unbound.
            If Not String.IsNullOrEmpty(ERAmessage) Then
                WarningMessage(ERAmessage)
                Exit Sub
            End If

        Catch ex As Exception
            ' Abort rather than Close, because a faulted WCF channel throws when closed
            ' gracefully.
            eraSQL.Abort()
            GlobalServiceMessage("TKVReport", ex.ToString)
            Exit Sub
        End Try

        RmIzvjestaji1.Tables.Clear()
        ' A copy is added because a DataTable already owned by ds5 cannot be added to a second
        ' DataSet; the copy also survives disposing ds5.
        RmIzvjestaji1.Tables.Add(ds5.Tables("RobnoTablica").Copy)
        ds5.Dispose()

        Dim objSklad As classSklad
        objSklad = New classSklad(Sklad)

        FixedResursi()

        ' Zero selects the TKV form heading; any other value titles the report as wholesale in/out
        ' and blanks the form label.
        If DnevnaObrada = 0 Then
            txtTitle.Text = LR(2131, -1)
            lblObrazac.Text = "OBRAZAC TKV"
        Else
            txtTitle.Text = "Ulaz i Izlaz u Veleprodaji"
            lblObrazac.Text = ""
        End If

        Dim r As DataRow
        ' Rows.Find needs a primary key on the cached table and returns Nothing for an unknown
        ' warehouse, which falls to the NC captions below.
        r = classSklad.cacheSklad.Rows.Find(Sklad)
        If Not r Is Nothing Then
            If r("SKL_VPC") = 1 Then
                isVPC = True
                lblVodi.Text = "Skladište se vodi po veleprodajnim cijenama (VPC)"
                lblVPV2.Text = LR(1209, -1) & " (Bruto)"
                lblSaldoVPV.Text = LR(485, -1) & " " & LR(1209, -1) & " (Bruto)"
                lblNivelacijaNapomena.Text = ""
            Else
                lblVodi.Text = "Skladište se vodi po nabavnim cijenama (NC)"
                lblVPV2.Text = LR(1209, -1)
                lblSaldoVPV.Text = LR(485, -1) & " " & LR(1209, -1)
                ' For NC warehouses the note keeps its designer text unless virtual levelling is
                ' excluded.
                If BezVirtNivelacije Then lblNivelacijaNapomena.Text = ""
            End If
        Else
            lblVodi.Text = "Skladište se vodi po nabavnim cijenama (NC)"
            lblVPV2.Text = LR(1209, -1)
            lblSaldoVPV.Text = LR(485, -1) & " " & LR(1209, -1)
        End If

        lblNetoPrincip.Text = ""

        lblFirma1.Text = objSklad.NazivSkladista
        lblFirma2.Text = objSklad.SKH_JIB
        lblFirma3.Text = objSklad.SKH_Adresa
        lblFirma4.Text = objSklad.SKH_ZIP & " " & objSklad.SKH_GradIme
        lblFirma5.Text = objSklad.SKH_Telefon

        lblSkladiste.Text = LR(1040, -1) & ": " & CStr(Sklad) & " - " & objSklad.NazivSkladista

        lblRBR.Text = LR(481, -1)
        lblDatum.Text = LR(261, -1)
        lblOpis.Text = LR(337, -1)
        lblZaduzenje.Text = LR(2137, -1).ToUpper
        lblNV.Text = LR(741, -1)
        lblVPV.Text = LR(1209, -1)
        lblRazduzenje.Text = LR(2138, -1).ToUpper
        lblNV2.Text = LR(741, -1)
        lblPopust.Text = LR(1077, -1)
        lblUkupno.Text = LR(557, -1)
        lblOvastena.Text = LR(2238, -1)
        lblSaldoNV.Text = LR(485, -1) & " " & LR(741, -1)
        ' This runs after the warehouse branch and keeps the gross caption for wholesale warehouses.
        If Not isVPC Then lblSaldoVPV.Text = LR(485, -1) & " " & LR(1209, -1)

        lblDatumMjesto.Text = GetFirma.GradIme & ", " & FormatDateTime(Now(), DateFormat.ShortDate)

        objSklad.Dispose()

    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now()
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

    Private Sub fldSaldoNV_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldSaldoNV.BeforePrint

        ' Summary results are read at print time, after the totals are accumulated;
        ' Convert.ToDecimal turns a Nothing result into 0.
        Dim sZaduzenjeNV As Decimal = Convert.ToDecimal(fldZaduzenjeNV.Summary.GetResult())
        Dim sRazduzenjeNV As Decimal = Convert.ToDecimal(fldRazduzenjeNV.Summary.GetResult())
        ' Balance is charges minus discharges, for example 1,000.00 - 750.50 gives 249.50,
        ' formatted to two decimals.
        fldSaldoNV.Text = FormatNumber(CDec(sZaduzenjeNV - sRazduzenjeNV), 2)

    End Sub

    Private Sub fldSaldoVPV_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles fldSaldoVPV.BeforePrint

        Dim sZaduzenjeVPV As Decimal = Convert.ToDecimal(fldZaduzenjeVPV.Summary.GetResult())
        Dim sRazduzenjeVPV As Decimal = Convert.ToDecimal(fldRazduzenjeVPV.Summary.GetResult())
        Dim sPopust As Decimal = Convert.ToDecimal(fldPopust.Summary.GetResult())

        If Not isVPC Then
            sPopust = 0.0
        Else
            sPopust = 0.0
        End If
        ' Same pattern for the price-value column: charged minus discharged value plus sPopust as
        ' set just above.
        fldSaldoVPV.Text = FormatNumber(CDec(sZaduzenjeVPV - sRazduzenjeVPV + sPopust), 2)


    End Sub

End Class
