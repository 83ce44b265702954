' Builds a per-employee payroll report by fetching a DataSet from the SolreRel web service,
' reshaping its first table in memory, and binding a copy of that table to the report. The
' constructor picks one of two service calls by report name. It stops early with a warning or a
' logged error when the service returns a message or throws. Otherwise it folds detail rows from
' the second and third tables into fixed category columns of the first table, matched by PLS_ID,
' then derives bases, subtotals, header dates and company fields. The passes must run in order
' (naming, earnings folding, regresi folding, calculations) because the calculations read what the
' folding passes accumulated.
Imports DevExpress.XtraReports.UI

Partial Public Class PLPojedninacniRS
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' All work happens in this constructor after InitializeComponent, so the report is fully
    ''' populated when it is returned. ReportName chooses the service call: "Pojedinacni" uses
    ''' PLZID, MJESEC, GODINA, ENTITET, Radnik and ObrJed, while "PojedinacniRadnik" uses Radnik and
    ''' the GodinaMjesecOd to GodinaMjesecDo range. PLZID also selects the PERIOD text layout.
    ''' MJESEC and GODINA drive the date range header whichever report type is chosen.
    ''' </summary>
    Sub New(ReportName As String, PLZID As Integer, MJESEC As Short, GODINA As Short, ENTITET As Short, Radnik As String, GodinaMjesecOd As Integer, GodinaMjesecDo As Integer, Optional ObrJed As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim i As Integer = 0
        Dim j As Integer = 0
        ' Month number for the header dates, taken as MJESEC minus 800; for example MJESEC 804
        ' gives 4, which later yields a range from 01.04 to 30.04 of GODINA.
        Dim sMjesec As Integer = MJESEC - 800

        ' A "%" filter value is sent to the service as an empty string; any other value, including
        ' the default empty string, passes through unchanged.
        If ObrJed = "%" Then ObrJed = ""

        ' Checked right after the service call, where a non-blank value aborts the report, and
        ' reused at the end to carry exception text from the table copy into the title.
        Dim Poruka As String = String.Empty

        ' Starts as an empty DataSet so the variable is never Nothing; on the success path it is
        ' replaced by the service result, whose first three tables the code below reads.
        Dim dsPojedinacni As New DataSet("PlateDataSet1")

        Dim ws As New SolreRel.SolreRelClient

        ' The client authenticates with the application's global auto-login user name and password
        ' and targets the address resolved for "SolreRel", so both globals must be set before a
        ' report is constructed.
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            If ReportName = "Pojedinacni" Then
                ' Both calls receive Poruka alongside the query parameters, and any non-blank text
                ' in it afterwards is treated as a message from the service.
                dsPojedinacni = ws.PojedinacnaKesa_Izvjestaj(gFirmaGUID, PLZID, MJESEC, GODINA, ENTITET, Poruka, Radnik, ObrJed)
            ElseIf ReportName = "PojedinacniRadnik" Then
                dsPojedinacni = ws.PojedinacnaKesaRadnik_Izvjestaj(gFirmaGUID, Radnik, GodinaMjesecOd, GodinaMjesecDo, Poruka)
            End If
            ' A non-blank message means no usable data: the user is warned and the constructor
            ' returns, leaving the report in its designer state and skipping all processing below.
            If Not String.IsNullOrWhiteSpace(Poruka) Then
                WarningMessage(Poruka)
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception from the call, including communication errors, is reported with its
            ' full text under the "PLPojedinacniReport" tag, and the constructor returns without
            ' binding data.
            GlobalServiceMessage("PLPojedinacniReport", ex.ToString)
            Exit Sub
        Finally

            ' This runs on every exit from the Try, including both Exit Sub paths, so the client
            ' is always closed, or aborted when faulted.
            If ws.State = System.ServiceModel.CommunicationState.Faulted Then
                ws.Abort()
            Else
                ws.Close()
            End If

        End Try

        ' Post-processing runs only when the first table has rows; an empty first table skips
        ' straight to the header fields and is still copied into the report.
        If dsPojedinacni.Tables(0).Rows.Count > 0 Then

            'Promjena naziva
            For i = 0 To dsPojedinacni.Tables(0).Rows.Count - 1

                If PLZID <> -1 Then
                    ' With a specific PLZID the period reads as LR's result for the row's MJESEC,
                    ' then GODINA, then DIO in parentheses; with PLZID -1 it is GODINA followed by
                    ' LR's result for MJESEC, with no DIO part.
                    dsPojedinacni.Tables(0).Rows(i).Item("PERIOD") = LR(dsPojedinacni.Tables(0).Rows(i).Item("MJESEC"), -1) & " " & dsPojedinacni.Tables(0).Rows(i).Item("GODINA") & " (" & dsPojedinacni.Tables(0).Rows(i).Item("DIO") & ")"
                Else
                    dsPojedinacni.Tables(0).Rows(i).Item("PERIOD") = dsPojedinacni.Tables(0).Rows(i).Item("GODINA") & " " & LR(dsPojedinacni.Tables(0).Rows(i).Item("MJESEC"), -1)
                End If

                ' BENEFICIRANI is compared with the string "0"; that value is replaced with
                ' LR(165, -1) and every other value with LR(164, -1), so the column ends up
                ' holding display text rather than the original flag.
                If dsPojedinacni.Tables(0).Rows(i).Item("BENEFICIRANI") = "0" Then
                    dsPojedinacni.Tables(0).Rows(i).Item("BENEFICIRANI") = LR(165, -1)
                Else
                    dsPojedinacni.Tables(0).Rows(i).Item("BENEFICIRANI") = LR(164, -1)
                End If


            Next

            ' Folds each second-table row into the first-table rows with the same PLS_ID by
            ' matching substrings of its lowercased NAZIV. For each category hit, SATI is added to
            ' _C, IZNOS to _I, _O is reset to zero, and _S is overwritten with that row's STOPA,
            ' so with several matching rows the last one's rate wins. For example, two rows named
            ' "Redovan rad" with SATI 80 and 40 raise F41_C by 120. The tests are independent Ifs,
            ' so a name containing keywords of two categories adds to both.
            For i = 0 To dsPojedinacni.Tables(0).Rows.Count - 1

                For j = 0 To dsPojedinacni.Tables(1).Rows.Count - 1

                    ' Every pair of rows is compared, so the pass costs first-table rows times
                    ' second-table rows; a detail row whose PLS_ID matches no first-table row
                    ' contributes nothing.
                    If dsPojedinacni.Tables(0).Rows(i).Item("PLS_ID") = dsPojedinacni.Tables(1).Rows(j).Item("PLS_ID") Then

                        ' Lowercasing makes the keyword test case-insensitive, so "Redovni",
                        ' "REDOVNI" and "redovni" all land in F41.
                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("redovan") OrElse dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("redovni") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F41_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F41_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F41_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F41_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("godiš") OrElse dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("odmor") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F421_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F421_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F421_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F421_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("spriječ") OrElse dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("privremen") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F422_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F422_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F422_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F422_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        ' "praznik" feeds F423 while the later "praz." test feeds F436; a name
                        ' such as "Praz. rad" contains only the abbreviated form and so goes only
                        ' to F436.
                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("praznik") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F423_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F423_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F423_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F423_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("plaćeno") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F424_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F424_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F424_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F424_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("porodilj") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F425_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F425_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F425_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F425_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("krivice") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F426_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F426_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F426_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F426_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("disciplin") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F427_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F427_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F427_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F427_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If


                        ' From here the F43x columns are filled, which the calculation pass sums
                        ' into the F43 subtotal, just as the F42x columns above feed F42.
                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("minuli") OrElse dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("staž") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F431_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F431_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F431_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F431_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("prekovremen") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F432_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F432_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F432_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F432_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("noćn") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F433_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F433_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F433_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F433_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("otežan") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F434_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F434_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F434_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F434_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("učink") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F435_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F435_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F435_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F435_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("praz.") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F436_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F436_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F436_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F436_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("uvećanja") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F437_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F437_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F437_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F437_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If
                        ' "teren", "topl" and "druga primanja" fill F442 to F444; F441 is not
                        ' filled here but by the regresi pass that follows.
                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("teren") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F442_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F442_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F442_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F442_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("topl") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F443_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F443_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F443_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F443_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                        If dsPojedinacni.Tables(1).Rows(j).Item("NAZIV").ToString.ToLower.Contains("druga primanja") Then
                            dsPojedinacni.Tables(0).Rows(i).Item("F444_C") += dsPojedinacni.Tables(1).Rows(j).Item("SATI")
                            dsPojedinacni.Tables(0).Rows(i).Item("F444_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F444_S") = dsPojedinacni.Tables(1).Rows(j).Item("STOPA")
                            dsPojedinacni.Tables(0).Rows(i).Item("F444_I") += dsPojedinacni.Tables(1).Rows(j).Item("IZNOS")
                        End If

                    End If

                Next

            Next

            'Regresi
            For i = 0 To dsPojedinacni.Tables(0).Rows.Count - 1

                ' Folds third-table rows, matched by PLS_ID, into the first table. Transport names
                ' go to F441, and every other name adds its IZNOS to F444_I, on top of anything
                ' the "druga primanja" rows already put there. This must run before the
                ' calculation pass so the F44 totals include these amounts.
                For j = 0 To dsPojedinacni.Tables(2).Rows.Count - 1

                    If dsPojedinacni.Tables(0).Rows(i).Item("PLS_ID") = dsPojedinacni.Tables(2).Rows(j).Item("PLS_ID") Then

                        If dsPojedinacni.Tables(2).Rows(j).Item("NAZIV").ToString.ToLower.Contains("prevoz") OrElse dsPojedinacni.Tables(2).Rows(j).Item("NAZIV").ToString.ToLower.Contains("prijevoz") Then
                            ' F441 hours, base and rate are forced to zero on each transport
                            ' match, so the later rate check skips F441, its base stays zero, and
                            ' only F441_I accumulates.
                            dsPojedinacni.Tables(0).Rows(i).Item("F441_C") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F441_O") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F441_S") = 0D
                            dsPojedinacni.Tables(0).Rows(i).Item("F441_I") += dsPojedinacni.Tables(2).Rows(j).Item("IZNOS")
                        Else
                            dsPojedinacni.Tables(0).Rows(i).Item("F444_I") += dsPojedinacni.Tables(2).Rows(j).Item("IZNOS")
                        End If

                    End If

                Next

            Next

            'Izračuni
            For i = 0 To dsPojedinacni.Tables(0).Rows.Count - 1

                ' Derives each base as amount times 100 divided by rate; for example F41_I 250
                ' with F41_S 5 gives F41_O 5000. A zero rate skips the division, leaving the base
                ' at its current value, which is zero for any category the folding pass touched.
                If dsPojedinacni.Tables(0).Rows(i).Item("F41_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F41_O") = dsPojedinacni.Tables(0).Rows(i).Item("F41_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F41_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F421_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F421_O") = dsPojedinacni.Tables(0).Rows(i).Item("F421_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F421_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F422_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F422_O") = dsPojedinacni.Tables(0).Rows(i).Item("F422_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F422_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F423_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F423_O") = dsPojedinacni.Tables(0).Rows(i).Item("F423_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F423_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F424_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F424_O") = dsPojedinacni.Tables(0).Rows(i).Item("F424_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F424_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F425_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F425_O") = dsPojedinacni.Tables(0).Rows(i).Item("F425_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F425_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F426_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F426_O") = dsPojedinacni.Tables(0).Rows(i).Item("F426_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F426_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F427_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F427_O") = dsPojedinacni.Tables(0).Rows(i).Item("F427_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F427_S")

                ' F42 sums the seven columns F421 to F427 for hours, base and amount; F41 stays
                ' outside every subtotal.
                dsPojedinacni.Tables(0).Rows(i).Item("F42_C") = dsPojedinacni.Tables(0).Rows(i).Item("F421_C") + dsPojedinacni.Tables(0).Rows(i).Item("F422_C") + dsPojedinacni.Tables(0).Rows(i).Item("F423_C") + dsPojedinacni.Tables(0).Rows(i).Item("F424_C") + dsPojedinacni.Tables(0).Rows(i).Item("F425_C") + dsPojedinacni.Tables(0).Rows(i).Item("F426_C") + dsPojedinacni.Tables(0).Rows(i).Item("F427_C")
                dsPojedinacni.Tables(0).Rows(i).Item("F42_O") = dsPojedinacni.Tables(0).Rows(i).Item("F421_O") + dsPojedinacni.Tables(0).Rows(i).Item("F422_O") + dsPojedinacni.Tables(0).Rows(i).Item("F423_O") + dsPojedinacni.Tables(0).Rows(i).Item("F424_O") + dsPojedinacni.Tables(0).Rows(i).Item("F425_O") + dsPojedinacni.Tables(0).Rows(i).Item("F426_O") + dsPojedinacni.Tables(0).Rows(i).Item("F427_O")
                dsPojedinacni.Tables(0).Rows(i).Item("F42_I") = dsPojedinacni.Tables(0).Rows(i).Item("F421_I") + dsPojedinacni.Tables(0).Rows(i).Item("F422_I") + dsPojedinacni.Tables(0).Rows(i).Item("F423_I") + dsPojedinacni.Tables(0).Rows(i).Item("F424_I") + dsPojedinacni.Tables(0).Rows(i).Item("F425_I") + dsPojedinacni.Tables(0).Rows(i).Item("F426_I") + dsPojedinacni.Tables(0).Rows(i).Item("F427_I")

                ' Same base derivation for the F43x columns, which must come before the F43 sums
                ' that read their results.
                If dsPojedinacni.Tables(0).Rows(i).Item("F431_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F431_O") = dsPojedinacni.Tables(0).Rows(i).Item("F431_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F431_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F432_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F432_O") = dsPojedinacni.Tables(0).Rows(i).Item("F432_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F432_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F433_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F433_O") = dsPojedinacni.Tables(0).Rows(i).Item("F433_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F433_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F434_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F434_O") = dsPojedinacni.Tables(0).Rows(i).Item("F434_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F434_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F435_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F435_O") = dsPojedinacni.Tables(0).Rows(i).Item("F435_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F435_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F436_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F436_O") = dsPojedinacni.Tables(0).Rows(i).Item("F436_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F436_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F437_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F437_O") = dsPojedinacni.Tables(0).Rows(i).Item("F437_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F437_S")

                ' F43 aggregates F431 through F437 in the same way as F42.
                dsPojedinacni.Tables(0).Rows(i).Item("F43_C") = dsPojedinacni.Tables(0).Rows(i).Item("F431_C") + dsPojedinacni.Tables(0).Rows(i).Item("F432_C") + dsPojedinacni.Tables(0).Rows(i).Item("F433_C") + dsPojedinacni.Tables(0).Rows(i).Item("F434_C") + dsPojedinacni.Tables(0).Rows(i).Item("F435_C") + dsPojedinacni.Tables(0).Rows(i).Item("F436_C") + dsPojedinacni.Tables(0).Rows(i).Item("F437_C")
                dsPojedinacni.Tables(0).Rows(i).Item("F43_O") = dsPojedinacni.Tables(0).Rows(i).Item("F431_O") + dsPojedinacni.Tables(0).Rows(i).Item("F432_O") + dsPojedinacni.Tables(0).Rows(i).Item("F433_O") + dsPojedinacni.Tables(0).Rows(i).Item("F434_O") + dsPojedinacni.Tables(0).Rows(i).Item("F435_O") + dsPojedinacni.Tables(0).Rows(i).Item("F436_O") + dsPojedinacni.Tables(0).Rows(i).Item("F437_O")
                dsPojedinacni.Tables(0).Rows(i).Item("F43_I") = dsPojedinacni.Tables(0).Rows(i).Item("F431_I") + dsPojedinacni.Tables(0).Rows(i).Item("F432_I") + dsPojedinacni.Tables(0).Rows(i).Item("F433_I") + dsPojedinacni.Tables(0).Rows(i).Item("F434_I") + dsPojedinacni.Tables(0).Rows(i).Item("F435_I") + dsPojedinacni.Tables(0).Rows(i).Item("F436_I") + dsPojedinacni.Tables(0).Rows(i).Item("F437_I")

                ' F441_S is zero after any transport match, so this line only acts on rows where
                ' the service supplied a nonzero F441_S and no transport row matched.
                If dsPojedinacni.Tables(0).Rows(i).Item("F441_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F441_O") = dsPojedinacni.Tables(0).Rows(i).Item("F441_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F441_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F442_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F442_O") = dsPojedinacni.Tables(0).Rows(i).Item("F442_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F442_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F443_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F443_O") = dsPojedinacni.Tables(0).Rows(i).Item("F443_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F443_S")
                If dsPojedinacni.Tables(0).Rows(i).Item("F444_S") <> 0 Then dsPojedinacni.Tables(0).Rows(i).Item("F444_O") = dsPojedinacni.Tables(0).Rows(i).Item("F444_I") * 100 / dsPojedinacni.Tables(0).Rows(i).Item("F444_S")

                ' F44 adds only the four columns F441 to F444.
                dsPojedinacni.Tables(0).Rows(i).Item("F44_C") = dsPojedinacni.Tables(0).Rows(i).Item("F441_C") + dsPojedinacni.Tables(0).Rows(i).Item("F442_C") + dsPojedinacni.Tables(0).Rows(i).Item("F443_C") + dsPojedinacni.Tables(0).Rows(i).Item("F444_C")
                dsPojedinacni.Tables(0).Rows(i).Item("F44_O") = dsPojedinacni.Tables(0).Rows(i).Item("F441_O") + dsPojedinacni.Tables(0).Rows(i).Item("F442_O") + dsPojedinacni.Tables(0).Rows(i).Item("F443_O") + dsPojedinacni.Tables(0).Rows(i).Item("F444_O")
                dsPojedinacni.Tables(0).Rows(i).Item("F44_I") = dsPojedinacni.Tables(0).Rows(i).Item("F441_I") + dsPojedinacni.Tables(0).Rows(i).Item("F442_I") + dsPojedinacni.Tables(0).Rows(i).Item("F443_I") + dsPojedinacni.Tables(0).Rows(i).Item("F444_I")

                ' Splits LICNIODBITAKIZNOS at 1000. Up to 1000, all of it goes to LO_OSNOVNI and
                ' LO_PK is zero. Above that, LO_OSNOVNI is capped at 1000 and the rest goes to
                ' LO_PK, so 1500 gives 1000 and 500. The two parts always sum to the original
                ' amount.
                If dsPojedinacni.Tables(0).Rows(i).Item("LICNIODBITAKIZNOS") <= 1000D Then
                    dsPojedinacni.Tables(0).Rows(i).Item("LO_OSNOVNI") = dsPojedinacni.Tables(0).Rows(i).Item("LICNIODBITAKIZNOS")
                    dsPojedinacni.Tables(0).Rows(i).Item("LO_PK") = 0D
                Else
                    dsPojedinacni.Tables(0).Rows(i).Item("LO_OSNOVNI") = 1000D
                    dsPojedinacni.Tables(0).Rows(i).Item("LO_PK") = dsPojedinacni.Tables(0).Rows(i).Item("LICNIODBITAKIZNOS") - 1000
                End If


            Next

            ' Commits all edits so the table copied into the report carries rows in the Unchanged
            ' state instead of Modified.
            dsPojedinacni.Tables(0).AcceptChanges()
            dsPojedinacni.AcceptChanges()

        End If

        Dim oddana As String = ""
        Dim doDana As String = ""

        ' The range start is always the first of the month, formatted day.month.year with the
        ' month padded to two digits; for example sMjesec 4 gives "01.04." followed by GODINA.
        oddana = "01." & sMjesec.ToString.PadLeft(2, CChar("0")) & "." & GODINA.ToString

        ' Picks the last day of the month: 30 for months 4, 6, 9 and 11, and 29 or 28 for month 2
        ' depending on Date.IsLeapYear. Every other value gets 31, including numbers outside 1 to
        ' 12. Date.IsLeapYear throws for a year outside 1 to 9999.
        Select Case sMjesec
            Case 4, 6, 9, 11
                doDana = "30."
            Case 2
                If Date.IsLeapYear(GODINA) Then
                    doDana = "29."
                Else
                    doDana = "28."
                End If
            Case Else
                doDana = "31."
        End Select

        ' Appends the same padded month and year, so sMjesec 2 in a non-leap GODINA ends as
        ' "28.02." followed by the year.
        doDana = doDana & sMjesec.ToString.PadLeft(2, CChar("0")) & "." & GODINA.ToString

        ' Both date fields are filled even when the first table was empty, since they depend only
        ' on the constructor arguments.
        Me.txtOdDana.Text = oddana
        Me.txtDoDana.Text = doDana

        ' The company header comes from GetFirma, called once per field; the address line joins
        ' Adresa and GradIme with a comma and no space.
        Me.txtFirma1.Text = GetFirma().FirmaIme
        Me.txtFirma2.Text = GetFirma().Adresa & "," & GetFirma().GradIme
        Me.txtFirma3.Text = GetFirma().JIB
        Me.txtFirma4.Text = GetFirma().BankaPlate
        Me.txtFirma5.Text = GetFirma().RacunPlate


        FixedResursi()

        Try
            ' Only the processed first table reaches the report; the second and third tables
            ' served only as input to the folding passes.
            PlateDataSet1.Tables.Clear()
            ' Copy is needed because a DataTable that already belongs to dsPojedinacni cannot be
            ' added to another DataSet.
            PlateDataSet1.Tables.Add(dsPojedinacni.Tables(0).Copy)
        Catch ex As Exception
            Poruka = ex.ToString
        End Try


        ' Reaching this point means the service message was empty or whitespace. A copy failure
        ' overwrites it with the exception text, and any non-empty value, whitespace included,
        ' replaces the report title.
        If Poruka <> "" Then
            Me.txtTitle.Text = Poruka
        End If

    End Sub


End Class
