' Builds a stock-card report for one article and warehouse by calling a remote report service and
' copying its table into the report's data source. It then fills header and column captions with
' localized text and sets number formats and group summaries on the bound fields. If the service
' call throws or returns error text, the constructor exits right after InitializeComponent. In
' that case the captions, formats and data source keep their designer state.
Imports DevExpress.XtraReports.UI

Public Class RMKarticaSimple

    Public Sub New(ByVal Sifra As String, Skladiste As Short, WithDnevna As Boolean, Datum As Date, myVS As Short, SamoTekuciPeriod As Boolean, VrstaCijene As Short)

        ' This call is required by the designer.
        InitializeComponent()

        Dim tmpDataSEt As New DataSet("Izvjestaji1")
        Dim CR5 As New CloudRM5.CloudRM5Client
        Dim sError As String = String.Empty

        CR5.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CR5.ClientCredentials.UserName.Password = gAutoLoginPassword
        CR5.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM5"))

        Dim oCjenovnik As New classCjenovnik(Sifra, CStr(Skladiste), myVS)
        Dim oArtikal As New classArtikal(Sifra)

        ' The license check is sent to the service as the number 1 or 0, not as a Boolean.
        Dim LomFlag As Short = 0
        If ImaLicencuLomPoslova() Then LomFlag = 1

        Try
            ' Error text comes back in sError rather than as an exception. When it is filled, a
            ' warning is shown and construction stops before the report's tables are replaced.
            tmpDataSEt = CR5.Report_KarticaRMSimple(gFirmaGUID, Sifra, Skladiste, WithDnevna, gLanguage, Datum, VrstaCijene, SamoTekuciPeriod, LomFlag, sError)
            CR5.Close()
            If Not String.IsNullOrEmpty(sError) Then WarningMessage(sError) : Exit Sub
        Catch ex As Exception
            ' Abort rather than Close is used here, because Close on a faulted WCF channel would
            ' throw again.
            CR5.Abort()
            GlobalServiceMessage("RMKartica", ex.ToString)
            Exit Sub
        End Try

        RmIzvjestaji1.Tables.Clear()
        ' A DataTable can belong to only one DataSet, so a copy is added. The original stays owned
        ' by tmpDataSEt, which is disposed next.
        RmIzvjestaji1.Tables.Add(tmpDataSEt.Tables("RobnoTablica").Copy())

        tmpDataSEt.Dispose()

        FixedResursi()

        '*********************************************************************************
        '*************Resursi koji su spor-em  definisani*********************************
        DirectCast(txtTitle, DevExpress.XtraReports.UI.XRLabel).Text = LR(1696).ToUpper
        DirectCast(txtSubTitle, DevExpress.XtraReports.UI.XRLabel).Text = String.Format("{0} - {1} ({2})   {3}:{4}", Sifra, oCjenovnik.Naziv, oCjenovnik.JM, LR(200), oCjenovnik.TAR_BROJ)
        If ImaLicencuLomPoslova() Then
            ' Only with that license is the subtitle extended with the substitute code, customs
            ' tariff and catalogue number.
            DirectCast(txtSubTitle, DevExpress.XtraReports.UI.XRLabel).Text = DirectCast(txtSubTitle, DevExpress.XtraReports.UI.XRLabel).Text & " [" & oArtikal.Zamjenski & "]  (" & oCjenovnik.ART_CARINSKATARIFA & ")  {" & oArtikal.KatBr & "} "
        End If

        ' The warehouse name is looked up by primary key in the cached warehouse table.
        DirectCast(txtSubTitle2, DevExpress.XtraReports.UI.XRLabel).Text = String.Format("{0}:{1} - {2}", LR(1040), Skladiste, classSklad.cacheSklad.Rows.Find(Skladiste)("SKL_NAZIV"))

        oArtikal.Dispose()
        oCjenovnik.Dispose()

        DirectCast(lblValuta, DevExpress.XtraReports.UI.XRLabel).Text = GetFirma().DomVal

        DirectCast(lblDokument, DevExpress.XtraReports.UI.XRLabel).Text = LR(451).ToUpper
        DirectCast(lblVrstaDokumenta, DevExpress.XtraReports.UI.XRLabel).Text = LR(350)
        DirectCast(lblDok, DevExpress.XtraReports.UI.XRLabel).Text = LR(369)
        DirectCast(lblDatDok, DevExpress.XtraReports.UI.XRLabel).Text = LR(261)
        DirectCast(lblNalog, DevExpress.XtraReports.UI.XRLabel).Text = LR(489)

        DirectCast(lblKolicina, DevExpress.XtraReports.UI.XRLabel).Text = LR(929).ToUpper
        DirectCast(lblUlaz, DevExpress.XtraReports.UI.XRLabel).Text = LR(209)
        DirectCast(lblIzlaz, DevExpress.XtraReports.UI.XRLabel).Text = LR(56)
        DirectCast(lblStanje, DevExpress.XtraReports.UI.XRLabel).Text = LR(921)
        DirectCast(lblIznos, DevExpress.XtraReports.UI.XRLabel).Text = LR(709).ToUpper
        DirectCast(lblDuguje, DevExpress.XtraReports.UI.XRLabel).Text = LR(453)
        DirectCast(lblPotrazuje, DevExpress.XtraReports.UI.XRLabel).Text = LR(454)
        DirectCast(lblSaldo, DevExpress.XtraReports.UI.XRLabel).Text = LR(485)

        ' Codes are paired: 0 and 3, 1 and 4, 2 and 5 share a caption. Only the first two pairs
        ' override the price format, with gNC or gZ decimals; for example gNC = 2 gives "{0:n2}".
        ' Pair 2/5 and any other value keep the designer's format.
        Select Case VrstaCijene
            Case 0, 3
                DirectCast(lblCijena, XRLabel).Text = LR(1081)
                DirectCast(fldCijena, XRLabel).DataBindings(0).FormatString = "{0:n" & gNC & "}"
            Case 1, 4
                DirectCast(lblCijena, XRLabel).Text = LR(1215)
                DirectCast(fldCijena, XRLabel).DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case 2, 5
                DirectCast(lblCijena, XRLabel).Text = LR(1216)
        End Select

        DirectCast(lblUkupno, DevExpress.XtraReports.UI.XRLabel).Text = LR(557)

        '******************************************************************************
        DirectCast(fldUlaz, DevExpress.XtraReports.UI.XRLabel).DataBindings(0).FormatString = "{0:n" & gK & "}"
        DirectCast(fldIzlaz, DevExpress.XtraReports.UI.XRLabel).DataBindings(0).FormatString = "{0:n" & gK & "}"

        Dim xrSummary As XRSummary
        xrSummary = New XRSummary()

        xrSummary.FormatString = "{0:n" & gK & "}"
        ' RunningSum with Group running makes the balance column accumulate row by row and restart
        ' at each group. For inputs 10 and -3, it shows 10 then 7.
        xrSummary.Func = SummaryFunc.RunningSum
        xrSummary.Running = SummaryRunning.Group

        DirectCast(fldStanje, DevExpress.XtraReports.UI.XRLabel).Summary = xrSummary

        Dim xrSumUlaz As XRSummary
        xrSumUlaz = New XRSummary()
        xrSumUlaz.FormatString = "{0:n" & gK & "}"

        ' Func is left at the XRSummary default, Sum, so this prints the group total of inputs.
        xrSumUlaz.Running = SummaryRunning.Group
        DirectCast(fldSumUlaz, DevExpress.XtraReports.UI.XRLabel).Summary = xrSumUlaz

        Dim xrSumIzlaz As XRSummary
        xrSumIzlaz = New XRSummary()
        xrSumIzlaz.FormatString = "{0:n" & gK & "}"

        xrSumIzlaz.Running = SummaryRunning.Group
        DirectCast(fldSumIzlaz, DevExpress.XtraReports.UI.XRLabel).Summary = xrSumIzlaz


        Dim xrSumNV As XRSummary
        xrSumNV = New XRSummary()
        xrSumNV.FormatString = "{0:n" & gK & "}"

        xrSumNV.Running = SummaryRunning.Group
        ' Despite its name, this summary is bound to the balance total field.
        DirectCast(fldSumStanje, DevExpress.XtraReports.UI.XRLabel).Summary = xrSumNV

    End Sub


    Private Sub FixedResursi()

        DirectCast(txtMojaFirma, XRLabel).Text = GetFirma().FirmaIme
        DirectCast(txtCopyRight, XRLabel).Text = My.Application.Info.Copyright

        ' When the company setting is on, the current date and time are appended after the user's
        ' name.
        If GetFirma().DatumNaDokumentima Then
            ' Only the first letter of Prezime is taken; an empty surname gives none.
            DirectCast(txtUser, XRLabel).Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". " & Now()
        Else
            DirectCast(txtUser, XRLabel).Text = GetUser().Ime & " " & Strings.Left(GetUser().Prezime, 1) & ". "
        End If

    End Sub

End Class
