' Builds the rows for a 2x4 price-label report from the CloudRM service, either for a whole
' document (RMZ_ID plus an encrypted sort string) or for a caller-supplied table of item codes. It
' then reshapes those rows in a fixed order: an optional VPC/MPC swap, adding items the service
' did not return from the warehouse price cache, multiplying rows into one per label by package or
' quantity, setting the final price pair with an optional discount, and filling in missing
' barcodes. The finished table is copied into the report's data set, and then number formats,
' borders and currency labels are set. A service error or exception ends the constructor before
' the report's data set is replaced.
Imports DevExpress.XtraReports.UI
Public Class RMLabeleReport2x4FA

    ''' <summary>
    ''' VS 2 skips both the price swap and the gZ formatting. A non-null DT switches to item-list
    ''' mode, where Sklad picks the cached warehouse prices and the KOL column gives copies per
    ''' item. VD 72 counts copies from RMS_ZAVISNI_NIV. Popust is a percentage discount.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal bezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal Popust As Decimal = 0, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        MyBase.New()
        Dim Provjera As Integer

        InitializeComponent()

        Dim tmp_print As New DataSet("Izvjestaji1")


        Dim PrintClient As New LineWin.CloudRM.CloudRMClient
        Dim sErrorMessage As String = String.Empty
        PrintClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        PrintClient.ClientCredentials.UserName.Password = gAutoLoginPassword
        PrintClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim protected_sort = ""
                Dim SecureStr = ""
                ' The value sent to the service is SecureStr followed by the encrypted sort
                ' string.
                protected_sort = EncryptString(Sort, SecureStr)
                protected_sort = SecureStr & protected_sort

                tmp_print = PrintClient.PrintReports(gFirmaGUID, RMZ_ID, protected_sort, sErrorMessage)
                PrintClient.Close()

                ' A non-empty service message stops here, so none of the row passes or report
                ' setup below run.
                If Not String.IsNullOrEmpty(sErrorMessage) Then
                    WarningMessage(sErrorMessage)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used instead of Close because closing a faulted WCF channel throws
                ' again.
                PrintClient.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex.ToString)
                Exit Sub
            End Try

        Else

            Dim CjenovnikDt As New DataSet("DS")
            Try

                Dim TempDT As New DataTable()
                ' The caller's table is copied and renamed DT before it goes into the request data
                ' set. A DataTable can belong to only one DataSet, so this leaves the caller's
                ' table and its name untouched.
                TempDT = DT.Copy
                TempDT.TableName = "DT"
                CjenovnikDt.Tables.Add(TempDT)


                tmp_print = PrintClient.PrintReports_Labele(gFirmaGUID, CjenovnikDt, Sklad, VS, sErrorMessage)
                PrintClient.Close()
                CjenovnikDt.Dispose()

                If Not String.IsNullOrEmpty(sErrorMessage) Then
                    WarningMessage(sErrorMessage)
                    Exit Sub
                End If

            Catch ex As Exception
                PrintClient.Abort()
                CjenovnikDt.Dispose()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If


        ' Unless VS is 2 or KaoMPC is set, each row's RMS_VPC and RMS_MPC are exchanged. Traced
        ' with the final price pass, VPC 10 and MPC 12 become 12 and 10 here and end as 10 and 10,
        ' so the label shows the returned VPC. Without the swap, both end as 12.
        Select Case VS
            Case 2
            Case Else
                If Not KaoMPC Then
                    Dim dVPC As Decimal
                    For Provjera = 0 To tmp_print.Tables(0).Rows.Count - 1
                        dVPC = tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC")
                        tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC") = tmp_print.Tables(0).Rows(Provjera).Item("RMS_MPC")
                        tmp_print.Tables(0).Rows(Provjera).Item("RMS_MPC") = dVPC
                    Next
                    tmp_print.AcceptChanges()
                End If
        End Select


        If DT IsNot Nothing Then
            Dim Pronadjen As Boolean = False
            Dim key(1) As Object
            ' Matching scans every row of table 0, including rows added in earlier iterations, so
            ' a code repeated in DT gets at most one added row.
            For Provjera = 0 To DT.Rows.Count - 1
                Pronadjen = False
                For Provjera2 = 0 To tmp_print.Tables(0).Rows.Count - 1
                    ' Items in DT whose SKC_SIFRA matches no returned RMS_SIFRA are built from the
                    ' cached warehouse prices; items not in that cache get no label.
                    If DT.Rows(Provjera)("SKC_SIFRA") = tmp_print.Tables(0).Rows(Provjera2)("RMS_SIFRA") Then
                        Pronadjen = True
                        Exit For
                    End If
                Next
                If Pronadjen = False Then
                    ' The key is warehouse then item code, the order the cache's primary key must
                    ' have for Rows.Find.
                    key(0) = Sklad
                    key(1) = DT.Rows(Provjera)("SKC_SIFRA")
                    Dim tmp_row = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    Dim obj As New classArtikal(DT.Rows(Provjera)("SKC_SIFRA"))
                    If tmp_row IsNot Nothing Then
                        Dim Row As DataRow = tmp_print.Tables(0).NewRow
                        Row("RMS_SIFRA") = tmp_row("SKC_SIFRA")
                        Row("RMZ_DOK") = " "
                        Row("ART_NAZIV") = tmp_row("ART_NAZIV")
                        Row("RMZ_TKM") = " "
                        Row("ART_JM") = tmp_row("ART_JM")
                        ' New rows get their prices already exchanged in the same way as the
                        ' swapped service rows, so both kinds behave alike in the final price
                        ' pass.
                        Row("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, tmp_row("SKC_CIJENASA"), tmp_row("SKC_CIJENABEZ"))
                        Row("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, tmp_row("SKC_CIJENABEZ"), tmp_row("SKC_CIJENASA"))
                        Row("ART_PAKOVANJE") = obj.Pakovanje
                        Row("RMS_UNESENIBARKOD") = ""
                        Row("ART_NAZIV2") = obj.Naziv2
                        tmp_print.Tables(0).Rows.Add(Row)


                    End If
                    obj.Dispose()
                End If
            Next
        End If


        If isPaketi = True Then
            Dim PAkovanje As Integer
            ' The For bound is evaluated once, so copies that ImportRow appends at the end are not
            ' expanded again. A row with non-zero ULAZ+IZLAZ ends as ceiling(quantity /
            ' ART_PAKOVANJE) labels, with a package of 0 counted as 1. For example, 10 with
            ' package 4 gives ceiling(2.5) = 3, so two copies are added. A negative quantity adds
            ' none.
            For Provjera = 0 To tmp_print.Tables(0).Rows.Count - 1
                If NullToNula(tmp_print.Tables(0).Rows(Provjera)("RMS_ULAZ")) + NullToNula(tmp_print.Tables(0).Rows(Provjera)("RMS_IZLAZ")) <> 0 Then
                    If tmp_print.Tables(0).Rows(Provjera)("ART_PAKOVANJE") = 0 Then
                        tmp_print.Tables(0).Rows(Provjera)("ART_PAKOVANJE") = 1
                    End If
                    For PAkovanje = 2 To CInt(Math.Ceiling(CInt(tmp_print.Tables(0).Rows(Provjera)("RMS_ULAZ") + tmp_print.Tables(0).Rows(Provjera)("RMS_IZLAZ")) / tmp_print.Tables(0).Rows(Provjera)("ART_PAKOVANJE")))
                        tmp_print.Tables(0).ImportRow(tmp_print.Tables(0).Rows(Provjera))
                    Next
                End If
            Next

        End If


        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then


            ' In document mode each row becomes N labels by appending N-1 copies. N is
            ' RMS_ZAVISNI_NIV when VD is 72, and ULAZ+IZLAZ otherwise. An N of 1 or less adds
            ' nothing.
            If DT Is Nothing Then


                For Provjera = 0 To tmp_print.Tables(0).Rows.Count - 1

                    If VD = 72 Then
                        If CInt(tmp_print.Tables(0).Rows(Provjera)("RMS_ZAVISNI_NIV")) > 0 Then
                            For ProvjeraInner As Integer = 2 To tmp_print.Tables(0).Rows(Provjera)("RMS_ZAVISNI_NIV")
                                tmp_print.Tables(0).ImportRow(tmp_print.Tables(0).Rows(Provjera))
                            Next
                        End If
                    Else

                        If tmp_print.Tables(0).Rows(Provjera)("RMS_ULAZ") + tmp_print.Tables(0).Rows(Provjera)("RMS_IZLAZ") <> 0 Then
                            For ProvjeraInner As Integer = 2 To tmp_print.Tables(0).Rows(Provjera)("RMS_ULAZ") + tmp_print.Tables(0).Rows(Provjera)("RMS_IZLAZ")
                                tmp_print.Tables(0).ImportRow(tmp_print.Tables(0).Rows(Provjera))
                            Next
                        End If
                    End If
                Next

            Else
                ' In list mode each row gets KOL-1 copies for every DT row with its code, so KOL 3
                ' gives three labels. The scan includes copies already made by the package pass,
                ' so when isPaketi is also set each of those copies is multiplied as well.
                For provjera = 0 To tmp_print.Tables(0).Rows.Count - 1
                    For provjera2 = 0 To DT.Rows.Count - 1
                        If tmp_print.Tables(0).Rows(provjera).Item("RMS_SIFRA") = DT.Rows(provjera2).Item("SKC_SIFRA") Then


                            For provjeraInner = 2 To DT.Rows(provjera2)("KOL")
                                tmp_print.Tables(0).ImportRow(tmp_print.Tables(0).Rows(provjera))
                            Next
                        End If
                    Next


                Next


            End If
        End If


        ' RMS_VPC takes the current RMS_MPC as the undiscounted price. RMS_MPC becomes that price
        ' less Popust percent, rounded to two decimals by FormatNumber: 20 with Popust 10 gives
        ' VPC 20 and MPC 18.00. With Popust 0 both columns hold the same value.
        For Provjera = 0 To tmp_print.Tables(0).Rows.Count - 1
            tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC") = tmp_print.Tables(0).Rows(Provjera).Item("RMS_MPC")
            If Popust = 0 Then
                tmp_print.Tables(0).Rows(Provjera).Item("RMS_MPC") = tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC")
            Else
                tmp_print.Tables(0).Rows(Provjera).Item("RMS_MPC") = FormatNumber(tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC") - (tmp_print.Tables(0).Rows(Provjera).Item("RMS_VPC") * Popust / 100), 2)
            End If
        Next


        ' Only rows without an entered barcode get the item's first barcode from
        ' classArtikalBarkodovi; entered barcodes are kept.
        For Provjera = 0 To tmp_print.Tables(0).Rows.Count - 1
            If NullToPrazno(tmp_print.Tables(0).Rows(Provjera).Item("RMS_UNESENIBARKOD")) = "" Then
                Dim BarKodD As classArtikalBarkodovi = New classArtikalBarkodovi(tmp_print.Tables(0).Rows(Provjera).Item("RMS_SIFRA"))
                tmp_print.Tables(0).Rows(Provjera).Item("RMS_UNESENIBARKOD") = BarKodD.DajPrviBarKod_LINQ()
                BarKodD.Dispose()
            End If
        Next
        tmp_print.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The report binds to a copy of the table named RobnoTablica, which lets tmp_print be
        ' disposed right after.
        RmIzvjestaji1.Tables.Add(tmp_print.Tables("RobnoTablica").Copy)
        tmp_print.Dispose()
        If VS <> 2 Then
            ' Price fields show gZ decimal places; when VS is 2 the designer's format strings
            ' stay.
            fldMPC.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
            fldVPC.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
        End If

        ' bezCrta prints the labels without cell borders.
        If bezCrta Then
            fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM2.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If


        lblKM.Text = modMain.GetFirma.DomVal
        lblKM2.Text = modMain.GetFirma.DomVal

    End Sub

End Class
