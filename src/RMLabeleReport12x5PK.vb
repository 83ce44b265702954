''' <summary>
''' Builds the data for a sheet of product labels when the report is constructed, then fills the
''' RmIzvjestaji1 data set and sets the page margins. The rows come from the cloud service. When DT
''' is absent they are fetched for the stored document RMZ_ID, and when DT is given they are fetched
''' as a price list for DT's codes. The rows then go through fixed steps in order: fill in barcodes,
''' choose the price column, add DT codes the service did not return, repeat rows so that each
''' printed label is its own row, and set the final text fields. A service or barcode error shows a
''' message and returns before RmIzvjestaji1 is filled.
''' </summary>
Public Class RMLabeleReport12x5PK
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional PozivIzPomDok As Boolean = False, Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.", Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        'This call is required by the designer.
        InitializeComponent()

        Dim IZVJESTAJI1 As New DataSet("Izvjestaji1")
        ' One client serves both branches below, and each branch closes it on success or aborts it
        ' on an exception.
        Dim CloudServis As New CloudRMServisi.CloudRMServisiClient
        Dim sErrMsg As String = String.Empty


        CloudServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If (DT Is Nothing) Then
            Try
                Dim Key As String = ""
                Dim sSortID As String = ""

                ' The key text is put in front of the encrypted sort text, so the service receives
                ' both in one string.
                sSortID = EncryptString(Sort, Key)
                sSortID = Key & sSortID

                IZVJESTAJI1 = CloudServis.PrintLabele(gFirmaGUID, RMZ_ID, sSortID, sErrMsg)
                ' Closing happens before the error check, so the channel is released even when the
                ' service reports a message.
                CloudServis.Close()
                If (sErrMsg <> "") Then
                    WarningMessage(sErrMsg)
                    Return
                End If
            Catch ex As Exception
                ' Abort rather than Close, because a channel that has faulted cannot be closed
                ' gracefully.
                CloudServis.Abort()
                GlobalServiceMessage("RMLabeleReport12x5PK", ex.ToString)
                Return
            End Try
        Else

            Try
                Dim Izlaz As New DataSet("DS")
                Dim DTT As New DataTable
                ' Working on a copy leaves the caller's DT unchanged, including its table name,
                ' while the service receives the rows under the name DT.
                DTT = DT.Copy
                DTT.TableName = "DT"
                Izlaz.Tables.Add(DTT)
                IZVJESTAJI1 = CloudServis.PrintLabele_Cjenovnik(gFirmaGUID, Izlaz, Sklad, VS, sErrMsg)
                CloudServis.Close()
                Izlaz.Dispose()
                If (sErrMsg <> "") Then
                    WarningMessage(sErrMsg)
                    Return
                End If
            Catch ex As Exception
                CloudServis.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Return
            End Try
        End If

        Dim i, j As Integer

        ' This branch reads barcodes from DT's UNESENIBARKOD column, so it expects DT to be
        ' passed. The first DT row with a matching code wins.
        If (PozivIzPomDok) Then
            For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If (IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA")) Then
                        IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next j
            Next i
        Else
            For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                ' Each returned row gets the first barcode found for its code. One failed lookup
                ' stops the whole constructor.
                Dim classArtikalBarkodovi As New classArtikalBarkodovi(CStr(IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_SIFRA")))
                Try
                    IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = classArtikalBarkodovi.DajPrviBarKod_LINQ
                Catch ex As Exception
                    classArtikalBarkodovi.Dispose()
                    GlobalServiceMessage("RMLabeleReport12x5PK", ex.ToString)
                    Return
                End Try
                classArtikalBarkodovi.Dispose()
            Next i
        End If
        IZVJESTAJI1.AcceptChanges()

        ' When VS is 2, or KaoMPC is set, RMS_MPC keeps the service's value. Otherwise it is
        ' overwritten with RMS_VPC, so both price columns print the same amount.
        Select Case VS
            Case 2
            Case Else
                If (Not KaoMPC) Then
                    For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                        IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_MPC") = IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_VPC")
                    Next i
                    IZVJESTAJI1.AcceptChanges()
                End If

        End Select
        'Dodavanje artikala u Cjenovnik sa ipravljenim cijenama rucno
        If (DT IsNot Nothing) Then
            Dim is_Added As Boolean = False
            Dim dr As DataRow
            Dim SkladCijenaDR As DataRow
            ' Rows.Find takes this pair as the cached table's primary key, so that key must be
            ' warehouse then code, in this order.
            Dim SkladCijene(1) As Object

            For i = 0 To DT.Rows.Count - 1
                is_Added = False
                For j = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                    ' A DT row counts as already present when a returned row has its code.
                    If (DT.Rows(i).Item("SKC_SIFRA") = IZVJESTAJI1.Tables(0).Rows(j).Item("RMS_SIFRA")) Then
                        is_Added = True
                        Exit For
                    End If
                Next j
                ' Rows added here come after the barcode and price steps, so they get a blank barcode
                ' and the same price rule.
                If (is_Added = False) Then
                    SkladCijene(0) = Sklad
                    SkladCijene(1) = DT.Rows(i).Item("SKC_SIFRA")
                    SkladCijenaDR = classCjenovnik.cacheSkladCijene.Rows.Find(SkladCijene)
                    ' A code with no cached price for this warehouse is silently left off the
                    ' labels.
                    If Not (SkladCijenaDR Is Nothing) Then
                        dr = IZVJESTAJI1.Tables(0).NewRow
                        dr("RMS_SIFRA") = SkladCijenaDR.Item("SKC_SIFRA")
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = SkladCijenaDR.Item("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = " "
                        dr("ART_PAKOVANJE") = 1
                        dr("ART_JM") = SkladCijenaDR.Item("ART_JM")
                        dr("RMS_VPC") = SkladCijenaDR.Item("SKC_CIJENABEZ")
                        dr("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, SkladCijenaDR.Item("SKC_CIJENABEZ"), SkladCijenaDR.Item("SKC_CIJENASA"))
                        IZVJESTAJI1.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next i
        End If

        If (isPaketi) Then
            ' The loop bound is read once at the start, so the copies that ImportRow appends are
            ' not visited again and are not multiplied a second time.
            For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                If ((NullToNula(IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_IZLAZ"))) <> 0D) Then
                    ' A packaging of zero is replaced with 1, which prevents a division by zero in
                    ' the count below.
                    If (IZVJESTAJI1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D) Then
                        IZVJESTAJI1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If
                    ' Rounds up, so a partial package gets its label. Example: ulaz+izlaz 12 with
                    ' packaging 4 gives 3 labels; 10 with packaging 4 gives 2.5, which becomes 3.
                    Dim Total As Integer = CInt(Math.Ceiling(CInt(IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ULAZ") + IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_IZLAZ")) / IZVJESTAJI1.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    ' The loop starts at 2 because the original row is the first label. A count of
                    ' 1 or less adds no copies.
                    For j = 2 To Total
                        IZVJESTAJI1.Tables(0).ImportRow(IZVJESTAJI1.Tables(0).Rows(i))
                    Next j
                End If
            Next i
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If (isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing)) Then
            ' Without DT, the number of labels comes from the document rows themselves.
            If (DT Is Nothing) Then 'Kolicina brojevi

                For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        ' For document type 72, RMS_ZAVISNI_NIV gives the label count. For
                        ' example, a value of 3 adds two copies, for three labels in all.
                        If CInt(IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                IZVJESTAJI1.Tables(0).ImportRow(IZVJESTAJI1.Tables(0).Rows(i))
                            Next j
                        End If
                    Else

                        If ((IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ULAZ") + IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D) Then
                            ' The sum is converted to Integer with rounding. For example, RMS_ULAZ
                            ' 3 plus RMS_IZLAZ 2 gives 5 labels.
                            Dim Total As Integer = (IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_ULAZ") + IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                            For j = 2 To Total
                                IZVJESTAJI1.Tables(0).ImportRow(IZVJESTAJI1.Tables(0).Rows(i))
                            Next j
                        End If
                    End If
                Next i
            Else
                ' The bound is read once here, so copies made by the package pass are multiplied
                ' too, while copies made in this loop are not. Every DT row with a matching code
                ' adds its KOL minus 1 copies.
                For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If (IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA")) Then
                            For k = 2 To DT.Rows(j).Item("KOL")
                                IZVJESTAJI1.Tables(0).ImportRow(IZVJESTAJI1.Tables(0).Rows(i))
                            Next k
                        End If
                    Next j
                Next i
            End If
        End If

        For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
            ' RMS_SERBR holds the year of the document date, or stays empty when there is no date.
            If (NullToPrazno(IZVJESTAJI1.Tables(0).Rows(i).Item("RMZ_DATDOK")) = "") Then
                IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_SERBR") = ""
            Else
                IZVJESTAJI1.Tables(0).Rows(i).Item("RMS_SERBR") = Year(IZVJESTAJI1.Tables(0).Rows(i).Item("RMZ_DATDOK"))
            End If
        Next i
        IZVJESTAJI1.AcceptChanges()

        For i = 0 To IZVJESTAJI1.Tables(0).Rows.Count - 1
            IZVJESTAJI1.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = TipProizvoda
            ' The email is appended in parentheses after the supplier address, and after the
            ' second address below as well.
            IZVJESTAJI1.Tables(0).Rows(i).Item("PR_ADRESA") = IZVJESTAJI1.Tables(0).Rows(i).Item("PR_ADRESA") & " (" & IZVJESTAJI1.Tables(0).Rows(i).Item("PR_EMAIL") & ")"
            IZVJESTAJI1.Tables(0).Rows(i).Item("UV_ADRESA") = IZVJESTAJI1.Tables(0).Rows(i).Item("UV_ADRESA") & " (" & IZVJESTAJI1.Tables(0).Rows(i).Item("UV_EMAIL") & ")"
        Next i
        IZVJESTAJI1.AcceptChanges()
        ' Only a copy can be added, because a DataTable may belong to just one DataSet. The copy
        ' also lets IZVJESTAJI1 be disposed afterwards.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(IZVJESTAJI1.Tables("RobnoTablica").Copy)
        IZVJESTAJI1.Dispose()

        Me.Margins = New Drawing.Printing.Margins(40, 43, 27, 20)
    End Sub
End Class
