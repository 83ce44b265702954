' Builds the data behind a 12x5 label report entirely in the constructor, in a fixed order. It
' fetches label rows from a remote service, fills each row's barcode, adjusts prices and adds rows
' for codes the service did not return. It then appends copies so each unit or package gets its
' own label, merges the partner fields into one line each, and binds a copy of the table to the
' report. A service error or a failed barcode lookup exits early, so the report's own dataset is
' never filled.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport12x5BRB
    ''' <summary>
    ''' With DT Nothing, labels come from goods receipt RMZ_ID; otherwise from the rows of DT,
    ''' matched by SKC_SIFRA.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String,
            ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing,
            Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False,
            Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        Dim S As New DataSet("Izvjestaji1")
        ' The two branches call different services: the document path sends only the encrypted
        ' sort text, while the DT path sends a copy of the caller's rows together with Sklad and
        ' VS.
        If DT Is Nothing Then

            ' ws starts as Nothing before Try so the Catch can tell whether a client was created
            ' before calling Abort.
            Dim ws As CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                ws = New CloudRMServisi.CloudRMServisiClient
                Dim strError As String = String.Empty

                ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                ws.ClientCredentials.UserName.Password = gAutoLoginPassword
                ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

                Dim postData As String = ""
                Dim revalue As String = ""

                postData = EncryptString(Sort, revalue)
                ' Whatever EncryptString left in revalue is put in front of the cipher text, so
                ' the service receives both parts in one string.
                postData = revalue & postData

                S = ws.PrintLabele(gFirmaGUID, RMZ_ID, postData, strError)
                ws.Close()

                ' A non-empty strError stops construction before any table is bound, so the report
                ' stays empty.
                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used rather than Close because closing a faulted WCF channel throws
                ' again.
                If ws IsNot Nothing Then ws.Abort()
                GlobalServiceMessage("RMLabeleReport12x5BRB", ex.ToString)
                Exit Sub
            End Try
        Else


            ' Here the client is created before Try, so the Catch below always has an instance to
            ' abort.
            Dim ws As New CloudRM.CloudRMClient
            Dim strError As String = String.Empty

            ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            ws.ClientCredentials.UserName.Password = gAutoLoginPassword
            ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                Dim DS_Pass As New DataSet("DS")
                Dim DT_Pass As New DataTable
                ' A copy is sent because a DataTable can belong to only one DataSet, and renaming
                ' it must not touch the caller's table.
                DT_Pass = DT.Copy
                DT_Pass.TableName = "DT"
                DS_Pass.Tables.Add(DT_Pass)
                S = ws.PrintReports_Labele(gFirmaGUID, DS_Pass, Sklad, VS, strError)
                ws.Close()
                DS_Pass.Dispose()

                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If
            Catch ex As Exception
                ws.Abort()
                GlobalServiceMessage("RMLabeleReport3x8DC", ex.ToString)
                Exit Sub
            End Try
        End If
        Dim i, j As Integer
        ' This path needs DT; each fetched row takes UNESENIBARKOD from the first DT row with the
        ' same code, and rows with no match keep the service value.
        If PozivIzPomDok Then
            For i = 0 To S.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If S.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                        S.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            ' Each row gets the first barcode known for its code. A single lookup failure shows
            ' its message in lblKM and abandons the whole build.
            For i = 0 To S.Tables(0).Rows.Count - 1
                Dim AB As New classArtikalBarkodovi(CStr(S.Tables(0).Rows(i).Item("RMS_SIFRA")))
                Try
                    S.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = AB.DajPrviBarKod_LINQ()
                Catch exc As Exception
                    lblKM.Text = exc.Message
                    AB.Dispose()
                    Exit Sub
                End Try
                AB.Dispose()
            Next
        End If
        S.AcceptChanges()

        ' VS 2 keeps the service's MPC. Any other VS without KaoMPC prints VPC in the MPC field,
        ' formatted with gZ decimals; for example, gZ = 2 gives "{0:n2}".
        Select Case VS
            Case 2
            Case Else
                If Not KaoMPC Then
                    For i = 0 To S.Tables(0).Rows.Count - 1
                        S.Tables(0).Rows(i).Item("RMS_MPC") = S.Tables(0).Rows(i).Item("RMS_VPC")
                    Next
                    S.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select
        Dim pron As Boolean
        ' DT rows whose code is not among the fetched rows are added from the price cache, keyed by
        ' (Sklad, SKC_SIFRA). Codes not in the cache are skipped.
        If DT IsNot Nothing Then
            Dim redak As DataRow
            Dim NewRow As DataRow
            pron = False
            Dim param(1) As Object
            For i = 0 To DT.Rows.Count - 1
                pron = False
                For j = 0 To S.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = S.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        pron = True
                        Exit For
                    End If
                Next
                If pron = False Then
                    param(0) = Sklad
                    param(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' Find with a two-value key works only if the cache table's primary key is
                    ' those two columns in this order.
                    redak = classCjenovnik.cacheSkladCijene.Rows.Find(param)
                    If Not redak Is Nothing Then
                        NewRow = S.Tables(0).NewRow()
                        NewRow.Item("RMS_SIFRA") = redak.Item("SKC_SIFRA")
                        ' Added rows have no document data, so text fields get a single space and
                        ' the package is 1.
                        NewRow.Item("RMZ_DOK") = " "
                        NewRow.Item("ART_NAZIV") = redak.Item("ART_NAZIV")
                        NewRow.Item("RMZ_TKM") = " "
                        NewRow.Item("RMS_UNESENIBARKOD") = " "
                        NewRow.Item("ART_PAKOVANJE") = 1
                        NewRow.Item("ART_JM") = redak.Item("ART_JM")
                        NewRow.Item("RMS_VPC") = redak.Item("SKC_CIJENABEZ")
                        ' Applies the same VS/KaoMPC rule as the price pass above, since these
                        ' rows are added after that pass ran.
                        NewRow.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, redak.Item("SKC_CIJENABEZ"), redak.Item("SKC_CIJENASA"))
                        S.Tables(0).Rows.Add(NewRow)
                    End If
                End If
            Next
        End If

        ' A For end value is read once, so copies appended by ImportRow are never visited again.
        ' Example: 24 in, 0 out, package 6 gives 4 labels. A package of 0 counts as 1, and the
        ' result is rounded up, so 10 / 4 gives 3.
        If isPaketi Then
            For i = 0 To S.Tables(0).Rows.Count - 1
                If (NullToNula(S.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(S.Tables(0).Rows(i).Item("RMS_IZLAZ"))) <> 0D Then
                    If S.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        S.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If
                    Dim broj As Integer = CInt(Math.Ceiling(CInt(S.Tables(0).Rows(i).Item("RMS_ULAZ") + S.Tables(0).Rows(i).Item("RMS_IZLAZ")) / S.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    ' The loop starts at 2 because the row itself is already one label; when broj
                    ' is 1 or less, nothing is appended.
                    For j = 2 To broj
                        S.Tables(0).ImportRow(S.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        Dim br As Object
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To S.Tables(0).Rows.Count - 1
                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV instead of the quantity;
                    ' a value of 3 appends 2 copies, giving 3 labels.
                    If VD = 72 Then
                        If CInt(S.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim BrojC As Integer = CInt(S.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                            For j = 2 To BrojC
                                S.Tables(0).ImportRow(S.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If (S.Tables(0).Rows(i).Item("RMS_ULAZ") + S.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                            ' CInt rounds to the nearest even integer on a tie, so a quantity of
                            ' 2.5 gives 2 labels. In 5 and out 0 gives 5 labels, and a negative
                            ' sum appends none.
                            Dim broj As Integer = CInt(S.Tables(0).Rows(i).Item("RMS_ULAZ") + S.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                            For j = 2 To broj
                                S.Tables(0).ImportRow(S.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Rows copied by the package pass are within this loop's range, so with DT given
                ' both multipliers apply. A code listed twice in DT adds KOL - 1 copies for each
                ' listing.
                For i = 0 To S.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If S.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' KOL of 1 or less appends nothing; br is an Object, so the loop is
                            ' late bound on whatever type KOL holds.
                            For br = 2 To DT.Rows(j).Item("KOL") Step 1
                                S.Tables(0).ImportRow(S.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        Dim dRow As DataRow
        ' Runs after all copies exist, so each row is combined once. Name A, city B, email C and
        ' address D become "A B, C D"; the UV fields follow the same pattern.
        For i = 0 To S.Tables(0).Rows.Count - 1
            dRow = S.Tables(0).Rows(i)
            S.Tables(0).Rows(i).Item("PR_NAZIV") = String.Format("{0} {1}, {2} {3}", dRow.Item("PR_NAZIV"), dRow.Item("PR_GRAD"),
                                                                 dRow.Item("PR_EMAIL"), dRow.Item("PR_ADRESA"))
            S.Tables(0).Rows(i).Item("UV_NAZIV") = String.Format("{0} {1}, {2} {3}", dRow.Item("UV_NAZIV"), dRow.Item("UV_GRAD"),
                                                                 dRow.Item("UV_EMAIL"), dRow.Item("UV_ADRESA"))
        Next
        S.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The table is copied because S is disposed on the next line, and the copy can then join
        ' the report's dataset.
        RmIzvjestaji1.Tables.Add(S.Tables("RobnoTablica").Copy)
        S.Dispose()

        ' On success lblKM shows the firm's currency. The barcode failure path leaves its error
        ' text here instead.
        lblKM.Text = GetFirma().DomVal
        ' The package count prints with no decimals.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta clears the borders of these labels and fields only; any other controls keep
        ' their designer borders.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None

            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If
    End Sub

End Class
