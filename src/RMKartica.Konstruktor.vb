' Builds a report for one item code in one warehouse entirely inside its constructor. It fetches
' the dataset from the CloudRM web service and hides cost and margin values from users without the
' Profit right. It then copies the "RobnoTablica" table into the report's own data source. Finally
' it fills the header, localized column captions and current price fields from the price-list
' object built for the same code and warehouse. That object is disposed on each early return and
' at the end.
Partial Public Class RMKartica
    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim decUlaz As Decimal = 0
    Dim decIzlaz As Decimal = 0
    Dim decUlazNV As Decimal = 0
    Dim decIzlazNV As Decimal = 0

    ''' <summary>
    ''' Everything happens here. If the service call throws or returns an error, the constructor
    ''' returns before the data source and captions are filled, so the report keeps only its
    ''' designer defaults.
    ''' </summary>
    Public Sub New(Sifra As String, Skladiste As Short, WithDnevna As Boolean, Datum As Date, myVS As Short)
        Dim i As Integer

        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        Dim WS As New CloudRM.CloudRMClient
        Dim sError As String = String.Empty
        WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        ' Created before the service call so every exit path has one object to dispose; it also
        ' supplies the name, unit, tariff number and prices used below.
        Dim objCjenovnik As New classCjenovnik(Sifra, CStr(Skladiste), myVS)

        Try
            ds = WS.Report_KarticaRM(gFirmaGUID, Sifra, Skladiste, WithDnevna, gLanguage, Datum, sError)
            WS.Close()

            ' The service signals failure through a non-empty sError rather than an exception; the
            ' user sees a warning and nothing is bound.
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                objCjenovnik.Dispose()
                Exit Sub
            End If

        Catch ex As Exception
            ' Abort rather than Close, because Close on a faulted channel can itself throw.
            WS.Abort()
            GlobalServiceMessage("RMKartica", ex.ToString)
            objCjenovnik.Dispose()
            Exit Sub
        End Try

        ' Without the Profit right, the six cost and margin columns of the first table are zeroed
        ' before the copy, so those values print as zero.
        If GetUser.UserRights(gFirmaGUID).Profit = 0 Then
            ' Setraj zapise
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ds.Tables(0).Rows(i)("RMS_NC") = Decimal.Zero
                ds.Tables(0).Rows(i)("RMS_MARZA") = Decimal.Zero
                ds.Tables(0).Rows(i)("RMS_ULAZNV") = Decimal.Zero
                ds.Tables(0).Rows(i)("RMS_IZLAZNV") = Decimal.Zero
                ds.Tables(0).Rows(i)("RMS_ULAZMARZAV") = Decimal.Zero
                ds.Tables(0).Rows(i)("RMS_IZLAZMARZAV") = Decimal.Zero
            Next
        End If

        RmIzvjestaji1.Tables.Clear()
        ' Copy gives the report its own table, which lets the dataset be disposed on the next line
        ' without emptying the report.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy())

        ds.Dispose()

        FixedResursi()

        'Definisanje header-a...
        txtTitle.Text = LR(1696).ToUpper
        txtSubTitle.Text = Sifra + " - " + objCjenovnik.Naziv + " (" + objCjenovnik.JM + ")   " + LR(200) + ":" + objCjenovnik.TAR_BROJ
        If ImaLicencuLomPoslova() Then txtSubTitle.Text += " [" + objCjenovnik.ART_ZAMJENSKI + "]"
        ' Rows.Find looks up the warehouse by the primary key of the cached table.
        txtSubTitle2.Text = LR(1040, -1) + ":" + CStr(Skladiste) + " - " & classSklad.cacheSklad.Rows.Find(Skladiste)("SKL_NAZIV")

        'Etikete...
        lblValuta.Text = GetFirma.DomVal

        lblRBR.Text = LR(481)
        lblDokument.Text = LR(451).ToUpper
        lblVDNaziv.Text = LR(410)
        lblDok.Text = LR(444)
        lblDatDok.Text = LR(261)
        lblVN.Text = LR(450)
        lblNalog.Text = LR(489)
        lblPopust.Text = LR(1077, -1).ToUpper
        lblPopustPosto.Text = "%"
        lblPopustIznos.Text = LR(1077)
        lblJedinicno.Text = LR(2305, -1).ToUpper
        lblNC.Text = LR(1081)
        lblMarza.Text = LR(1035)
        lblVPC.Text = LR(1215)
        lblPorez.Text = LR(823)
        lblMPC.Text = LR(1216)

        lblUlaz.Text = LR(209).ToUpper
        lblKol.Text = LR(929)
        lblNV.Text = LR(741)
        lblMV.Text = LR(1035)
        lblVPV.Text = LR(1209)
        lblPorezV.Text = LR(823)
        lblMPV.Text = LR(1210)

        lblIzlaz.Text = LR(56).ToUpper
        lblKol2.Text = LR(929)
        lblNV2.Text = LR(741)
        lblMV2.Text = LR(1035)
        lblVPV2.Text = LR(1209)
        lblPorezV2.Text = LR(823)
        lblMPV2.Text = LR(1210)

        lblUkupno.Text = LR(557)

        lblRekapitulacija.Text = LR(505) + ":"
        lblStanje.Text = LR(104) + ":"

        lblSaldoNV.Text = LR(485) + " " + LR(741) + ":"
        lblSaldoVPV.Text = LR(485) + " " + LR(1209) + ":"
        lblSaldoMPV.Text = LR(485) + " " + LR(1210) + ":"

        lblCjenovnik.Text = LR(1539) + ":"
        lblProsNC.Text = LR(2103) + ":"
        lblNC3.Text = LR(1081) + ":"
        lblVPC3.Text = LR(1215) + ":"
        lblMPC3.Text = LR(1216) + ":"
        ' Cost uses gNC decimals, net price gZ, and the price with tax always 2; with gNC = 4, a
        ' cost of 12.34567 shows as 12.3457.
        fldNC3.Text = FormatNumber(objCjenovnik.NC, gNC)
        fldVPC3.Text = FormatNumber(objCjenovnik.CijenaBez, gZ)
        fldMPC3.Text = FormatNumber(objCjenovnik.CijenaSa, 2)

        ' Builds the format from the precision setting: gNC = 3 gives "{0:n3}", so 1234.5 prints
        ' as 1,234.500 with the current culture's separators.
        Me.fldNC.DataBindings(0).FormatString = "{0:n" + gNC.ToString + "}"
        Me.fldMarza.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"
        Me.fldVPC.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"
        Me.fldPorez.DataBindings(0).FormatString = "{0:n" + gZ.ToString + "}"

        Me.fldUlaz.DataBindings(0).FormatString = "{0:n" + gK.ToString + "}"
        Me.fldIzlaz.DataBindings(0).FormatString = "{0:n" + gK.ToString + "}"

        Me.fldSumUlaz.DataBindings(0).FormatString = "{0:n" + gK.ToString + "}"
        Me.fldSumIzlaz.DataBindings(0).FormatString = "{0:n" + gK.ToString + "}"

        objCjenovnik.Dispose()

    End Sub


End Class
