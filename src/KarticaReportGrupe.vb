' Builds a grouped account-card report by fetching a dataset from the CloudGK service as a byte
' array, then preparing that data according to ReportName before binding it. Each branch of the
' Select calls one service method, treats a non-empty Greska as a stop, and decodes the bytes
' either as a zip or as plain XML depending on the Zipovano flag the call hands back. Some
' branches then rewrite rows: appending partner address text to GRUPA, dividing amounts by an
' exchange rate, dropping all-zero rows, or replacing GRUPA with a second-language account name.
' Every branch that keeps running sets the captions and hides bands according to Vrsta and
' SvakiPosebno. A shared tail sorts the rows, numbers them, adds a per-group running balance, and
' binds the result as the report's data source. FixedResursi fills the header and footer fields,
' and the hourglass cursor is on for the whole constructor and reset in its Finally.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

''' <summary>
''' Report whose whole setup happens in its constructor; the only other member, FixedResursi, is
''' called once from that constructor after the case-specific captions are set.
''' </summary>
Public Class KarticaReportGrupe
    ''' <summary>
    ''' ReportName picks one of six branches, and a name matching none of them leaves ds with no
    ''' tables, so only txtValuta and FixedResursi are filled and nothing is bound. Vrsta 0, 1 or 2
    ''' controls which bands show and, for the customer and supplier balances, which service method
    ''' is called. Obrnuto is read only in the KontaPartner branch, DrugiJezik only in KarticeKonta,
    ''' and isSortByDok only when choosing the sort order in the shared tail.
    ''' </summary>
    Public Sub New(ByVal ReportName As String, ByVal Partneri As String, ByVal ObrJedinice As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Obrnuto As Boolean, ByVal Vrsta As Short, ByVal SvakiPosebno As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal sNizKontaPLU As String, ByVal DrugiJezik As Boolean, ByVal sValuta As String, ByVal isSortByDok As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Call SetHourGlass(True)
        Try
        Dim ds As New DataSet
        Dim dsLagano As String = String.Empty
        ' One client object is shared by whichever branch runs; its credentials come from the
        ' global auto-login values and its endpoint address from Get_BL_Service_URI, and each
        ' branch closes it straight after its single call.
        Dim WSKnjizenje As New CloudGK.CloudGKClient
        WSKnjizenje.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WSKnjizenje.ClientCredentials.UserName.Password = gAutoLoginPassword
        WSKnjizenje.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        Dim sKrypt As String
        Dim sNizKrypt As String
        ' Greska and Zipovano are handed to the service call and read back after it: a non-empty
        ' Greska stops the report with a warning, and Zipovano decides whether the returned bytes
        ' are unzipped or read as XML.
        Dim Greska As String = ""
        Dim Zipovano As Boolean = False
        lblPomocna.Text = " "
        Dim ByteDS As Byte()

        ' Each Case below fetches its data, may rewrite rows, then sets captions and band
        ' visibility; only the shared tail after End Select binds data.
        Select Case ReportName
            Case "KontaPartner"
                '-----------------------------------------------------
                '				PARTNER KONTO
                '-----------------------------------------------------
                Dim IsCommitted As Boolean = False
                Try
                    ' This is the only branch that passes Obrnuto through and an empty string as
                    ' the second argument instead of ReportName.
                    ByteDS = WSKnjizenje.KontaPartneriIzvjestajByte(gFirmaGUID, "", ObrJedinice, Partneri, sValuta, OdDat, DoDat, Obrnuto, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        ' A Nothing byte array ends construction without binding any data, and the
                        ' report keeps its designer defaults.
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            ' Both decode paths fill ds; the zip path replaces it with the DataSet
                            ' returned by UnZip_MS_HDD, while the XML path loads into the empty
                            ' DataSet created at the start.
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If
                    IsCommitted = True
                Catch ex As Exception
                    ' There is no Exit Sub here, so the captions are still set and the shared tail
                    ' runs with ds as it stands; if the failure came before decoding, ds has no
                    ' tables and nothing is bound.
                    GlobalServiceMessage("KarticaReportGrupe-Partner Konto", ex.ToString)
                    Call ex.ToString()
                Finally
                    If Not IsCommitted Then WSKnjizenje.Abort()
                End Try

                txtTitle.Text = LR(145).ToUpper & " - " & LR(452).ToUpper
                ' This branch formats both dates with GeneralDate, so a time part is shown when
                ' present, while every other branch uses ShortDate.
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.GeneralDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.GeneralDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                ' With SvakiPosebno set, this branch hides the Detail band and the document and
                ' order columns and blanks two captions, so only grouped totals remain, and lblRBR
                ' is widened to a fixed width while keeping its height.
                If SvakiPosebno Then
                    Detail.Visible = False
                    lblNalog.Visible = False
                    lblVN.Visible = False
                    lblNalog2.Visible = False
                    lblDatNalog.Visible = False
                    lblObrJed.Visible = False
                    lblDokument.Visible = False
                    lblDok.Visible = False
                    lblDatDok.Visible = False
                    lblDPO.Visible = False
                    lblOpis.Text = ""
                    lblRBR.Text = ""
                    lblRBR.SizeF = New System.Drawing.SizeF(380.65, lblRBR.SizeF.Height)
                End If

            Case "SaldoKontiKupaca"
                '-----------------------------------------------------
                '				SALDO KONTA KUPACA
                '-----------------------------------------------------

                Try
                    ' Vrsta 0 asks for the extended method and any other Vrsta for the turnover
                    ' method; the following decoding is identical for both.
                    If Vrsta = 0 Then
                        ByteDS = WSKnjizenje.KarticeIzvjestajBrziByteExt(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    Else
                        ByteDS = WSKnjizenje.KarticeIzvjestajBrziPrometByte(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    End If
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                    ' For Vrsta 0 each row's GRUPA gets the partner address appended, looked up by
                    ' SIFRA; for example GRUPA "Partner A" with street "Main 1", zip "71000", city
                    ' "Town" and phone "123" becomes "Partner A Main 1 71000 Town Tel:123".
                    If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                        Dim oPartner As classPartneri
                        If Vrsta = 0 Then
                            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                                oPartner = New classPartneri(ds.Tables(0).Rows(i).Item("SIFRA"))
                                If Not oPartner Is Nothing Then
                                    ds.Tables(0).Rows(i).Item("GRUPA") = ds.Tables(0).Rows(i).Item("GRUPA") & " " & oPartner.Ulica & " " & oPartner.Zip & " " & oPartner.GradIme & " Tel:" & oPartner.Tel
                                End If
                                oPartner.Dispose()
                            Next
                        Else
                            ' The rate is read for sValuta on DoDat; when sValuta equals the
                            ' firm's domestic currency it is set to 0, and a rate of 0 skips the
                            ' division below, so amounts stay in domestic currency.
                            Dim dDate As Date = Now
                            Dim dKursIzString As Decimal = classKursnaLista.GetKursNaDatumLINQ(sValuta, DoDat, dDate)
                            If GetFirma.DomVal = sValuta Then dKursIzString = 0
                            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                                oPartner = New classPartneri(ds.Tables(0).Rows(i).Item("SIFRA"))
                                If Not oPartner Is Nothing Then
                                    ds.Tables(0).Rows(i).Item("GRUPA") = ds.Tables(0).Rows(i).Item("GRUPA") & " " & oPartner.Ulica & " " & oPartner.Zip & " " & oPartner.GradIme & " Tel:" & oPartner.Tel
                                End If
                                oPartner.Dispose()
                                ' Converts DUG, POT and SAL by dividing by the rate; with a rate
                                ' of 1.95583, a DUG of 195.583 becomes 100.
                                If dKursIzString <> 0 Then
                                    '					VALUTA 
                                    ds.Tables(0).Rows(i).Item("DUG") = ds.Tables(0).Rows(i).Item("DUG") / dKursIzString
                                    ds.Tables(0).Rows(i).Item("POT") = ds.Tables(0).Rows(i).Item("POT") / dKursIzString
                                    ds.Tables(0).Rows(i).Item("SAL") = ds.Tables(0).Rows(i).Item("SAL") / dKursIzString
                                End If
                            Next
                        End If
                        ' Accepting the changes on the table and on the DataSet leaves the
                        ' rewritten GRUPA and amount values as the current, unmodified state
                        ' before rows are removed.
                        ds.Tables(0).AcceptChanges()
                        ds.AcceptChanges()
                    End If
                    If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                        ' Rows whose DUG, POT and SAL are all zero are removed, looping from the
                        ' end so that RemoveAt does not shift rows that are still to be checked;
                        ' with four rows where rows 1 and 2 are zero, index 2 goes first and index
                        ' 1 is still the right row.
                        For i As Integer = ds.Tables(0).Rows.Count - 1 To 0 Step -1
                            If ds.Tables(0).Rows(i).Item("DUG") = 0D AndAlso ds.Tables(0).Rows(i).Item("POT") = 0D AndAlso ds.Tables(0).Rows(i).Item("SAL") = 0D Then
                                ds.Tables(0).Rows.RemoveAt(i)
                            End If
                        Next
                        ds.Tables(0).AcceptChanges()
                        ds.AcceptChanges()
                    End If

                Catch ex As Exception
                    ' On any failure in fetch, decoding or row rewriting, the client is aborted,
                    ' the error is shown, and construction stops before any caption is set.
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-SaldoKonti Kupaca", ex.ToString)
                    Exit Sub
                End Try

                txtTitle.Text = LR(141)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                ' With SvakiPosebno set, a page break comes before every GroupFooter1 except the
                ' first one printed.
                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                ' Vrsta 1 hides the Detail band and GroupFooter1, leaving the group headers; Vrsta
                ' 2 also hides GroupHeader2 and gives the GroupHeader1 labels and lblPomocna a
                ' white background; Vrsta 0 keeps every band as designed.
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If
                '-----------------------------------------------------
            Case "SaldoKontiDobavljaca"
                '-----------------------------------------------------
                '				SALDO KONTA DOBAVLJACA
                '-----------------------------------------------------
                Try
                    ' The supplier branch uses the same two service methods as the customer
                    ' branch, chosen the same way by Vrsta.
                    If Vrsta = 0 Then
                        ByteDS = WSKnjizenje.KarticeIzvjestajBrziByteExt(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    Else
                        ByteDS = WSKnjizenje.KarticeIzvjestajBrziPrometByte(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    End If
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                Catch ex As Exception
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-SaldoKonti Dobavljaca", ex.ToString)
                    Exit Sub
                End Try

                ' Unlike the customer branch, partner address text is not appended here, and
                ' currency conversion runs only for Vrsta above 0 and outside the Try, after the
                ' client has been closed.
                If Not ds Is Nothing AndAlso ds.Tables.Count > 0 AndAlso Vrsta > 0 Then
                    Dim dDate As Date = Now
                    Dim dKursIzString As Decimal = classKursnaLista.GetKursNaDatumLINQ(sValuta, DoDat, dDate)
                    If GetFirma.DomVal = sValuta Then dKursIzString = 0
                    For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                        If dKursIzString <> 0 Then
                            '					VALUTA 
                            ds.Tables(0).Rows(i).Item("DUG") = ds.Tables(0).Rows(i).Item("DUG") / dKursIzString
                            ds.Tables(0).Rows(i).Item("POT") = ds.Tables(0).Rows(i).Item("POT") / dKursIzString
                            ds.Tables(0).Rows(i).Item("SAL") = ds.Tables(0).Rows(i).Item("SAL") / dKursIzString
                        End If
                    Next
                    ds.Tables(0).AcceptChanges()
                    ds.AcceptChanges()
                End If
                ' The same backward removal of all-zero rows as in the customer branch, so the
                ' supplier report also drops accounts with no debit, credit or balance.
                If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                    For i As Integer = ds.Tables(0).Rows.Count - 1 To 0 Step -1
                        If ds.Tables(0).Rows(i).Item("DUG") = 0D AndAlso ds.Tables(0).Rows(i).Item("POT") = 0D AndAlso ds.Tables(0).Rows(i).Item("SAL") = 0D Then
                            ds.Tables(0).Rows.RemoveAt(i)
                        End If
                    Next
                    ds.Tables(0).AcceptChanges()
                    ds.AcceptChanges()
                End If

                txtTitle.Text = LR(142)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If
                '-----------------------------------------------------
            Case "SaldoKontiOstali"
                '-----------------------------------------------------
                '				SALDO KONTA OSTALE
                '-----------------------------------------------------

                Try
                    ' This branch and the three after it use the base KarticeIzvjestajBrzi method,
                    ' and none of them removes all-zero rows, so such rows stay in the report.
                    ByteDS = WSKnjizenje.KarticeIzvjestajBrziByte(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                Catch ex As Exception
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-SaldoKonti Ostali", ex.ToString)
                Finally
                    WSKnjizenje.Close()
                End Try

                txtTitle.Text = LR(143)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If
                '-----------------------------------------------------

            Case "KarticeKonta"
                '-----------------------------------------------------
                '					KARTICE KONTA
                '-----------------------------------------------------
                Try
                    ByteDS = WSKnjizenje.KarticeIzvjestajBrziByte(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                Catch ex As Exception
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-KarticeKonta", ex.ToString)
                Finally
                    WSKnjizenje.Close()
                End Try

                txtTitle.Text = LR(65)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If
                ' When DrugiJezik is set, GRUPA is replaced by the account code and its second
                ' name, for example SIFRA "2020" with Naziv2Konta "Customers" gives "2020 -
                ' Customers"; this happens before the shared tail sorts by GRUPA, so groups are
                ' ordered by the new text.
                If DrugiJezik AndAlso Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                    Dim oKonta As classKonta
                    For i As Integer = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                        oKonta = New classKonta(ds.Tables(0).Rows(i).Item("SIFRA"))
                        ds.Tables(0).Rows(i).Item("GRUPA") = ds.Tables(0).Rows(i).Item("SIFRA") & " - " & oKonta.Naziv2Konta
                        oKonta.Dispose()
                    Next
                    ds.AcceptChanges()
                End If

            Case "KarticeStalna"
                '-----------------------------------------------------
                '					KARTICE STALNA SREDSTAVA
                '-----------------------------------------------------
                sNizKrypt = String.Empty
                If String.IsNullOrWhiteSpace(Partneri) Then
                    sKrypt = String.Empty
                Else
                    sKrypt = EncryptString(Partneri, sNizKrypt)
                    sKrypt = sNizKrypt & sKrypt
                End If


                Try
                    ' The eighth argument is True here, while the other KarticeIzvjestajBrzi calls
                    ' pass False.
                    ByteDS = WSKnjizenje.KarticeIzvjestajBrziByte(gFirmaGUID, ReportName, ObrJedinice, sKrypt, sValuta, OdDat, DoDat, True, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                Catch ex As Exception
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-KarticeStalna", ex.ToString)
                Finally
                    WSKnjizenje.Close()
                End Try

                txtTitle.Text = LR(95)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                ' The debit, credit and balance column captions use different LR indices in this
                ' branch than in the other five.
                lblDuguje.Text = LR(1036)
                lblPotrazuje.Text = LR(919)
                lblSaldo.Text = LR(900)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If

            Case "KupDob"
                '-----------------------------------------------------
                '				KUPACI DOBAVLJACI KONTA
                '-----------------------------------------------------

                Try
                    ' Same fetch and decoding as the two branches before, but a failure here ends
                    ' construction instead of continuing to the captions.
                    ByteDS = WSKnjizenje.KarticeIzvjestajBrziByte(gFirmaGUID, ReportName, ObrJedinice, Partneri, sValuta, OdDat, DoDat, False, SamoTekuciPeriod, gLanguage, sNizKontaPLU, Zipovano, Greska)
                    WSKnjizenje.Close()
                    If Not String.IsNullOrEmpty(Greska) Then
                        WarningMessage(Greska)
                        Exit Sub
                    Else
                        If Not ByteDS Is Nothing Then
                            Dim stream_ As New System.IO.MemoryStream(ByteDS)
                            If Zipovano Then
                                ds = UnZip_MS_HDD(stream_)
                            Else
                                ds.ReadXml(stream_)
                            End If
                            stream_.Dispose()
                        Else
                            Exit Sub
                        End If
                    End If

                Catch ex As Exception
                    WSKnjizenje.Abort()
                    GlobalServiceMessage("KarticaReportGrupe-KupDob", ex.ToString)
                    Exit Sub
                End Try

                ' The title joins two LR texts with a slash.
                txtTitle.Text = LR(495) & "/" & LR(497)
                txtSubTitle.Text = LR(608) & ":" & FormatDateTime(OdDat, DateFormat.ShortDate) & "  " & LR(609) & ":" & FormatDateTime(DoDat, DateFormat.ShortDate)

                lblRBR.Text = LR(481)
                lblNalog.Text = LR(489)
                lblVN.Text = LR(450)
                lblNalog2.Text = LR(369)
                lblDatNalog.Text = LR(261)
                lblObrJed.Text = LR(1003)
                lblDokument.Text = LR(451)
                lblDok.Text = LR(369)
                lblDatDok.Text = LR(261)
                lblDPO.Text = LR(933)
                lblDuguje.Text = LR(453)
                lblPotrazuje.Text = LR(454)
                lblSaldo.Text = LR(485)
                lblOpis.Text = LR(182)

                lblUkupno.Text = LR(557).ToUpper

                If SvakiPosebno Then
                    GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
                End If
                If Vrsta = 1 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                ElseIf Vrsta = 2 Then
                    Detail.Visible = False
                    GroupFooter1.Visible = False
                    GroupHeader2.Visible = False
                    lblGH1_Grupa.BackColor = Color.White
                    lblGH1_Dug.BackColor = Color.White
                    lblGH1_Pot.BackColor = Color.White
                    lblGH1_Saldo.BackColor = Color.White
                    lblPomocna.BackColor = Color.White
                End If
        End Select

        ' txtValuta shows the requested currency code even when the amounts were left in domestic
        ' currency because sValuta matched it.
        txtValuta.Text = sValuta

        ' FixedResursi runs whether or not any data was loaded, so the header and footer are
        ' filled even for an empty report.
        Call FixedResursi()
        ' The shared tail runs only when decoding produced at least one table; only the first
        ' table is read and the others are left as they are.
        If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
            'izracunaj i upisi rbr u newDT
            Dim nbr As Integer
            'TEKUCA GRUPA
            Dim grupa As String = String.Empty
            'SALDO GRUPE
            Dim rbrgrupa As Decimal
            ' rbrgrupa holds the running balance of the current group and grupa holds that group's
            ' name; starting grupa as empty means a first row with a non-empty GRUPA resets the
            ' balance, which is already 0.
            rbrgrupa = 0

            ' The table is named BrzaKartica to match the DataMember set when binding.
            Dim newDT As New DataTable("BrzaKartica")
            Dim dsW As DataView = New DataView(ds.Tables(0))
            ' Rows are ordered by GRUPA, then GRUPA2, then by the two dates in an order set by
            ' isSortByDok, with ID as the final key so rows with equal dates keep a fixed order;
            ' ToTable copies the rows in that sorted order.
            If Not isSortByDok Then
                dsW.Sort = "GRUPA,GRUPA2,DATNALOG,DATDOK,ID"
            Else
                dsW.Sort = "GRUPA,GRUPA2,DATDOK,DATNALOG,ID"
            End If
            newDT = dsW.ToTable
            ' SAL2 is added to the copy and holds each row's running balance within its group.
            newDT.Columns.Add("SAL2", GetType(Decimal))
            For nbr = 0 To newDT.Rows.Count - 1 Step 1
                ' RBR counts across the whole table from 1 and does not restart per group, and it
                ' needs the service data to carry an RBR column.
                newDT.Rows(nbr).Item("RBR") = nbr + 1

                ' The balance resets when GRUPA changes, which relies on the sort placing each
                ' group's rows together; for group A with SAL 100, -30 and 50, SAL2 is 100, 70 and
                ' 120, and a following group B row with SAL 20 gets SAL2 20.
                If newDT.Rows(nbr).Item("GRUPA") <> grupa Then
                    grupa = newDT.Rows(nbr).Item("GRUPA")
                    rbrgrupa = 0
                End If

                rbrgrupa = rbrgrupa + newDT.Rows(nbr).Item("SAL")
                newDT.Rows(nbr).Item("SAL2") = rbrgrupa
            Next nbr
            newDT.AcceptChanges()

            ' The sorted and numbered copy replaces the first table, so after the Add it is at
            ' index 0 and is bound as the report's data source.
            ds.Tables.RemoveAt(0)
            ds.Tables.Add(newDT)
            Me.DataSource = ds.Tables(0)
            Me.DataMember = "BrzaKartica"
            ' The DataSet is disposed after binding, while the report keeps its reference to the
            ' table through DataSource.
            ds.Dispose()

        End If

        Finally
        ' Runs on every exit from the constructor, including each Exit Sub in the branches.
        Call SetHourGlass(False)
        End Try
    End Sub
    Private Sub FixedResursi()
        txtMojaFirma.Text = GetFirma.FirmaIme
        txtCopyRight.Text = My.Application.Info.Copyright
        If GetFirma.DatumNaDokumentima Then
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If
    End Sub
End Class
