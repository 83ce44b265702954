' Fills a DevExpress label report in its constructor with one row per label. Rows come from one of
' two services: by document id with an encrypted sort string when DT is Nothing, or from the
' caller's DT of item codes otherwise. The rows then pass through these steps in order: price
' column swap, fill-in from the price cache, producer contacts, copies per package or quantity,
' and missing barcodes. The result is copied into the report's dataset, and the company header is
' set. A service error shows a message and leaves the constructor early, so the report's data and
' header labels stay unset.
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport3x8TEIK

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = Nothing, Optional KaoMPC As Boolean = False)
        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        Dim i, j As Integer
        Dim oPartner As classPartneri
        Dim oArtikal As classArtikal
        Dim oArtikalBarCode As classArtikalBarkodovi

        If DT Is Nothing Then
            ' sc starts as Nothing so the Catch block can tell whether the client was created
            ' before calling Abort.
            Dim sc As CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                sc = New CloudRMServisi.CloudRMServisiClient()
                Dim strError As String = String.Empty

                sc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                sc.ClientCredentials.UserName.Password = gAutoLoginPassword
                sc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))


                Dim EncSort As String = ""
                Dim rndSort As String = ""

                ' rndSort is passed to EncryptString, and the value it holds afterwards is placed
                ' in front of the encrypted sort text sent to the service.
                EncSort = EncryptString(Sort, rndSort)
                EncSort = rndSort & EncSort

                ds = sc.PrintLabele(gFirmaGUID, RMZ_ID, EncSort, strError)
                sc.Close()
                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If
            Catch ex As Exception
                ' A failed call leaves the channel unusable for Close, so it is aborted instead.
                If sc IsNot Nothing Then sc.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else

            Dim scRM As New CloudRM.CloudRMClient
            Dim strError As String = String.Empty

            scRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            scRM.ClientCredentials.UserName.Password = gAutoLoginPassword
            scRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim dsTmp As New DataSet("DS")
            Try
                Dim dtTmp As New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is renamed and wrapped;
                ' the caller's DT is left untouched.
                dtTmp = DT.Copy
                dtTmp.TableName = "DT"
                dsTmp.Tables.Add(dtTmp)

                ds = scRM.PrintReports_Labele(gFirmaGUID, dsTmp, Sklad, VS, strError)
                scRM.Close()
                dsTmp.Dispose()

                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If
            Catch ex As Exception
                scRM.Abort()
                dsTmp.Dispose()
                GlobalServiceMessage("RMLabeleReport3x8DC", ex.ToString)
                Exit Sub
            End Try
        End If
        If PozivIzPomDok Then
            ' Each service row takes the typed-in barcode from the first DT row with the same item
            ' code. Rows with no match keep their own value.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        End If
        ds.AcceptChanges()
        ' With VS = 2 the prices stay as returned. Otherwise, unless KaoMPC is set, each row's
        ' RMS_VPC and RMS_MPC are swapped, so VPC 10 and MPC 12.10 become VPC 12.10 and MPC 10.
        Select Case VS
            Case 2
            Case Else
                Dim mpc As Decimal
                If KaoMPC = False Then
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        mpc = ds.Tables(0).Rows(i)("RMS_VPC")
                        ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
                        ds.Tables(0).Rows(i)("RMS_MPC") = mpc
                    Next
                    ds.AcceptChanges()
                End If
        End Select

        If Not DT Is Nothing Then
            Dim fNadjen As Boolean = False
            Dim r1 As DataRow
            Dim r2 As DataRow
            Dim uslovi(1) As Object

            ' Items in DT whose code is missing from the service result are added from the price
            ' cache, keyed by Sklad and item code. Items not found in the cache are skipped
            ' without notice.
            For i = 0 To DT.Rows.Count - 1
                fNadjen = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        fNadjen = True
                        Exit For
                    End If
                Next
                If Not fNadjen Then
                    uslovi(0) = Sklad
                    uslovi(1) = DT.Rows(i)("SKC_SIFRA")
                    ' The cache table is searched by its primary key with the values Sklad and
                    ' item code, in that order.
                    r2 = classCjenovnik.cacheSkladCijene.Rows.Find(uslovi)
                    If Not r2 Is Nothing Then
                        r1 = ds.Tables(0).NewRow
                        r1("RMS_SIFRA") = r2("SKC_SIFRA")
                        r1("RMZ_DOK") = " "
                        r1("ART_NAZIV") = r2("ART_NAZIV")
                        r1("RMZ_TKM") = " "
                        r1("RMS_UNESENIBARKOD") = ""
                        r1("ART_PAKOVANJE") = 1
                        r1("ART_JM") = r2("ART_JM")
                        ' New rows follow the same column rule as the swap above. SKC_CIJENASA
                        ' goes into RMS_VPC only when VS is not 2 and KaoMPC is False; otherwise
                        ' it goes into RMS_MPC.
                        r1("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, r2("SKC_CIJENASA"), r2("SKC_CIJENABEZ"))
                        r1("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, r2("SKC_CIJENABEZ"), r2("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(r1)
                    End If
                End If
            Next
        End If

        ' Every row, including cache-added ones, gets the email and phone of the partner whose id
        ' is the item's ProizvId.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            oArtikal = New classArtikal(ds.Tables(0).Rows(i)("RMS_SIFRA"))
            oPartner = New classPartneri(oArtikal.ProizvId)
            ds.Tables(0).Rows(i)("P_EMAIL") = oPartner.Email
            ds.Tables(0).Rows(i)("PR_TEL") = oPartner.Tel
            oPartner.Dispose()
            oArtikal.Dispose()
        Next


        ' Each label covers one package. Package size 0 is treated as 1. The quotient is rounded
        ' up, so 25/10 gives 3 and 35/10 gives 4. The loop from 2 adds n-1
        ' copies beside the original. The For bound is read once, so new copies are not expanded
        ' again here.
        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If (NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ"))) <> 0 Then
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    Dim brKolicina As Integer = CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j = 2 To brKolicina
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            Dim brKolicina As Integer
            If (DT Is Nothing) Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD = 72 the copy count is RMS_ZAVISNI_NIV rather than the quantity, so a
                    ' value of 3 adds two copies and prints three labels; 0 or less adds none.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            brKolicina = CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                            For j = 2 To brKolicina
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' The summed quantity is converted implicitly to Integer, so a fractional
                        ' sum such as 2.5 becomes 2 under VB's round-to-even rule. A negative sum
                        ' adds no copies because the inner loop does not run.
                        If (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                            brKolicina = ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")
                            For j = 2 To brKolicina
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Every DT row with a matching code adds KOL - 1 copies. If DT lists the same code
                ' twice, both entries add copies, and copies already appended for one row are not
                ' matched again because the outer bound is fixed at loop start.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ds.AcceptChanges()
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Only rows with no barcode get one filled in. The value is the item's first barcode
            ' from classArtikalBarkodovi, so rows carrying a typed-in barcode keep it.
            If NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                oArtikalBarCode = New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))
                ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = oArtikalBarCode.DajPrviBarKod_LINQ
                oArtikalBarCode.Dispose()
            End If
        Next

        ds.AcceptChanges()


        ' The report's own dataset is emptied and given a copy of the RobnoTablica table. All
        ' edits above went to Tables(0), so they reach the report only when that first table is
        ' RobnoTablica.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()


        ' The header shows the current company's name, email, phone, address, and ZIP followed by
        ' the city name.
        lblMojaFirma.Text = GetFirma.FirmaIme
        lblMojaFirmaEmail.Text = GetFirma.Email
        lblMojaFirmaPhone.Text = GetFirma.Tel
        lblMojaFirmaAdresa.Text = GetFirma.Adresa
        lblMojaFirmaAdresa2.Text = GetFirma.ZIP & " " & GetFirma.GradIme


        ' With BezCrta set, borders are removed from the listed data labels and all five company
        ' header labels. Any label not listed keeps the borders from its design.
        If BezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel5.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            XrLabel7.Borders = BorderSide.None
            XrLabel8.Borders = BorderSide.None
            XrLabel9.Borders = BorderSide.None
            XrLabel10.Borders = BorderSide.None
            XrLabel11.Borders = BorderSide.None
            XrLabel13.Borders = BorderSide.None
            XrLabel14.Borders = BorderSide.None
            XrLabel15.Borders = BorderSide.None
            XrLabel16.Borders = BorderSide.None
            XrLabel17.Borders = BorderSide.None
            XrLabel18.Borders = BorderSide.None
            XrLabel19.Borders = BorderSide.None
            XrLabel20.Borders = BorderSide.None
            lblMojaFirma.Borders = BorderSide.None
            lblMojaFirmaAdresa2.Borders = BorderSide.None
            lblMojaFirmaAdresa.Borders = BorderSide.None
            lblMojaFirmaEmail.Borders = BorderSide.None
            lblMojaFirmaPhone.Borders = BorderSide.None
        End If

    End Sub

End Class
