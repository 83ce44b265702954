' Builds the data for a label report and fills the report's company header. Rows come from the
' CloudRMServisi service, by document ID with an encrypted sort string when DT is Nothing, or by
' posting a copy of DT with Sklad and VS otherwise. The rows then go through passes in a fixed
' order: barcodes, prices, rows added from the price cache, label copies, then years and dates.
' Because rows are added from the cache before the copy passes, those rows are copied too. At the
' end the "RobnoTablica" table is copied into RmIzvjestaji1 and the fetched DataSet is disposed.
Imports LineWin
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport12x5DD
    Sub New(ByVal RMZ_ID As Int32, VS As Int16, ByVal Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0,
                Optional PozivIzPomDok As Boolean = False, Optional TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.",
            Optional VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim isCjenovnik As Boolean = False
        Dim dsSet1 As New DataSet("Izvjestaji1")

        ' The proxy's credentials and endpoint are set once here and shared by both service calls
        ' below.
        Dim Proxy As New CloudRMServisi.CloudRMServisiClient
        Dim sError As String = String.Empty
        Proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        Proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try
                isCjenovnik = False
                Dim strEncrypted As String = ""
                Dim key As String = ""
                ' The Sort text is encrypted and prefixed with key before it is sent to
                ' PrintLabele.
                strEncrypted = EncryptString(Sort, key)
                strEncrypted = key & strEncrypted
                dsSet1 = Proxy.PrintLabele(gFirmaGUID, RMZ_ID, strEncrypted, sError)
                ' On success the channel is closed. On any exception it is aborted instead, and
                ' the constructor returns early, so the report keeps no rows from this call.
                Proxy.Close()
                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Return
                End If
            Catch ex As Exception
                Proxy.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Return
            End Try
        Else
            Try
                isCjenovnik = True
                Dim ds As New DataSet("DS")
                Dim dt1 As New DataTable
                ' DT is copied because a DataTable can belong to only one DataSet. Renaming and
                ' adding a copy leaves the caller's table untouched.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds.Tables.Add(dt1)
                dsSet1 = Proxy.PrintLabele_Cjenovnik(gFirmaGUID, ds, Sklad, VS, sError)
                Proxy.Close()
                ds.Dispose()
                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Return
                End If

            Catch ex As Exception
                Proxy.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Return
            End Try

        End If

        Dim i, j As Integer
        ' Either barcodes come from DT's UNESENIBARKOD for the first row whose SKC_SIFRA matches,
        ' or each row's code is looked up through classArtikalBarkodovi. The lookup object is
        ' disposed in Finally even when the lookup fails.
        If PozivIzPomDok Then
            For i = 0 To dsSet1.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If dsSet1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        dsSet1.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To dsSet1.Tables(0).Rows.Count - 1
                Dim pom As New classArtikalBarkodovi(dsSet1.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    dsSet1.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = pom.DajPrviBarKod_LINQ
                Catch ex As Exception
                    ' A failed barcode lookup keeps the row's current barcode and goes on with
                    ' the next row.
                Finally
                    pom.Dispose()
                End Try
            Next
        End If
        dsSet1.AcceptChanges()

        If VS <> 2 Then
            If Not KaoMPC Then
                For i = 0 To dsSet1.Tables(0).Rows.Count - 1
                    dsSet1.Tables(0).Rows(i)("RMS_MPC") = dsSet1.Tables(0).Rows(i)("RMS_VPC")
                Next
                dsSet1.AcceptChanges()
            End If
        End If


        If Not DT Is Nothing Then
            Dim flag As Boolean
            Dim KljucCache(1) As Object
            ' DT rows whose code matches no returned row are added from the cache, keyed by (Sklad,
            ' SKC_SIFRA). They get blank text and package 1. Rows missing from the cache are
            ' dropped.
            For i = 0 To DT.Rows.Count - 1
                flag = False
                For j = 0 To dsSet1.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = dsSet1.Tables(0).Rows(j)("RMS_SIFRA") Then
                        flag = True
                        Exit For
                    End If
                Next

                If Not flag Then
                    KljucCache(0) = Sklad
                    KljucCache(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find needs the cache's primary key to have two columns in the same order as
                    ' KljucCache: Sklad first, then the code.
                    Dim row As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(KljucCache)
                    If Not row Is Nothing Then
                        Dim newRow As DataRow = dsSet1.Tables(0).NewRow
                        newRow("RMS_SIFRA") = row("SKC_SIFRA")
                        newRow("RMZ_DOK") = " "
                        newRow("ART_NAZIV") = row("ART_NAZIV")
                        newRow("RMZ_TKM") = " "
                        newRow("RMS_UNESENIBARKOD") = " "
                        newRow("ART_PAKOVANJE") = 1
                        newRow("ART_JM") = row("ART_JM")
                        newRow("RMS_VPC") = row("SKC_CIJENABEZ")
                        newRow("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, row("SKC_CIJENABEZ"), row("SKC_CIJENASA"))
                        dsSet1.Tables(0).Rows.Add(newRow)
                    End If
                End If
            Next
        End If

        ' Each For bound is evaluated once, at loop start, so rows appended by ImportRow are not
        ' visited again and are not copied a second time. Starting j at 2 counts the original row
        ' as the first label.
        If isPaketi Then
            For i = 0 To dsSet1.Tables(0).Rows.Count - 1
                If NullToNula(dsSet1.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(dsSet1.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If dsSet1.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        dsSet1.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    ' Package count 0 becomes 1 to avoid dividing by zero. The quotient is rounded up:
                    ' 14 / 4 = 3.5 becomes 4 labels, and 10 / 4 = 2.5 becomes 3.
                    Dim BrojPonavljanja As Integer = CInt(Math.Ceiling(CInt(dsSet1.Tables(0).Rows(i)("RMS_ULAZ") + dsSet1.Tables(0).Rows(i)("RMS_IZLAZ")) / dsSet1.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j = 2 To BrojPonavljanja
                        dsSet1.Tables(0).ImportRow(dsSet1.Tables(0).Rows(i))
                    Next j
                End If
            Next i
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            ' For a document, the copy count is RMS_ULAZ + RMS_IZLAZ. For example, 3 + 0 gives two
            ' imports, which makes three labels. When VD is 72, RMS_ZAVISNI_NIV is used as the
            ' count instead.
            If DT Is Nothing Then
                For i = 0 To dsSet1.Tables(0).Rows.Count - 1

                    If VD = 72 Then
                        If CInt(dsSet1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To dsSet1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                dsSet1.Tables(0).ImportRow(dsSet1.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If dsSet1.Tables(0).Rows(i)("RMS_ULAZ") + dsSet1.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            For j = 2 To (dsSet1.Tables(0).Rows(i)("RMS_ULAZ") + dsSet1.Tables(0).Rows(i)("RMS_IZLAZ"))
                                dsSet1.Tables(0).ImportRow(dsSet1.Tables(0).Rows(i))
                            Next j
                        End If
                    End If

                Next i
            Else
                ' For a price list, each DT row matching the code adds KOL - 1 copies, so KOL 5
                ' gives four copies. If several DT rows share a code, each of them adds its own
                ' copies.
                For i = 0 To dsSet1.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If dsSet1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j)("KOL") Step 1
                                dsSet1.Tables(0).ImportRow(dsSet1.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        ' RMS_SERBR is filled with the year of RMZ_DATDOK, or with an empty string when there is
        ' no date.
        For i = 0 To dsSet1.Tables(0).Rows.Count - 1
            If NullToPrazno(dsSet1.Tables(0).Rows(i)("RMZ_DATDOK")) = "" Then
                dsSet1.Tables(0).Rows(i)("RMS_SERBR") = ""
            Else
                dsSet1.Tables(0).Rows(i)("RMS_SERBR") = Year(dsSet1.Tables(0).Rows(i)("RMZ_DATDOK"))
            End If
        Next
        dsSet1.AcceptChanges()

        For i = 0 To dsSet1.Tables(0).Rows.Count - 1
            ' The email is appended in parentheses to each address. An empty email still leaves "
            ' ()" behind.
            dsSet1.Tables(0).Rows(i)("PR_ADRESA") = dsSet1.Tables(0).Rows(i)("PR_ADRESA") & " (" & dsSet1.Tables(0).Rows(i)("PR_EMAIL") & ")"
            dsSet1.Tables(0).Rows(i)("UV_ADRESA") = dsSet1.Tables(0).Rows(i)("UV_ADRESA") & " (" & dsSet1.Tables(0).Rows(i)("UV_EMAIL") & ")"
            ' On the document path, the expiry date is RMZ_DATDOK plus ART_DANITRAJANJA days. For
            ' example, 30 days gives the date a month later, and null days gives the document date
            ' itself. On the price-list path, today's date replaces RMZ_DATDOK and expiry counts
            ' from today. If a date conversion fails, the empty Catch leaves that row's fields as
            ' they were and moves on.
            Try
                If Not isCjenovnik Then
                    dsSet1.Tables(0).Rows(i)("DATUM_TRAJANJA") = FormatDateTime(DateAdd(DateInterval.Day, NullToNula(dsSet1.Tables(0).Rows(i)("ART_DANITRAJANJA")), dsSet1.Tables(0).Rows(i)("RMZ_DATDOK")), DateFormat.ShortDate)

                Else
                    dsSet1.Tables(0).Rows(i)("RMZ_DATDOK") = FMDT(Now, DateFormat.ShortDate)
                    dsSet1.Tables(0).Rows(i)("DATUM_TRAJANJA") = FormatDateTime(DateAdd(DateInterval.Day, NullToNula(dsSet1.Tables(0).Rows(i)("ART_DANITRAJANJA")), Now), DateFormat.ShortDate)
                End If

            Catch
            End Try
        Next
        dsSet1.AcceptChanges()

        ' The report's tables are replaced by a copy of "RobnoTablica". Because it is a copy,
        ' dsSet1 can be disposed right after without affecting the report's data.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(dsSet1.Tables("RobnoTablica").Copy())
        dsSet1.Dispose()

        ' The header labels take the company name, address, ZIP, city and phone from GetFirma,
        ' whichever path produced the rows.
        lblFirma.Text = GetFirma.FirmaIme
        lblAdresa.Text = GetFirma.Adresa
        lblZip.Text = GetFirma.ZIP
        lblGrad.Text = GetFirma.GradIme
        lblTel.Text = GetFirma.Tel

    End Sub
End Class
