' Builds the data behind a label report and loads it into the report's RmIzvjestaji1 dataset. Rows
' come from one of two service calls: by document (RMZ_ID plus an encrypted sort string) when DT
' is Nothing, or by the caller's price-list table otherwise. The code then joins the contact
' columns into the two address fields, fills barcodes and adjusts the MPC price. It also adds rows
' for price-list codes the service did not return and copies rows so that there is one row per
' printed label. All passes edit Tables(0) in place, and the last step copies the RobnoTablica
' table into the report.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports

Public Class RMLabeleReport12x5DM

    ''' <summary>
    ''' Passing DT selects the price-list path; leaving it Nothing selects the document path. A
    ''' service message or exception ends the constructor early, so RmIzvjestaji1 is not reloaded in
    ''' that case.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.", Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False) 'VS default = MPC, VP=2

        InitializeComponent()

        ' Replaced by the dataset the service returns; this empty instance is only used if nothing
        ' is assigned.
        Dim mDataSet As New DataSet("Izvjestaji1")

        Dim cSQLServerSvc As New CloudRMServisi.CloudRMServisiClient
        Dim cPoruka As String = String.Empty

        Dim cSORT As String = ""
        Dim cSORT_FIRMA As String = ""

        ' Credentials and endpoint must be set before either service call; the client is closed
        ' after a successful call and aborted in the Catch blocks.
        cSQLServerSvc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cSQLServerSvc.ClientCredentials.UserName.Password = gAutoLoginPassword
        cSQLServerSvc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        Dim nI As Integer = 0

        If DT Is Nothing Then
            Try

                cSORT = ""
                cSORT_FIRMA = ""
                ' The string sent to the service is cSORT_FIRMA as it stands after this call,
                ' followed by the encrypted sort text.
                cSORT = EncryptString(Sort, cSORT_FIRMA)
                cSORT = cSORT_FIRMA & cSORT

                ' cPoruka is filled by the service; any non-empty text is shown as a warning and
                ' stops the build.
                mDataSet = cSQLServerSvc.PrintLabele(gFirmaGUID, RMZ_ID, cSORT, cPoruka)

                cSQLServerSvc.Close()

                If Not String.IsNullOrEmpty(cPoruka) Then
                    WarningMessage(cPoruka)
                    Exit Sub
                End If

                ' Each address becomes address, zip, city, phone, fax and e-mail joined by single
                ' spaces. For example, "A" with zip "B" and four empty fields gives "A B    ".
                ' Running this again on the same rows would append the fields twice.
                For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_ZIP")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_GRAD")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_TEL")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_FAX")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_EMAIL")

                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_ZIP")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_GRAD")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_TEL")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_FAX")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_EMAIL")
                Next

            Catch ex As Exception
                ' Abort rather than Close, because the channel may be faulted after the exception.
                cSQLServerSvc.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try

        Else

            Try
                ' A copy is sent so the caller's DT is left unchanged; the copy travels as table
                ' "DT" inside dataset "DS".
                Dim nDS As New DataSet("DS")
                Dim nDT As New DataTable
                nDT = DT.Copy
                nDT.TableName = "DT"
                nDS.Tables.Add(nDT)

                mDataSet = cSQLServerSvc.PrintLabele_Cjenovnik(gFirmaGUID, nDS, Sklad, VS, cPoruka)
                cSQLServerSvc.Close()

                nDS.Dispose()

                If Not String.IsNullOrEmpty(cPoruka) Then
                    WarningMessage(cPoruka)
                    Exit Sub
                End If

                ' Same address joining as the document path.
                For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_ZIP")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_GRAD")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_TEL")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_FAX")
                    mDataSet.Tables(0).Rows(nI)("PR_ADRESA") = mDataSet.Tables(0).Rows(nI)("PR_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("PR_EMAIL")

                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_ZIP")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_GRAD")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_TEL")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_FAX")
                    mDataSet.Tables(0).Rows(nI)("UV_ADRESA") = mDataSet.Tables(0).Rows(nI)("UV_ADRESA") & " " & mDataSet.Tables(0).Rows(nI)("UV_EMAIL")
                Next

            Catch ex As Exception
                cSQLServerSvc.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        Dim nJ As Integer = 0

        ' This branch reads DT, so it needs a price-list table. Each returned row takes the
        ' UNESENIBARKOD of the first DT row with the same code.
        If PozivIzPomDok Then
            For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                For nJ = 0 To DT.Rows.Count - 1
                    If mDataSet.Tables(0).Rows(nI)("RMS_SIFRA") = DT.Rows(nJ)("SKC_SIFRA") Then
                        mDataSet.Tables(0).Rows(nI)("RMS_UNESENIBARKOD") = DT.Rows(nJ)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            'Barkokodovi
            Dim ArtBar As classArtikalBarkodovi
            ' One barcode lookup per row; a failure on any row stops the whole build.
            For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                ArtBar = New classArtikalBarkodovi(mDataSet.Tables(0).Rows(nI)("RMS_SIFRA"))
                Try
                    mDataSet.Tables(0).Rows(nI)("RMS_UNESENIBARKOD") = ArtBar.DajPrviBarKod_LINQ
                Catch ex As Exception
                    ArtBar.Dispose()
                    GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                    Exit Sub
                End Try
                ArtBar.Dispose()
            Next
            'Barkokodovi
        End If

        ' Commits the barcode edits before the price pass.
        mDataSet.AcceptChanges()

        ' With VS = 2 the returned RMS_MPC is kept. For any other VS, RMS_MPC is overwritten with
        ' RMS_VPC unless KaoMPC is set.
        Select Case VS
            Case 2 'VPC
                'ovdje ništa ne radi MPC = VPC a MPC je inače već popunjen
            Case Else
                If Not KaoMPC Then
                    For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                        mDataSet.Tables(0).Rows(nI)("RMS_MPC") = mDataSet.Tables(0).Rows(nI)("RMS_VPC")
                    Next
                    mDataSet.AcceptChanges()
                End If
        End Select

        If DT IsNot Nothing Then
            Dim lFound As Boolean = False
            ' Two-element key for Rows.Find: warehouse first, then code. The cached table's
            ' primary key must have these two columns in that order.
            Dim nArray(1)


            Dim drNew As DataRow = Nothing

            For nI = 0 To DT.Rows.Count - 1
                lFound = False
                For nJ = 0 To mDataSet.Tables(0).Rows.Count - 1
                    ' A price-list row gets its own label only when no returned row has the same
                    ' code.
                    If DT.Rows(nI)("SKC_SIFRA") = mDataSet.Tables(0).Rows(nJ)("RMS_SIFRA") Then
                        lFound = True
                        Exit For
                    End If
                Next
                If Not lFound Then
                    'SKC_SIFRA	  SKC_DATUMVAZ	       SKC_CIJENASA	SKC_CIJENAVE	SKC_CIJENABEZ  SKC_AKCIJA	  SKC_PPC_J	      SKC_CIJENAOTKL	SKC_STATUS	SKC_UKSIFRA
                    'dohvati podatke o cijeni
                    nArray(0) = Sklad
                    nArray(1) = DT.Rows(nI)("SKC_SIFRA")
                    ' A code missing from the price cache gets no label at all.
                    Dim foundRow As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(nArray)
                    If foundRow IsNot Nothing Then
                        drNew = mDataSet.Tables(0).NewRow
                        drNew("RMS_SIFRA") = foundRow("SKC_SIFRA")
                        ' Rows added here come after the barcode and price passes, so they keep
                        ' these blank placeholders.
                        drNew("RMZ_DOK") = " "
                        drNew("ART_NAZIV") = foundRow("ART_NAZIV")
                        drNew("RMZ_TKM") = " "
                        drNew("RMS_UNESENIBARKOD") = " "
                        ' A package size of 1 keeps the package pass from dividing by zero for
                        ' these rows.
                        drNew("ART_PAKOVANJE") = 1
                        drNew("ART_JM") = foundRow("ART_JM")
                        drNew("RMS_VPC") = foundRow("SKC_CIJENABEZ")
                        ' Uses the same rule as the price pass above: the without-tax price unless
                        ' VS is 2 or KaoMPC is set, in which case SKC_CIJENASA is used.
                        drNew("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, foundRow("SKC_CIJENABEZ"), foundRow("SKC_CIJENASA"))
                        mDataSet.Tables(0).Rows.Add(drNew)
                    End If
                    'dohvati podatke o cijeni
                End If
            Next

        End If

        ' ImportRow appends copies at the end of the table. The loop's upper bound is fixed when
        ' the loop starts, so copies added here are not visited again by this pass.
        If isPaketi Then
            For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                If NullToNula(mDataSet.Tables(0).Rows(nI)("RMS_ULAZ")) + NullToNula(mDataSet.Tables(0).Rows(nI)("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size is set to 1 before it is used as a divisor.
                    If mDataSet.Tables(0).Rows(nI)("ART_PAKOVANJE") = 0D Then
                        mDataSet.Tables(0).Rows(nI)("ART_PAKOVANJE") = 1
                    End If
                    ' The number of labels is the quantity divided by the package size, rounded
                    ' up. For example, 10 / 4 = 2.5 gives 3, and 14 / 4 = 3.5 gives 4. The count
                    ' starts at 2 because the original row is already the first label.
                    For nJ = 2 To CInt(Math.Ceiling(CInt(mDataSet.Tables(0).Rows(nI)("RMS_ULAZ") + mDataSet.Tables(0).Rows(nI)("RMS_IZLAZ")) / mDataSet.Tables(0).Rows(nI)("ART_PAKOVANJE")))
                        mDataSet.Tables(0).ImportRow(mDataSet.Tables(0).Rows(nI))
                    Next
                End If
            Next
        End If


        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            ' Document path: VD = 72 takes the count from RMS_ZAVISNI_NIV; any other VD uses ULAZ
            ' + IZLAZ. A count of 3 runs nJ from 2 to 3 and adds 2 copies, giving 3 labels. A
            ' count of 1 or less adds none.
            If DT Is Nothing Then
                For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        If CInt(mDataSet.Tables(0).Rows(nI)("RMS_ZAVISNI_NIV")) > 0 Then
                            For nJ = 2 To CInt(mDataSet.Tables(0).Rows(nI)("RMS_ZAVISNI_NIV"))
                                mDataSet.Tables(0).ImportRow(mDataSet.Tables(0).Rows(nI))
                            Next
                        End If
                    Else
                        If mDataSet.Tables(0).Rows(nI)("RMS_ULAZ") + mDataSet.Tables(0).Rows(nI)("RMS_IZLAZ") <> 0D Then
                            For nJ = 2 To CInt(mDataSet.Tables(0).Rows(nI)("RMS_ULAZ") + mDataSet.Tables(0).Rows(nI)("RMS_IZLAZ"))
                                mDataSet.Tables(0).ImportRow(mDataSet.Tables(0).Rows(nI))
                            Next
                        End If
                    End If
                Next
            Else
                ' Price-list path: each DT row with a matching code adds KOL − 1 copies. The loop
                ' does not stop at the first match, so a code listed twice in DT adds copies for
                ' both entries. The row count here includes copies made by the package pass.
                For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
                    For nJ = 0 To DT.Rows.Count - 1
                        If mDataSet.Tables(0).Rows(nI)("RMS_SIFRA") = DT.Rows(nJ)("SKC_SIFRA") Then
                            Dim jj As Object
                            For jj = 2 To DT.Rows(nJ)("KOL")
                                mDataSet.Tables(0).ImportRow(mDataSet.Tables(0).Rows(nI))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Runs after all copying, so every label row gets RMS_SERBR: the year of RMZ_DATDOK, or an
        ' empty string when there is no date.
        For nI = 0 To mDataSet.Tables(0).Rows.Count - 1
            If NullToPrazno(mDataSet.Tables(0).Rows(nI)("RMZ_DATDOK")) = "" Then
                mDataSet.Tables(0).Rows(nI)("RMS_SERBR") = ""
            Else
                mDataSet.Tables(0).Rows(nI)("RMS_SERBR") = Year(mDataSet.Tables(0).Rows(nI)("RMZ_DATDOK"))
            End If
        Next nI

        mDataSet.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' All passes above edited Tables(0), but this copy is taken by name. The edits reach the
        ' report only if RobnoTablica is that first table.
        RmIzvjestaji1.Tables.Add(mDataSet.Tables("RobnoTablica").Copy)

        ' Safe to release only because a copy of the table was added to the report dataset.
        mDataSet.Dispose()

    End Sub

End Class
