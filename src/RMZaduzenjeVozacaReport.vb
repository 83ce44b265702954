' Builds a DevExpress report by calling a remote service once, inside the constructor, and filling
' the report from the returned DataSet. Table 0 holds the detail rows, gets a combined recipient
' and payment-method column, and a copy of it is bound to RmIzvjestaji1. Table 1 becomes a
' fixed-width block of payment totals, and table 2 becomes a comma-joined warehouse list. Header
' text comes from the first detail row, and captions come from LR.
Imports DevExpress.XtraReports.UI

Public Class RMZaduzenjeVozacaReport

    Public Sub New(ByVal NizFazova As String, ByVal bSaPodZbirovima As Boolean, ByVal isUnionF As Short)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim dsRMIzvj As New DataSet("RmIzvjestaji1")
        ' The proxy gets its credentials and endpoint before the call and is closed right after it
        ' returns.
        Dim proxy As New CloudRMServisi4.CloudRMServisi4Client()
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim sError As String = ""
        Dim i As Integer
        Dim sPrimalacNC As String = ""
        Dim dTot As Decimal
        dTot = 0

        Try
            ' If sError comes back non-empty, or any exception is thrown, a message is shown and
            ' the constructor exits. The report then keeps only its designer content and no bound
            ' data.
            dsRMIzvj = proxy.Report_ZaduzenjeVozaca(gFirmaGUID, NizFazova, gLanguage, dTot, isUnionF, sError)
            proxy.Close()
            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
                Exit Sub
            End If

            'prodji i ubaci vise primalaca u prod.primalac_nacinplacanja
            For i = 0 To dsRMIzvj.Tables(0).Rows.Count - 1
                sPrimalacNC = NullToPrazno(dsRMIzvj.Tables(0).Rows(i)("PRIMALAC"))
                ' Recipients are cut to 30 characters before " - " and the payment method are
                ' appended. A 45-character name keeps only its first 30 characters, giving
                ' "first30 - method".
                If sPrimalacNC.Length > 30 Then
                    sPrimalacNC = sPrimalacNC.Substring(0, 30)
                End If
                dsRMIzvj.Tables(0).Rows(i)("PRIMALAC_NACINPLACANJA") = sPrimalacNC & " - " & dsRMIzvj.Tables((0)).Rows(i)("NACINPLACANJA")
            Next
            ' AcceptChanges marks the edited rows as unchanged, so the filled column no longer
            ' counts as pending edits.
            dsRMIzvj.Tables(0).AcceptChanges()

        Catch ex As Exception
            GlobalServiceMessage("RMZaduzenjeVozacaReport", ex.ToString)
            Exit Sub
        End Try

        If Not dsRMIzvj Is Nothing AndAlso dsRMIzvj.Tables(0).Rows.Count > 0 Then
            ' The subtitle uses only the first row; the driver and the unit name are each appended
            ' only when non-empty.
            txtSubTitle.Text = LR(3081) & "-" & LR(367) & ": "

            If NullToPrazno(dsRMIzvj.Tables(0).Rows(0)("VOZAC")) <> "" Then
                txtSubTitle.Text = txtSubTitle.Text & dsRMIzvj.Tables(0).Rows(0)("VOZAC")
            End If

            If NullToPrazno(dsRMIzvj.Tables(0).Rows(0)("OJ_NAZIV")) <> "" Then
                txtSubTitle.Text = txtSubTitle.Text & " (" & dsRMIzvj.Tables(0).Rows(0)("OJ_NAZIV") & ")"
            End If

            ' The warehouse code from the first row is converted to Short to look up the city
            ' shown with today's short date.
            Dim sl As New classSklad(CShort(dsRMIzvj.Tables(0).Rows(0)("RMZ_SKLADISTE")))
            If Not sl Is Nothing Then
                lblMjestoDatum.Text = sl.SKH_GradIme & ", " & FormatDateTime(Now, DateFormat.ShortDate)
            Else
                lblMjestoDatum.Text = GetFirma.GradIme & ", " & FormatDateTime(Now, DateFormat.ShortDate)
            End If
            sl.Dispose()
        End If

        Dim sIspStor As String = ""
        '---------------------TABLICA 2-----------------------------
        For i = 0 To dsRMIzvj.Tables(2).Rows.Count - 1
            ' The SKLADISTE values are joined with commas and no spaces, so rows "1" and "3" give
            ' "1,3".
            If sIspStor = "" Then
                sIspStor = dsRMIzvj.Tables(2).Rows(i)("SKLADISTE")
            Else
                sIspStor = sIspStor & "," & dsRMIzvj.Tables(2).Rows(i)("SKLADISTE")
            End If
        Next
        txtSubTitle2.Text = LR(1040) & ": " & sIspStor

        '---------------------------------------------------------

        'popuni NAPLATNE PROMETE
        Dim strNP As String = ""
        Dim dNP_Tot As Decimal
        dNP_Tot = 0

        Dim dvNP As New DataView(dsRMIzvj.Tables(1))
        ' Names are sorted in descending order. Each line is the name padded to 20 characters, a
        ' colon, then the amount right-aligned in 20, so the columns line up.
        dvNP.Sort = "NP_NAZIV DESC"
        For i = 0 To dvNP.Count - 1
            If strNP = "" Then
                strNP = dvNP(i)("NP_NAZIV").ToString.PadRight(20, " ") & ":" & FormatNumber(dvNP(i)("NP_IZNOS")).PadLeft(20, " ") & vbCrLf
            Else
                strNP = strNP & dvNP(i)("NP_NAZIV").ToString.PadRight(20, " ") & ":" & FormatNumber(dvNP(i)("NP_IZNOS")).PadLeft(20, " ") & vbCrLf
            End If
            dNP_Tot += dvNP(i)("NP_IZNOS")
        Next
        dvNP.Dispose()
        ' The payment sum is rounded to 2 decimals and subtracted from dTot. For example, a total
        ' of 1000 against payments of 750.004 leaves 250, which is put first as "VIRMAN PROMET". A
        ' zero or negative remainder adds no line.
        dNP_Tot = FMDec(dNP_Tot, 2)
        dNP_Tot = dTot - dNP_Tot
        If dNP_Tot > 0 Then
            strNP = "VIRMAN PROMET".PadRight(20, " ") & ":" & FormatNumber(dNP_Tot).PadLeft(20, " ") & vbCrLf & strNP
        End If

        fldNP.Text = strNP
        '------------------------------------------

        RmIzvjestaji1.Tables.Clear()
        ' The table is copied before its source DataSet is disposed.
        RmIzvjestaji1.Tables.Add(dsRMIzvj.Tables(0).Copy)
        dsRMIzvj.Dispose()

        FixedResursi()

        txtTitle.Text = LR(3080)

        lblKupac.Text = LR(495)
        lblDok.Text = LR(444)
        lblDatDok.Text = LR(445)
        lblOznaka.Text = LR(526)
        lblDatumIsporuke.Text = LR(1747)
        lblPrimalac.Text = LR(686)
        lblMPV.Text = LR(2032)
        lblNacinPlacanja.Text = LR(1271)
        lblRokPlacanja.Text = LR(3082)
        lblVozac1.Text = LR(3081) & "-" & LR(367)
        lblVozac2.Text = LR(3081) & "-" & LR(367)
        lblVozac3.Text = LR(3081) & "-" & LR(367)

        ' The group header is hidden when no subtotals are requested.
        If bSaPodZbirovima = False Then
            GroupHeader1.Visible = False
        End If


    End Sub

    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        If GetFirma.DatumNaDokumentima = True Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint

    End Sub
End Class
