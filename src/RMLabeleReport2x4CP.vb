' Builds the data for a 2x4 price-label report, either from a document fetched by RMZ_ID from the
' CloudRM service or from a caller-supplied table of articles. All the work happens in the
' constructor, in a fixed order. It loads rows, may swap the two price columns, and appends
' articles from DT that the service did not return. It then copies rows so each label prints the
' needed number of times, fills blank barcodes and a category text, and binds a copy of the result
' to RmIzvjestaji1. The swap comes before the appended rows, which is why those rows have their
' prices placed already swapped.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport2x4CP

    Public Sub New(ByVal RMZ_ID As Int32, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal bezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal Popust As Decimal = 0, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()
        Dim ds As New DataSet("Izvjestaji1")
        Dim proxy As New LineWin.CloudRM.CloudRMClient
        Dim Message As String = String.Empty

        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try

                Dim string_key As String = ""
                Dim Enkriptovano As String = ""
                ' The key sent to the service is Enkriptovano followed by the value EncryptString
                ' returns for the Sort text.
                string_key = modPomocneFunkcije.EncryptString(Sort, Enkriptovano)
                string_key = Enkriptovano & string_key

                ds = proxy.PrintReports(gFirmaGUID, RMZ_ID, string_key, Message)
                proxy.Close()

                ' A non-empty Message from the service means the call was refused; construction
                ' stops after the warning and the report gets no data.
                If Not String.IsNullOrEmpty(Message) Then
                    WarningMessage(Message)
                    Exit Sub
                End If
            Catch ex1 As Exception
                ' Abort rather than Close, because a WCF channel that threw may be faulted and
                ' Close could throw again.
                proxy.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex1.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim dsUlaz As New DataSet("DS")
                Dim tempTable As New DataTable

                ' DT is copied because a DataTable can belong to only one DataSet; renaming and
                ' adding the copy leaves the caller's table untouched.
                tempTable = DT.Copy
                tempTable.TableName = "DT"

                dsUlaz.Tables.Add(tempTable)

                ds = proxy.PrintReports_Labele(gFirmaGUID, dsUlaz, Sklad, VS, Message)
                proxy.Close()

                dsUlaz.Dispose()

                If Not String.IsNullOrEmpty(Message) Then
                    WarningMessage(Message)
                    Exit Sub
                End If
            Catch ex2 As Exception
                proxy.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex2.ToString)
                Exit Sub
            End Try

        End If
        ' For VS 2 prices stay as returned. For any other VS, unless KaoMPC is set, RMS_VPC and
        ' RMS_MPC are exchanged per row: VPC 10 and MPC 12.10 become VPC 12.10 and MPC 10.
        Select Case VS
            Case 2

            Case Else
                If Not KaoMPC Then
                    Dim MPC As Decimal
                    For i As Int32 = 0 To ds.Tables(0).Rows.Count - 1
                        MPC = ds.Tables(0).Rows(i).Item("RMS_VPC")
                        ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
                        ds.Tables(0).Rows(i).Item("RMS_MPC") = MPC
                    Next
                    ds.AcceptChanges()
                    ' The price field gets gZ decimals, so a gZ of 2 yields "{0:n2}".
                    fldMPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        ' Rows added here come after the swap above, so their prices are placed already swapped.
        If DT IsNot Nothing Then
            Dim isArtikalThere As Boolean = False
            Dim ArrKeyValues(1) As Object
            Dim RowItems As DataRow
            Dim objArtCjenovnik As DataRow
            Dim objArtikal As classArtikal

            ' Each DT article whose SKC_SIFRA matches no RMS_SIFRA is looked up by the key (Sklad,
            ' code) in the cached price list. If it is not found there, the article gets no label.
            For i As Int32 = 0 To DT.Rows.Count - 1
                isArtikalThere = False
                For j As Int32 = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        isArtikalThere = True
                        Exit For
                    End If
                Next

                If Not isArtikalThere Then
                    ArrKeyValues(0) = Sklad
                    ArrKeyValues(1) = DT.Rows(i).Item("SKC_SIFRA")
                    objArtCjenovnik = classCjenovnik.cacheSkladCijene.Rows.Find(ArrKeyValues)
                    objArtikal = New classArtikal(DT.Rows(i).Item("SKC_SIFRA"))
                    If objArtCjenovnik IsNot Nothing Then
                        RowItems = ds.Tables(0).NewRow
                        RowItems.Item("RMS_SIFRA") = objArtCjenovnik.Item("SKC_SIFRA")
                        RowItems.Item("RMZ_DOK") = " "
                        RowItems.Item("ART_NAZIV") = objArtCjenovnik.Item("ART_NAZIV")
                        RowItems.Item("RMZ_TKM") = " "
                        RowItems.Item("ART_JM") = objArtCjenovnik.Item("ART_JM")
                        ' SKC_CIJENASA goes to RMS_VPC exactly when the swap above ran, so added
                        ' rows match the orientation of the fetched rows.
                        RowItems.Item("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, objArtCjenovnik.Item("SKC_CIJENASA"), objArtCjenovnik.Item("SKC_CIJENABEZ"))
                        RowItems.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, objArtCjenovnik.Item("SKC_CIJENABEZ"), objArtCjenovnik.Item("SKC_CIJENASA"))
                        RowItems.Item("ART_PAKOVANJE") = objArtikal.Pakovanje
                        ' An empty barcode here makes the barcode pass below fill it in.
                        RowItems.Item("RMS_UNESENIBARKOD") = ""
                        RowItems.Item("ART_NAZIV2") = objArtikal.Naziv2
                        ds.Tables(0).Rows.Add(RowItems)
                    End If
                    ' objArtikal is disposed whether or not a row was added.
                    objArtikal.Dispose()
                End If
            Next
        End If

        ' Package mode gives each row with a nonzero ULAZ+IZLAZ ceiling(quantity / pack) labels,
        ' and a zero pack counts as 1. For example, 25 units with a pack of 10 gives ceiling(2.5)
        ' = 3, so j runs 2 to 3 and adds two copies. The For bound is read once, so the appended
        ' copies are not processed again.
        If isPaketi Then
            For i As Int32 = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If
                    For j As Int32 = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Int32 = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the label count is RMS_ZAVISNI_NIV; otherwise it is ULAZ+IZLAZ. A
                    ' count of 3 adds two copies, giving three labels in total, and a count of 1
                    ' or less adds none.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j As Int32 = 2 To ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            For j As Int32 = 2 To ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' With DT, the count is KOL from every DT row whose code matches. A code listed
                ' twice in DT therefore gets copies for each listing.
                For i As Int32 = 0 To ds.Tables(0).Rows.Count - 1
                    For j As Int32 = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For k As Object = 2 To DT.Rows(j).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        ' This runs after duplication, so every copy whose barcode is null or empty is filled with
        ' the article's first barcode.
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
                Dim objArtBarkodovi As classArtikalBarkodovi = New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
                ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = objArtBarkodovi.DajPrviBarKod_LINQ()
                objArtBarkodovi.Dispose()
            End If
        Next
        ds.AcceptChanges()

        Dim objCjenovnik As classCjenovnik

        ' AGP_KATEGORIJA does not come from the service. It is added here and filled per row with
        ' the price-list description for that code, Sklad and VS.
        ds.Tables(0).Columns.Add("AGP_KATEGORIJA")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            ds.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = ""
            objCjenovnik = New classCjenovnik(ds.Tables(0).Rows(i).Item("RMS_SIFRA"), Sklad, VS)
            ds.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = objCjenovnik.Opis
            objCjenovnik.Dispose()
            ' The currency label is set on each pass to the same value; if there are no rows it
            ' keeps its designer text.
            lblKM.Text = GetFirma.DomVal
        Next
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The report binds to a copy of the RobnoTablica table, which is why ds can be disposed
        ' right after.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()
        ' With bezCrta set, every bordered label, the price field and both barcode elements print
        ' without borders.
        If bezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
            picBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub


End Class
