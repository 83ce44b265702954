' Builds the data for a label report, one label row per copy to print. With no table passed, the
' labels of the document RMZ_ID come from one cloud service; otherwise a copy of DT goes to
' another service, and items that service does not return are added from the cached warehouse
' price list. Prices are then adjusted, rows are multiplied per package or per quantity, and
' missing barcodes are filled. The "RobnoTablica" table is then copied into the report's dataset
' and the company header is set. Any service error or exception leaves the constructor early,
' before any data reaches the report.
Imports LineWin
Imports DevExpress.XtraBars, DevExpress.XtraGrid, DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI                       ' Image, Data
Imports DevExpress.XtraPrinting.Barcode
Imports System.ServiceModel
Public Class RMLabeleReport3x8FAIK

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False, Optional ByVal PopustPos As Decimal = Decimal.Zero)

        InitializeComponent()
        Dim rFinal As New DataSet("Izvjestaji1")

        ' Whether DT was passed picks the source: the document RMZ_ID through PrintLabele, or the
        ' rows of DT for warehouse Sklad through PrintReports_Labele.
        If DT Is Nothing Then
            ' Declared outside the Try so the Catch can abort the channel only when the client was
            ' actually created.
            Dim client As LineWin.CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                client = New LineWin.CloudRMServisi.CloudRMServisiClient
                Dim serverError As String = String.Empty

                client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                client.ClientCredentials.UserName.Password = gAutoLoginPassword
                client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

                Dim sortiranje As String = ""
                Dim nazivSorta As String = ""
                ' The text left in nazivSorta after the call is placed in front of the encoded
                ' sort text sent to the service.
                sortiranje = EncryptString(Sort, nazivSorta)
                sortiranje = nazivSorta & sortiranje

                rFinal = client.PrintLabele(gFirmaGUID, RMZ_ID, sortiranje, serverError)
                client.Close()

                ' A non-empty serverError stops the constructor here, so none of the later steps
                ' run.
                If Not String.IsNullOrEmpty(serverError) Then
                    WarningMessage(serverError)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort, not Close, is used on failure because a faulted channel cannot be closed
                ' normally.
                If client IsNot Nothing Then client.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else

            Dim client = New LineWin.CloudRM.CloudRMClient
            Dim serverError As String = ""

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

            ' OVAJ NACIN PUNJENJA DATASET JE NA LOKALU IPAK BRZI I EFIKASNIJI NE OSLANJANJE NA SERVER BAZU LOKALNA BRZINA
            Try
                ' DT is copied under the fixed name "DT", so the service gets a known table name
                ' and the caller's table is left unchanged.
                Dim ds As New DataSet("DS")
                Dim dtDT As New DataTable
                dtDT = DT.Copy
                dtDT.TableName = "DT"
                ds.Tables.Add(dtDT)

                rFinal = client.PrintReports_Labele(gFirmaGUID, ds, Sklad, VS, serverError)
                client.Close()
                ds.Dispose()
                If Not String.IsNullOrEmpty(serverError) Then
                    WarningMessage(serverError)
                    Exit Sub
                End If
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

            ' A barcode typed on the matching DT row replaces RMS_UNESENIBARKOD. Such rows are
            ' then skipped by the barcode lookup at the end.
            If PozivIzPomDok Then
                Dim j As Integer
                For i = 0 To rFinal.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If rFinal.Tables(0).Rows(i)("RMS_SIFRA") = NullToPrazno(DT.Rows(j)("SKC_SIFRA")) Then
                            If NullToPrazno(DT.Rows(j)("UNESENIBARKOD")) <> "" Then
                                rFinal.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                            End If
                        End If
                    Next
                Next
            End If
        End If
        ' RMS_VPC takes the discounted price. With PopustPos 10 and RMS_MPC 20.00 it becomes 20 *
        ' 0.9 = 18.00, rounded to 2 decimals. With no discount it is a plain copy of RMS_MPC.
        For i = 0 To rFinal.Tables(0).Rows.Count - 1
            If PopustPos = Decimal.Zero Then
                rFinal.Tables(0).Rows(i)("RMS_VPC") = rFinal.Tables(0).Rows(i)("RMS_MPC")
            Else
                rFinal.Tables(0).Rows(i)("RMS_VPC") = FMDec(rFinal.Tables(0).Rows(i)("RMS_MPC") * (1 - (PopustPos / 100)), 2)
            End If
            ' RMS_SERBR is overwritten with the year of RMZ_DATDOK on every row returned by the
            ' service.
            rFinal.Tables(0).Rows(i)("RMS_SERBR") = Year(rFinal.Tables(0).Rows(i)("RMZ_DATDOK")) ' ZA SIGURNOST SERIJSKI ORGANIZIRAN PO GODINI
        Next

        '------------ OVO ISPOD NADOPUNJAVANJE LABELAMA IZ KATALOGA CIME JE RJESENA      DRAMA POSTOJANJA ARTIKALA BEZ RM STAVKI KOJE SU NASTALE PUTEM KALKULACIJA (KASNIJE) ----- 
        If DT IsNot Nothing Then
            Dim imaLI As Boolean = False
            ' The key is warehouse then item code, the order that Rows.Find expects for the
            ' cache's primary key.
            Dim paramsl() As Object = New Object(1) {}
            For i = 0 To DT.Rows.Count - 1
                imaLI = False
                For j = 0 To rFinal.Tables(0).Rows.Count - 1
                    ' Items are matched on their code, as in the price cache and the copying below.
                    If DT.Rows(i)("SKC_SIFRA") = rFinal.Tables(0).Rows(j)("RMS_SIFRA") Then
                        imaLI = True
                        Exit For
                    End If
                Next
                If Not imaLI Then
                    paramsl(0) = Sklad
                    paramsl(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim cjen As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(paramsl)
                    ' An item missing from the price cache gets no label.
                    If Not cjen Is Nothing Then
                        Dim dr As DataRow = rFinal.Tables(0).NewRow
                        dr("RMS_SIFRA") = cjen("SKC_SIFRA")
                        ' These rows are added after the price step, so RMS_VPC keeps the net
                        ' price SKC_CIJENABEZ and RMS_SERBR stays unset. ART_PAKOVANJE is 1, so
                        ' the package division is safe.
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = cjen("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = ""
                        dr("ART_PAKOVANJE") = 1

                        dr("ART_JM") = cjen("ART_JM")
                        dr("RMS_VPC") = cjen("SKC_CIJENABEZ")
                        dr("RMS_MPC") = cjen("SKC_CIJENASA")
                        rFinal.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If

        '------------ OVO ISPOD NADOPUNJAVANJE LABELAMA IZ KATALOGA CIME JE RJESENA      DRAMA POSTOJANJA ARTIKALA BEZ RM STAVKI KOJE SU NASTALE PUTEM KALKULACIJA (KASNIJE) ----- 

        If isPaketi Then
            Dim i, j As Integer
            Dim odd As Integer
            ' The loop bound is read once, so copies appended by ImportRow are not expanded again
            ' here.
            For i = 0 To rFinal.Tables(0).Rows.Count - 1
                ' Only rows with a non-zero RMS_ULAZ plus RMS_IZLAZ are expanded. NullToNula turns
                ' null quantities into zero for this test.
                If NullToNula(rFinal.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(rFinal.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size is set to 1, so the label count then equals the
                    ' quantity.
                    If rFinal.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        rFinal.Tables(0).Rows(i)("ART_PAKOVANJE") = 1 ' ZA SLUCAJ MOGUCE GRESKE ILI TO NIJE ULAZA ILI PRIJEMA !!!!!!!!!!  ZA SLUCAJ DIVIDE by ZERO
                    End If
                    ' The quotient is a Double, and it is rounded up to an Integer. For
                    ' example, 10 units in packs of 4 gives 2.5, which becomes 3 labels, and 14
                    ' gives 3.5, which becomes 4. A result of 1 or less adds no copies.
                    odd = CInt(Math.Ceiling(CInt(rFinal.Tables(0).Rows(i)("RMS_ULAZ") + rFinal.Tables(0).Rows(i)("RMS_IZLAZ")) / rFinal.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    ' Starting at 2 lets the original row count as the first label. ImportRow
                    ' appends each copy at the end of the table.
                    For j = 2 To odd
                        rFinal.Tables(0).ImportRow(rFinal.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When package copies were already made from service data, quantity copies are skipped.
        ' For example, isKolicinske, isPaketi and no DT give package copies only. With DT, both
        ' kinds of expansion can apply.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            Dim i, j As Integer
            If DT Is Nothing Then
                For i = 0 To rFinal.Tables(0).Rows.Count - 1
                    ' When VD is 72, the copy count comes from RMS_ZAVISNI_NIV; otherwise it comes
                    ' from RMS_ULAZ plus RMS_IZLAZ. The loop bound is fixed at the start, so
                    ' appended copies are not expanded again.
                    If VD = 72 Then
                        If CInt(rFinal.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(rFinal.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                rFinal.Tables(0).ImportRow(rFinal.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If rFinal.Tables(0).Rows(i)("RMS_ULAZ") + rFinal.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            ' A quantity of 3 gives two copies plus the original, so three labels
                            ' in all.
                            For j = 2 To (rFinal.Tables(0).Rows(i)("RMS_ULAZ") + rFinal.Tables(0).Rows(i)("RMS_IZLAZ"))
                                rFinal.Tables(0).ImportRow(rFinal.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Each DT row whose SKC_SIFRA matches adds KOL - 1 copies. An item code listed on
                ' several DT rows is expanded once for each of them.
                For i = 0 To rFinal.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If rFinal.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For K = 2 To DT.Rows(j)("KOL")
                                rFinal.Tables(0).ImportRow(rFinal.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Runs after duplication, so each copy whose barcode is still empty gets its own lookup of
        ' the item's first barcode.
        For i = 0 To rFinal.Tables(0).Rows.Count - 1
            If NullToPrazno(rFinal.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                Dim barK As New classArtikalBarkodovi(rFinal.Tables(0).Rows(i)("RMS_SIFRA"))
                rFinal.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = barK.DajPrviBarKod_LINQ
                barK.Dispose()
            End If
        Next

        ' Marks all rows unchanged before the table is copied.
        rFinal.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The result must contain "RobnoTablica". It is copied into RmIzvjestaji1 so that rFinal
        ' can be disposed right after.
        RmIzvjestaji1.Tables.Add(rFinal.Tables("RobnoTablica").Copy)
        rFinal.Dispose()

        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID:" & GetFirma.JIB & ", " & GetFirma.Email

        lblKM.Text = GetFirma.DomVal

        ' With no discount, RMS_VPC equals RMS_MPC, so fldMPC is hidden.
        If PopustPos = Decimal.Zero Then fldMPC.Visible = False


    End Sub

End Class
