' Builds a trial-balance style report whose data comes from the CloudGK web service. The
' constructor picks a service call by the IsSamSvojIzvjestaj mode, optionally converts amounts
' into another currency or swaps account names, then sets titles and column labels for that mode.
' It removes group header bands to match the subtotal settings and finally hands the first
' returned table either to the caller through XLS_DT or to the RmIzvjestaji1 data source. Every
' step runs inside the constructor, so the report is ready once New returns.
Imports DevExpress.XtraReports.UI

Partial Public Class GKBrutoBilans
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GHTRI As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' Data source the report binds to; the constructor replaces its tables with a copy of the
    ''' service result.
    ''' </summary>
    Friend WithEvents RmIzvjestaji1 As LineWin.RMIzvjestaji
    Friend WithEvents GHKlasa As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents txtSubTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtMojaFirma As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCopyRight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtUser As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' GHDVA and GHTRI are removed in several modes, so code that handles them must allow for their
    ''' absence from Bands.
    ''' </summary>
    Friend WithEvents GHDVA As DevExpress.XtraReports.UI.GroupHeaderBand

    ''' <summary>
    ''' IsSamSvojIzvjestaj selects the service call: 0 is the balance (or super analytics), 1 and 2
    ''' are KI reports, 91 and 93 are budget reports, and 92 is order turnover. ObrJed_TitleSSI is
    ''' passed to the service in every mode, while Sirina and PodZbirovi also shape which bands
    ''' stay.
    ''' </summary>
    Public Sub New(ByRef Sirina As Integer, OdDat As Date, DoDat As Date, ObrJed_TitleSSI As String, PodZbirovi As Boolean, DrugiJezik As Boolean, PuniPromet As Boolean, Biljeske As String, IsSamSvojIzvjestaj As Short, Valuta As String, Optional ByRef XLS_DT As DataTable = Nothing, Optional ByRef bBezZAKK As Boolean = False, Optional ByVal isSuperAnalitika As Boolean = False, Optional ByVal isPrometNula As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim bs As New LineWin.CloudGK.CloudGKClient
        ' The client authenticates with the auto-login globals and targets the address
        ' Get_BL_Service_URI returns for "CloudGK".
        bs.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bs.ClientCredentials.UserName.Password = gAutoLoginPassword
        bs.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim pWebServiceErMess As String = String.Empty
        Dim i As Integer
        Dim dTecajValute As Decimal = 0
        Dim ds As DataSet = New DataSet
        Dim ObrJed_Title As String = String.Empty
        Dim Odgovorno_Lice As String = String.Empty

        If IsSamSvojIzvjestaj = 0 Then
            Odgovorno_Lice = String.Empty
            ' The title sent to the service is Odgovorno_Lice followed by EncryptString's result;
            ' the variable is cleared first so no earlier text ends up in front.
            ObrJed_Title = EncryptString(ObrJed_TitleSSI, Odgovorno_Lice)
            ObrJed_Title = Odgovorno_Lice + ObrJed_Title

            Try
                If isSuperAnalitika Then
                    ds = bs.BrutoBilansReport_SuperAnalitika(gFirmaGUID, OdDat, DoDat, PuniPromet, isPrometNula, pWebServiceErMess)
                Else
                    ds = bs.BrutoBilansReport(gFirmaGUID, Sirina, OdDat, DoDat, ObrJed_Title, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, pWebServiceErMess)
                End If
                ' Close runs only after a successful call; the catch blocks use Abort because a
                ' faulted WCF channel cannot be closed gracefully.
                bs.Close()
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess)
            Catch ex1 As System.Net.WebException
                bs.Abort()
                GlobalServiceMessage("GKBrutoBilans-0", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                bs.Abort()
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try


            ' Amounts arrive in KM and are converted at the rate for DoDat. A zero rate falls back
            ' to 1, so nothing divides by zero and the amounts stay unchanged. Example: D1 = 150
            ' with a rate of 2 becomes FMDec(75, 2).
            If Valuta <> "KM" Then
                dTecajValute = classKursnaLista.GetKursNaDatumLINQ(Valuta, DoDat, Date.MinValue)
                If dTecajValute = 0 Then dTecajValute = 1

                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ds.Tables(0).Rows(i).Item("D1") = FMDec(ds.Tables(0).Rows(i).Item("D1") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("P1") = FMDec(ds.Tables(0).Rows(i).Item("P1") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("S1") = FMDec(ds.Tables(0).Rows(i).Item("S1") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("D2") = FMDec(ds.Tables(0).Rows(i).Item("D2") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("P2") = FMDec(ds.Tables(0).Rows(i).Item("P2") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("S2") = FMDec(ds.Tables(0).Rows(i).Item("S2") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("D3") = FMDec(ds.Tables(0).Rows(i).Item("D3") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("P3") = FMDec(ds.Tables(0).Rows(i).Item("P3") / dTecajValute, 2)
                    ds.Tables(0).Rows(i).Item("S3") = FMDec(ds.Tables(0).Rows(i).Item("S3") / dTecajValute, 2)
                Next

            End If
            ' Commits the in-place edits so the rows are Unchanged before the table is copied.
            ds.AcceptChanges()

        ElseIf IsSamSvojIzvjestaj = 1 Then

            Try
                ds = bs.KI_Print_Izvjestaj(gFirmaGUID, ObrJed_TitleSSI, OdDat, DoDat, DrugiJezik, PuniPromet)
                bs.Close()
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess)
            Catch ex1 As System.Net.WebException
                GlobalServiceMessage("GKBrutoBilans-1", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try

        ElseIf IsSamSvojIzvjestaj = 2 Then

            Try
                ds = bs.KI_Print_Usporedba(gFirmaGUID, ObrJed_TitleSSI, OdDat, DoDat, DrugiJezik, PuniPromet)
                bs.Close()
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess)
            Catch ex1 As System.Net.WebException
                GlobalServiceMessage("GKBrutoBilans-2", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try

        ElseIf IsSamSvojIzvjestaj = 91 Then

            Try
                ds = bs.Budzet_Report2(gFirmaGUID, OdDat, DoDat, PodZbirovi, DrugiJezik, ObrJed_TitleSSI, bBezZAKK, pWebServiceErMess)
                bs.Close()
                ' Unlike modes 0 to 2, a service message here ends the constructor, leaving
                ' titles, labels and data unset.
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess) : Exit Sub
                If DrugiJezik Then
                    Dim dr As DataRow
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        ' Rows.Find looks up by cacheKonta's primary key. A KONTO that isn't found
                        ' keeps the NAZIV the service sent.
                        dr = classKonta.cacheKonta.Rows.Find(ds.Tables(0).Rows(i).Item("KONTO"))
                        If Not dr Is Nothing Then
                            ds.Tables(0).Rows(i).Item("NAZIV") = NullToPrazno(dr.Item("K_OPISKONTA2"))
                        End If
                    Next
                    ds.AcceptChanges()
                End If
            Catch ex1 As System.Net.WebException
                GlobalServiceMessage("GKBrutoBilans-91", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try

        ElseIf IsSamSvojIzvjestaj = 92 Then

            Try
                ds = bs.GKPrometNaloga(gFirmaGUID, OdDat, DoDat, ObrJed_TitleSSI, pWebServiceErMess)
                bs.Close()
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess) : Exit Sub
            Catch ex1 As System.Net.WebException
                GlobalServiceMessage("GKBrutoBilans-92", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try
        ElseIf IsSamSvojIzvjestaj = 93 Then
            Try
                ds = bs.Budzet_Report2A(gFirmaGUID, OdDat, DoDat, ObrJed_TitleSSI, pWebServiceErMess)
                bs.Close()
                If pWebServiceErMess <> "" Then WarningMessage(pWebServiceErMess) : Exit Sub

            Catch ex1 As System.Net.WebException
                GlobalServiceMessage("GKBrutoBilans-91", ex1.ToString)
                Exit Sub
            Catch ex As Exception
                WarningMessage(pWebServiceErMess + "-->" + ex.ToString)
                Exit Sub
            End Try

        End If

        ' Titles depend on the mode. Date values are concatenated through implicit string
        ' conversion, so they follow the current culture's date format.
        If IsSamSvojIzvjestaj = 0 Then
            txtTitle.Text = LR(67)
            lblPocetnoStanje.Text = LR(617)
            txtSubTitle.Text = LR(608) + ":" + OdDat + "  " + LR(609) + ":" + DoDat
            If isSuperAnalitika Then
                txtSubTitle.Text = txtSubTitle.Text + "  (Super Analitika)"
            End If
            lblKrajnjeStanje.Text = LR(619)
            lblValuta.Text = "(" + Valuta + ")"
        ElseIf IsSamSvojIzvjestaj = 1 Then
            lblPocetnoStanje.Text = LR(2747)
            txtTitle.Text = ObrJed_TitleSSI
            txtSubTitle.Text = LR(608) + ":" + OdDat + "  " + LR(609) + ":" + DoDat
            lblKrajnjeStanje.Text = LR(619)
            lblValuta.Text = "(" + GetFirma.DomVal + ")"
        ElseIf IsSamSvojIzvjestaj = 2 Then
            lblPocetnoStanje.Text = LR(2747)
            txtTitle.Text = ObrJed_TitleSSI + " - " + LR(427)
            ' The second lblKrajnjeStanje assignment below overrides this one.
            lblKrajnjeStanje.Text = LR(1348)
            ' The bracket shows the comparison period, with both bounds shifted back one year by
            ' DateAdd.
            txtSubTitle.Text = LR(608) + ":" + OdDat + "  " + LR(609) + ":" + DoDat + " (" + LR(2747) + " " + CStr(DateAdd(DateInterval.Year, -1, OdDat)) + " - " + CStr(DateAdd(DateInterval.Year, -1, DoDat)) + ")"
            lblKrajnjeStanje.Text = LR(1355)
            lblValuta.Text = "(" + GetFirma.DomVal + ")"

        ElseIf IsSamSvojIzvjestaj = 91 Or IsSamSvojIzvjestaj = 93 Then

            txtTitle.Text = LR(972)
            txtSubTitle.Text = LR(608) + ":" + OdDat + "  " + LR(609) + ":" + DoDat
            lblValuta.Text = "(" + GetFirma.DomVal + ")"
        ElseIf IsSamSvojIzvjestaj = 92 Then

            txtTitle.Text = LR(3085)
            ' Single quotes are stripped from the title text before it is shown in the subtitle.
            txtSubTitle.Text = LR(608) + ":" + OdDat + " " + LR(609) + ":" + DoDat + "  (" + ObrJed_TitleSSI.Replace("'", "") + ")"
            lblPocetnoStanje.Text = LR(617)
            lblKrajnjeStanje.Text = LR(619)
            lblValuta.Text = "(" + GetFirma.DomVal + ")"
        End If
        txtMojaFirma.Text = GetFirma.FirmaIme

        ' These are the generic column labels. Modes 91 and 93 overwrite them further down, so
        ' that later block must stay after this one.
        lblKonto.Text = LR(145)    '"Konto"
        lblNaziv.Text = LR(146)    '"Naziv konta"
        lblTekuciPeriod.Text = LR(618)  '"Tekući period"
        lblD1.Text = LR(453)
        lblP1.Text = LR(454)
        lblS1.Text = LR(485)
        lblD2.Text = LR(453)
        lblP2.Text = LR(454)
        lblS2.Text = LR(485)
        lblD3.Text = LR(453)
        lblP3.Text = LR(454)
        lblS3.Text = LR(485)
        lblUkupno.Text = LR(557)         '"Ukupno"

        lblBiljeskeNaslov.Text = LR(421)
        ' Blank or whitespace notes hide both the rich text and its heading.
        If String.IsNullOrWhiteSpace(Biljeske) Then
            Rich1.Visible = False
            lblBiljeskeNaslov.Visible = False
        Else
            Rich1.Text = Biljeske
        End If

        ' For budget modes PodZbirovi decides whether the notes are shown, overriding the check
        ' above, and the heading stays hidden in both cases.
        If IsSamSvojIzvjestaj = 91 Or IsSamSvojIzvjestaj = 93 Then

            If PodZbirovi = True Then

                lblBiljeskeNaslov.Visible = False
                Rich1.Visible = True
                Rich1.Text = Biljeske
            Else
                Rich1.Visible = False
                lblBiljeskeNaslov.Visible = False
            End If
        End If

        ' Super analytics keeps every band. Otherwise, mode 0 drops both group headers when
        ' subtotals are off or Sirina is 2 or less; for example, Sirina 3 with PodZbirovi True
        ' keeps them. Modes 91, 92 and 93 always drop both.
        If isSuperAnalitika = False Then
            If IsSamSvojIzvjestaj = 0 Then
                If PodZbirovi = False Or Sirina <= 2 Then
                    Bands.Remove(GHDVA)
                    Bands.Remove(GHTRI)
                End If
            ElseIf IsSamSvojIzvjestaj = 91 Or IsSamSvojIzvjestaj = 93 Then
                Bands.Remove(GHDVA)
                Bands.Remove(GHTRI)


                lblPocetnoStanje.Text = LR(618)
                lblTekuciPeriod.Text = LR(471) + " (YTD)"
                lblKrajnjeStanje.Text = LR(2925) 'New
                lblD1.Text = LR(972)
                lblP1.Text = LR(2926)
                lblS1.Text = LR(1355)
                lblD2.Text = LR(972)
                lblP2.Text = LR(2926)
                lblS2.Text = LR(1355)
                lblD3.Text = LR(972)
                lblP3.Text = LR(2926)
                lblS3.Text = LR(1355)

                ' Mode 93 replaces the budget title set earlier with the caller's title.
                If IsSamSvojIzvjestaj = 93 Then txtTitle.Text = ObrJed_TitleSSI 'LWA-3

            ElseIf IsSamSvojIzvjestaj = 92 Then
                Bands.Remove(GHDVA)
                Bands.Remove(GHTRI)
            Else
                ' Reached for modes 1 and 2, where turning off subtotals removes only GHTRI and
                ' hides the detail rows, leaving GHKlasa and GHDVA.
                If PodZbirovi = False Then
                    Bands.Remove(GHTRI)
                    Detail.Visible = False
                End If
            End If
        End If
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The generation time, formatted by the current culture, is appended only when the firm's
        ' DatumNaDokumentima setting is on.
        If GetFirma.DatumNaDokumentima Then
            ' Only the first letter of the user's surname is shown.
            txtUser.Text = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". " + CStr(Now)
        Else
            txtUser.Text = GetUser.Ime + " " + Microsoft.VisualBasic.Left(GetUser.Prezime, 1) + ". "
        End If
        GHKlasa.BackColor = Color.LightGray

        ' A non-Nothing XLS_DT means the caller wants the raw data. It is replaced through ByRef
        ' with a copy of the first table, and the report's data source is left untouched.
        ' Otherwise the copy goes to RmIzvjestaji1, and since it is independent of ds, ds can be
        ' disposed.
        If XLS_DT IsNot Nothing Then
            XLS_DT = ds.Tables(0).Copy()
        Else
            RmIzvjestaji1.Tables.Clear()
            RmIzvjestaji1.Tables.Add(ds.Tables(0).Copy())
            ds.Dispose()
        End If


    End Sub

End Class
