''' <summary>
''' Builds a cash report for one account and date range: it fetches a DataSet from the CloudGK
''' service, puts its first table into the report's data source, and computes the summary figures.
''' For a currency other than the domestic one, each row's receipt and payment amounts are first
''' divided by that day's exchange rate. Opening amounts come from the second table, and turnover is
''' summed from the converted rows. The nine Decimal fields are filled in that order and only then
''' formatted into the summary fields. FixedResursi fills the company and user header text.
''' </summary>
Public Class GKBlagIzvjestajPeriod

    ''' <summary>
    ''' These stay zero when the second table is missing or empty, so the opening balance then shows
    ''' 0.00.
    ''' </summary>
    Dim PretDug As Decimal = 0@
    Dim PretPot As Decimal = 0@
    Dim PretSaldo As Decimal = 0@

    Dim PrometDug As Decimal = 0@
    Dim PrometPot As Decimal = 0@
    Dim PrometSaldo As Decimal = 0@

    ''' <summary>
    ''' Total equals opening plus turnover; for example, opening 100/40 and turnover 50/30 give
    ''' 150/70 with a balance of 80.
    ''' </summary>
    Dim UkupnoDug As Decimal = 0@
    Dim UkupnoPot As Decimal = 0@
    Dim UkupnoSaldo As Decimal = 0@

    Public Sub New(ByVal Konto As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bProtu As Boolean, ByVal ObrJedID As String, ByVal ObrJedNaziv As String, ByVal Valuta As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim Ds As New DataSet
        Dim greska As String = ""
        Dim i As Integer
        Dim kurs As Decimal = 0D

        Dim ws As New LineWin.CloudGK.CloudGKClient
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The endpoint comes from the configured URI for "CloudGK" rather than from the client's
        ' default address.
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        ' On failure the exception text is kept and the channel is aborted, because a faulted WCF
        ' channel cannot be closed normally.
        Try
            Ds = ws.Report_BlagajnickiIzvjestajPeriod(gFirmaGUID, Konto, OdDat, DoDat, bProtu, ObrJedID, Valuta, GetFirma.DomVal)
            ws.Close()
        Catch ex As Exception
            greska = ex.ToString
            ws.Abort()
        End Try

        ' With an error, the title shows the exception text and the constructor returns before any
        ' label or field is set.
        If greska <> "" Then
            txtTitle.Text = greska
            Exit Sub
        Else

            ' A zero rate, or any failure in a row, zeroes both amounts of that row instead of
            ' dropping it; for example, PRIMITAK 117 at rate 1.17 becomes 100.
            If Valuta <> GetFirma.DomVal Then

                For i = 0 To Ds.Tables(0).Rows.Count - 1

                    Try

                        Dim DatumPrim As Date = Ds.Tables(0).Rows(i)!DATUM
                        kurs = classKursnaLista.GetKursNaDatumLINQ(Valuta, Ds.Tables(0).Rows(i)!DATUM, Date.MinValue)
                        If kurs = 0 Then
                            Ds.Tables(0).Rows(i)!PRIMITAK = 0D
                            Ds.Tables(0).Rows(i)!IZDATAK = 0D
                        Else
                            Ds.Tables(0).Rows(i)!PRIMITAK = Ds.Tables(0).Rows(i)!PRIMITAK / kurs
                            Ds.Tables(0).Rows(i)!IZDATAK = Ds.Tables(0).Rows(i)!IZDATAK / kurs
                        End If

                    Catch ex As Exception

                        ex.ToString()
                        Ds.Tables(0).Rows(i)!PRIMITAK = 0D
                        Ds.Tables(0).Rows(i)!IZDATAK = 0D

                    End Try

                Next i

                ' Commits the converted values so the rows no longer carry a modified state when
                ' the table is copied.
                Ds.Tables(0).AcceptChanges()
                Ds.AcceptChanges()

            End If

            Ds.Tables(0).TableName = "BlagIzvjestajDT"

            ' Clearing first leaves only the copied BlagIzvjestajDT table in the report's data
            ' source.
            Me.Izvjestaji1.Tables.Clear()
            Izvjestaji1.Tables.Add(Ds.Tables(0).Copy)


            If Ds.Tables.Count > 1 Then
                If Ds.Tables(1).Rows.Count > 0 Then
                    ' Only row 0 is read; null DUG or POT counts as zero.
                    PretDug = NullToNula(Ds.Tables(1).Rows(0)!DUG)
                    PretPot = NullToNula(Ds.Tables(1).Rows(0)!POT)
                    PretSaldo = PretDug - PretPot
                End If
            End If

            If Ds.Tables.Count > 0 Then
                If Ds.Tables(0).Rows.Count > 0 Then

                    For i = 0 To Ds.Tables(0).Rows.Count - 1

                        ' These sums use the already converted amounts, so turnover is in the
                        ' report currency.
                        PrometDug = PrometDug + NullToNula(Ds.Tables(0).Rows(i)!PRIMITAK)
                        PrometPot = PrometPot + NullToNula(Ds.Tables(0).Rows(i)!IZDATAK)

                    Next

                    PrometSaldo = PrometDug - PrometPot

                End If
            End If

            UkupnoDug = PretDug + PrometDug
            UkupnoPot = PretPot + PrometPot
            UkupnoSaldo = PretSaldo + PrometSaldo

            Me.txtSubTitle.Text = ""
            ' The subtitle shows "account - description" from the third table; otherwise it stays
            ' empty.
            If Ds.Tables.Count > 2 Then
                If Ds.Tables(2).Rows.Count > 0 Then
                    Me.txtSubTitle.Text = NullToPrazno(Ds.Tables(2).Rows(0)!K_KONTO) & " - " & NullToPrazno(Ds.Tables(2).Rows(0)!K_OPISKONTA)
                End If
            End If
        End If

        ' Disposal is safe for the report because it holds its own copy of the table.
        Ds.Dispose()

        txtPeriod.Text = LR(608, -1) & " " & FormatDateTime(OdDat, DateFormat.ShortDate) & " " & LR(609, -1) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)

        FixedResursi()

        ' This title replaces any earlier text only on the success path, since the error path has
        ' already returned.
        txtTitle.Text = LR(493, -1)

        txtValuta.Text = Valuta

        lblRBR.Text = LR(481, -1)
        lblNalog.Text = LR(489, -1)
        lblDatum.Text = LR(445, -1)
        lblOpis.Text = LR(337, -1)
        lblPrimitak.Text = LR(501, -1)
        lblIzdatak.Text = LR(502, -1)
        lblRekapitulacija.Text = LR(505, -1)

        lblPrethodni.Text = LR(2747, -1) & " " & FormatDateTime(OdDat, DateFormat.ShortDate)
        lblPromet.Text = LR(504, -1) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)
        lblUkupno.Text = LR(557, -1) & " " & FormatDateTime(DoDat, DateFormat.ShortDate)

        lblPrimitak2.Text = LR(501, -1)
        lblIzdatak2.Text = LR(502, -1)
        lblSaldo2.Text = LR(485, -1)

        lblKontrolisao.Text = LR(1227, -1) & ":"
        lblBlagajnik.Text = LR(1685, -1) & ":"

        fldPrethodniPrimitak.Text = FormatNumber(PretDug, 2)
        fldPrethodniIzdatak.Text = FormatNumber(PretPot, 2)
        fldPrethodniSaldo.Text = FormatNumber(PretSaldo, 2)

        ' The receipt and payment turnover fields use the report running summaries from the
        ' designer; only the balance is set here.
        fldPrometSaldo.Text = FormatNumber(PrometSaldo, 2)

        fldUkupnoPrimitak.Text = FormatNumber(UkupnoDug, 2)
        fldUkupnoIzdatak.Text = FormatNumber(UkupnoPot, 2)
        fldUkupnoSaldo.Text = FormatNumber(UkupnoSaldo, 2)

        ' An ID of "%" leaves the unit line blank; any other ID shows the supplied name.
        If Not ObrJedID = "%" Then
            txtObrJed.Text = ObrJedNaziv
        Else
            txtObrJed.Text = ""
        End If

    End Sub

    Private Sub FixedResursi()

        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright

        ' The user is shown as first name plus surname initial; the current date and time are
        ' appended only when the company setting asks for it.
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Microsoft.VisualBasic.Left(GetUser.Prezime, 1) & ". "
        End If

    End Sub


End Class
