''' <summary>
''' Builds a ledger-card report in the constructor. It calls the CloudGK WCF service once to get a
''' DataSet, sets localized titles and column captions for the report kind, then sorts, renumbers
''' and copies the rows into Izvjestaji1. ReportName chooses one of six branches. Each branch builds
''' an encrypted company token, makes one service call, and closes or aborts the client in its
''' Finally block, so the client serves only that call. FixedResursi fills the footer after the
''' Select, and rows reach the report only when ErrorMessage is blank and the service returned at
''' least one table.
''' </summary>
Public Class KarticaReport


    ''' <summary>
    ''' Datum, Valuta, IsPromet and SamoTekuciPeriod go straight to the service call. Naziv feeds
    ''' the subtitle. SortPoDatDok = 0 sorts by posting date first, and any other value sorts by
    ''' document date first. ZbogCrneListe changes the endpoint and the call only when ReportName is
    ''' "Kupci", but it changes the footer company name for every kind. A ReportName that matches no
    ''' Case makes no service call, so dst stays the empty DataSet and no rows are loaded.
    ''' </summary>
    Public Sub New(ReportName As String, Sifra As String, Datum As Date, Naziv As String, Valuta As String, IsPromet As Boolean, SamoTekuciPeriod As Boolean, Optional ByVal DoDat As Date = Nothing, Optional ByVal Vrsta As Short = 0, Optional SvakiPosebno As Boolean = False, Optional ByVal ZbogCrneListe As Boolean = False, Optional ByVal IsDrugiJezik As Boolean = False, Optional ByVal SortPoDatDok As Short = 0)


        InitializeComponent()

        Dim dst As New DataSet
        Dim ErrorMessage As String = String.Empty

        ' Paired with SetHourGlass(False) at the end of the constructor, after the rows are
        ' loaded.
        SetHourGlass(True)

        ' Credentials come from the global auto-login values and are set before any call, since
        ' each branch uses this client for its only request.
        Dim Cloud = New CloudGK.CloudGKClient()
        Cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Cloud.ClientCredentials.UserName.Password = gAutoLoginPassword

        ' The fixed address is used only for the blacklist customer card. Every other combination,
        ' including ZbogCrneListe with a different ReportName, resolves the address through
        ' Get_BL_Service_URI.
        If ZbogCrneListe AndAlso ReportName = "Kupci" Then
            Cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress("https://www4.provider-host.example/bl/CloudGK.svc")
        Else
            Cloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))
        End If

        Me.lblPomocna.Text = " "

        Select Case ReportName

            Case "Konta"

                ' The token joins three localized resource strings with "|" and encrypts the
                ' result. Whatever EncryptIV holds after EncryptString is then prepended, so the
                ' service receives the IV and the ciphertext as one string. The same four lines
                ' recur in every branch.
                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    ' The service fills ErrorMessage. A non-blank value both raises the warning
                    ' below and, later, stops the rows from being loaded, even if dst came back
                    ' with tables.
                    dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "Konta", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    ' If the call throws, dst keeps the empty DataSet created at the start, so the
                    ' table check later skips loading and the report shows only headers.
                    GlobalServiceMessage("KarticaReport-Konta", ex.ToString)
                Finally
                    ' The channel is closed on success, or aborted when faulted. Cloud cannot be used
                    ' again after this.
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then
                        Cloud.Abort()
                    Else
                        Cloud.Close()
                    End If
                End Try

                ' The second-language description is applied only in the Konta branch. Rows.Find
                ' searches cacheKonta by its primary key, and Naziv keeps the caller's value when
                ' Sifra is not cached.
                If IsDrugiJezik Then

                    Dim dRow As DataRow
                    dRow = classKonta.cacheKonta.Rows.Find(Sifra)

                    If dRow IsNot Nothing Then
                        Naziv = NullToPrazno(dRow("K_OPISKONTA2"))
                    End If

                End If

                ' Captions are set after the call whatever its outcome, so a failed fetch still
                ' yields a titled, empty report.
                Me.txtTitle.Text = LR(65).ToUpper 'KARTICA KONTA
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                Me.txtSubTitle2.Text = String.Empty
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                Me.lblDuguje.Text = LR(453) 'duguje
                Me.lblPotrazuje.Text = LR(454) 'potrazuje
                Me.lblSaldo.Text = LR(485) 'saldo
                Me.lblOpis.Text = LR(182) 'opis
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno

            Case "Kupci"

                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    If ZbogCrneListe Then
                        ' The blacklist call takes only Sifra, a fixed code and the token, and it
                        ' does not receive ErrorMessage. On this path ErrorMessage stays empty, so
                        ' only a Nothing result or zero tables prevents loading.
                        dst = Cloud.KarticeIzvjestajBrziCrnaLista(Sifra, "4200000000001", CompanySHA)
                    Else
                        dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "Kupci", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)
                    End If

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    GlobalServiceMessage("KarticaReport-Kupci", ex.ToString)
                Finally
                    ' Same close-or-abort rule as in the Konta branch: a faulted channel must be
                    ' aborted, because Close on it would throw.
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then Cloud.Abort() Else Cloud.Close()
                End Try

                Me.txtTitle.Text = LR(64) & " - " & LR(152) 'POMOĆNA KNJIGA  - KUPCI
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                ' Only the partner kinds (Kupci, Dobavljaci, Ostali) fill the second subtitle with
                ' partner info. Konta, StalnoSredstvo and Usluga clear it.
                Me.txtSubTitle2.Text = classPartneri.GetPartnerOsnovniInfo(Sifra)
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                Me.lblDuguje.Text = LR(453) 'duguje
                Me.lblPotrazuje.Text = LR(454) 'potrazuje
                Me.lblSaldo.Text = LR(485) 'saldo
                Me.lblOpis.Text = LR(182) 'opis
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno

            Case "Dobavljaci"

                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "Dobavljaci", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    GlobalServiceMessage("KarticaReport-Dobavljaci", ex.ToString)
                Finally
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then Cloud.Abort() Else Cloud.Close()
                End Try

                Me.txtTitle.Text = LR(64) & " - " & LR(153) 'POMOĆNA KNJIGA  - DOBAVLJAČI
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                Me.txtSubTitle2.Text = classPartneri.GetPartnerOsnovniInfo(Sifra)
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                Me.lblDuguje.Text = LR(453) 'duguje
                Me.lblPotrazuje.Text = LR(454) 'potrazuje
                Me.lblSaldo.Text = LR(485) 'saldo
                Me.lblOpis.Text = LR(182) 'opis
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno

            Case "Ostali"

                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "Ostali", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    GlobalServiceMessage("KarticaReport-Ostali", ex.ToString)
                Finally
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then Cloud.Abort() Else Cloud.Close()
                End Try

                Me.txtTitle.Text = LR(64) & " - " & LR(154) 'POMOĆNA KNJIGA  - OSTALI
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                Me.txtSubTitle2.Text = classPartneri.GetPartnerOsnovniInfo(Sifra)
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                Me.lblDuguje.Text = LR(453) 'duguje
                Me.lblPotrazuje.Text = LR(454) 'potrazuje
                Me.lblSaldo.Text = LR(485) 'saldo
                Me.lblOpis.Text = LR(182) 'opis
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno

            Case "StalnoSredstvo"

                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "StalnoSredstvo", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    GlobalServiceMessage("KarticaReport-StalnoSredstvo", ex.ToString)
                Finally
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then Cloud.Abort() Else Cloud.Close()
                End Try

                Me.txtTitle.Text = LR(904).ToUpper 'STALNA SREDSTVA
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                Me.txtSubTitle2.Text = String.Empty
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                ' Fixed assets reuse the same debit, credit and balance columns. Only their
                ' captions change here, to purchase value, write-off and present value.
                Me.lblDuguje.Text = LR(1036) 'nabavna vrijednost
                Me.lblPotrazuje.Text = LR(919) 'o/purav
                Me.lblSaldo.Text = LR(900) 'sadašnja vrijednost
                Me.lblOpis.Text = LR(182) 'opis
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno

            Case "Usluga"

                Dim CompanySHA As String = LR(2747) & "|" & LR(104) & "|" & LR(618)
                Dim EncryptIV As String = String.Empty
                CompanySHA = EncryptString(CompanySHA, EncryptIV)
                CompanySHA = EncryptIV & CompanySHA

                Try

                    dst = Cloud.KarticeIzvjestajiBrzi(gFirmaGUID, "Usluga", Sifra, "", "", Valuta, Datum, Nothing, CompanySHA, IsPromet, SamoTekuciPeriod, ErrorMessage)

                    If Not String.IsNullOrWhiteSpace(ErrorMessage) Then
                        WarningMessage(ErrorMessage)
                    End If

                Catch ex As Exception
                    GlobalServiceMessage("KarticaReport-Usluga", ex.ToString)
                Finally
                    If Cloud.State = System.ServiceModel.CommunicationState.Faulted Then Cloud.Abort() Else Cloud.Close()
                End Try

                Me.txtTitle.Text = LR(1300).ToUpper 'KARTICA USLUGE
                Me.txtSubTitle.Text = Sifra & " - " & Naziv
                Me.txtSubTitle2.Text = String.Empty
                Me.lblValuta.Text = "(" & Valuta & ")"
                Me.lblRBR.Text = LR(481) 'rbr
                Me.lblNalog.Text = LR(489) 'nalog
                Me.lblVN.Text = LR(450) 'vn
                Me.lblNalog2.Text = LR(369) 'nalog
                Me.lblDatNalog.Text = LR(261) 'datum
                Me.lblObrJed.Text = LR(1003) 'obrjed
                Me.lblDokument.Text = LR(451) 'dokument
                Me.lblDok.Text = LR(369) 'broj
                Me.lblDatDok.Text = LR(261) 'datum
                Me.lblDPO.Text = LR(933) 'dpo
                ' For services the same three columns hold quantities in, quantities out and the
                ' resulting stock, and the description column gets a different caption.
                Me.lblDuguje.Text = LR(929) 'kol ulaz
                Me.lblPotrazuje.Text = LR(1209) 'kol izlaz
                Me.lblSaldo.Text = LR(1210) 'stanje
                Me.lblOpis.Text = LR(495) 'br. sluzbenog lista
                Me.lblUkupno.Text = LR(557).ToUpper 'ukupno
        End Select

        ' Called after the Select, so the footer is filled even when the fetch failed or
        ' ReportName matched no branch.
        FixedResursi(ZbogCrneListe)

        ' All three conditions must hold. For example, a service warning with three returned rows
        ' still leaves Izvjestaji1 untouched.
        If String.IsNullOrWhiteSpace(ErrorMessage) AndAlso dst IsNot Nothing AndAlso dst.Tables.Count > 0 Then

            Dim TableForReport As DataTable = New DataTable("BrzaKartica")
            ' Only the first returned table is used. It must contain the DATNALOG, DATDOK, ID and
            ' RBR columns, because the sort and the renumbering below refer to them.
            Dim TempView As DataView = New DataView(dst.Tables(0))

            ' ID breaks ties. With SortPoDatDok = 0, two rows with the same DATNALOG and DATDOK
            ' come out in ascending ID order.
            If SortPoDatDok = 0 Then
                TempView.Sort = "DATNALOG, DATDOK, ID"
            Else
                TempView.Sort = "DATDOK, DATNALOG, ID"
            End If

            ' ToTable copies the rows in view order, so the renumbering below follows the chosen
            ' sort rather than the service's order.
            TableForReport = TempView.ToTable
            ' RBR is rewritten as 1..n in display order. For example, three rows sorted as IDs 7,
            ' 2 and 5 get RBR 1, 2 and 3.
            For r As Integer = 0 To TableForReport.Rows.Count - 1
                TableForReport.Rows(r).Item("RBR") = r + 1
            Next
            ' Accepting changes leaves the renumbered rows Unchanged instead of Modified.
            TableForReport.AcceptChanges()

            ' The unsorted source is removed first, so the set holds only the sorted table and no
            ' two tables share a name when it is added.
            dst.Tables.RemoveAt(0)
            dst.Tables.Add(TableForReport)

            ' A copy is added because dst is disposed just below and a DataTable can belong to
            ' only one DataSet. Adding dst's own table to Izvjestaji1 would throw.
            Me.Izvjestaji1.Tables.Clear()
            Me.Izvjestaji1.Tables.Add(dst.Tables("BrzaKartica").Copy)

        End If

        ' Izvjestaji1 keeps its independent copy, so disposing dst here does not affect the loaded
        ' report.
        If dst IsNot Nothing Then dst.Dispose()

        SetHourGlass(False)

    End Sub

    Private Sub FixedResursi(Optional ByVal ZbogCrneliste As Boolean = False)

        ' In blacklist mode a fixed literal name replaces the company's own name, and this applies
        ' to any ReportName.
        If ZbogCrneliste Then
            Me.txtMojaFirma.Text = "Firma Primjer"
        Else
            Me.txtMojaFirma.Text = GetFirma.FirmaIme
        End If

        Me.txtCopyRight.Text = My.Application.Info.Copyright
        ' The user is shown as Ime, the first letter of Prezime and a period. Strings.Left yields
        ' an empty string when Prezime is empty, so a missing surname leaves just Ime followed by
        ' ". ".
        If GetFirma.DatumNaDokumentima Then
            ' Now is appended in the default date-time format.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". " & Now
        Else
            ' Without the date setting, the text ends after the initial, its period and a trailing
            ' space.
            Me.txtUser.Text = GetUser.Ime & " " & Strings.Left(GetUser.Prezime, 1) & ". "
        End If


    End Sub

End Class
