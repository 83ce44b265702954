' Builds the data behind a 3x8 label report by fetching label rows from the CloudRM service,
' either by document id with an encrypted sort string or from a table of items supplied by the
' caller. It then reshapes those rows locally: it swaps the price columns for non-MPC labels and
' adds rows from the cached price table for items the service did not return. It also duplicates
' rows so that one label prints per package or per unit, drops rows that carry an entered barcode,
' and splits RMS_MPC into whole and fractional parts. The "RobnoTablica" table is then loaded into
' RmIzvjestaji1 and borders are optionally cleared. A service message or exception ends the
' constructor before RmIzvjestaji1 is filled.
Imports LineWin
Imports System.ServiceModel
Imports LineWin.CloudRM
Imports DevExpress.XtraPrinting.BarCode

Public Class RMLabeleReport3x8Code
    ''' <param name="isKolicinske">Fizički ispisati onoliko kolicinskih naljepnica koliko ima artikala</param>
    ''' <param name="KaoMPC">Tretira sva obilježja kao da se radi o MPC naljepnicama</param>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean,
            Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False,
            Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        ' Ovaj poziv je potreban radi Designer-a.
        InitializeComponent()

        ' Only a placeholder, since both branches replace it with the DataSet returned by the
        ' service.
        Dim ds As DataSet = New DataSet("Izvjestaji1")
        Dim RMS_svc As New CloudRMClient
        Dim Msg As String = String.Empty

        ' Credentials and endpoint are set once on the client before either branch calls the
        ' service.
        RMS_svc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMS_svc.ClientCredentials.UserName.Password = gAutoLoginPassword
        RMS_svc.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try

                Dim enkriptirano1 As String = ""
                Dim ipKey As String = ""
                enkriptirano1 = EncryptString(Sort, ipKey)
                ' The value of ipKey is placed in front of the encrypted sort string, and the
                ' combined text is what PrintReports receives.
                enkriptirano1 = ipKey + enkriptirano1
                ' A non-empty Msg after the call is shown as a warning and ends construction.
                ds = RMS_svc.PrintReports(gFirmaGUID, RMZ_ID, enkriptirano1, Msg)
                RMS_svc.Close()

                If Not String.IsNullOrEmpty(Msg) Then
                    Call WarningMessage(Msg)
                    Return
                End If

            Catch ex As Exception
                ' Abort rather than Close, because Close on a faulted WCF channel can itself
                ' throw.
                RMS_svc.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Return
            End Try


        Else
            Try
                Dim dsp As DataSet = New DataSet("DS")
                Dim dt1 As DataTable = New DataTable
                ' A copy is sent because a DataTable can belong to only one DataSet, and renaming
                ' it would otherwise change the caller's table.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                dsp.Tables.Add(dt1)


                ds = RMS_svc.PrintReports_Labele(gFirmaGUID, dsp, Sklad, VS, Msg)
                RMS_svc.Close()
                dsp.Dispose()
                If Not String.IsNullOrEmpty(Msg) Then
                    Call WarningMessage(Msg)
                    Return
                End If

            Catch ex As Exception
                RMS_svc.Abort()
                GlobalServiceMessage("RMLabeleReport3x8Code", ex.ToString)
                Return
            End Try
        End If
        Dim i As Integer

        ' Unless VS is 2 or KaoMPC is set, RMS_VPC and RMS_MPC are swapped in every row, so the
        ' later whole/fraction split of RMS_MPC works on the former RMS_VPC value.
        If VS <> 2 AndAlso KaoMPC = False Then
            Dim Vpc As Decimal
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Vpc = ds.Tables(0).Rows(i)("RMS_VPC")
                ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
                ds.Tables(0).Rows(i)("RMS_MPC") = Vpc

            Next
            ds.AcceptChanges()
            fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"

        End If
        ' Items from DT whose code the service did not return are filled from the cached price
        ' table, looked up by the key (Sklad, SKC_SIFRA) in that order.
        If DT IsNot Nothing Then

            Dim dr As DataRow
            Dim pron As Boolean = False
            ' Reused two-element key for Rows.Find, filled with Sklad and then the item code.
            Dim row(1) As Object

            For i = 0 To (DT.Rows.Count - 1)
                pron = False
                For j = 0 To (ds.Tables(0).Rows.Count - 1)
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        pron = True
                        Exit For
                    End If
                Next
                If pron = False Then
                    row(0) = Sklad
                    row(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim row1 As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(row)
                    If Not row1 Is Nothing Then
                        dr = ds.Tables(0).NewRow
                        dr("RMS_SIFRA") = row1("SKC_SIFRA")
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = row1("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = ""
                        dr("ART_PAKOVANJE") = 1
                        dr("ART_JM") = row1("ART_JM")
                        ' Keeps the same swapped column convention as the service rows above, so
                        ' added rows print consistently.
                        If VS <> 2 AndAlso KaoMPC = False Then
                            dr("RMS_VPC") = row1("SKC_CIJENASA")
                            dr("RMS_MPC") = row1("SKC_CIJENABEZ")
                        Else
                            dr("RMS_VPC") = row1("SKC_CIJENABEZ")
                            dr("RMS_MPC") = row1("SKC_CIJENASA")
                        End If

                        ds.Tables(0).Rows.Add(dr)
                    End If

                End If
            Next

        End If
        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows whose RMS_ULAZ plus RMS_IZLAZ is zero keep a single label.
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    ' A zero package size is raised to 1 so the division below cannot fail.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If

                    ' Starts at 2 because the row itself is the first label. The upper bound is
                    ' evaluated once, so copies appended by ImportRow are not expanded again here.
                    ' The quotient is rounded up, e.g. 12/6 gives 2 labels and 10/4 gives 3.
                    For k As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next

        End If

        ' With service data and isPaketi, rows were already multiplied per package, so quantity
        ' labels are skipped; with DT both expansions can apply.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV, e.g. 3 adds two copies
                    ' for three labels in all.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then

                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' Other document types use RMS_ULAZ plus RMS_IZLAZ as the label count, and
                        ' a total of 1 or less adds no copies.
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else

                ' The upper bound is fixed at entry, so appended copies are not expanded again; a
                ' code listed twice in DT adds copies for each of its KOL values.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To (DT.Rows.Count - 1)
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then

                            For k = 2 To DT.Rows(j)("KOL") Step 1

                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        ' Walks backwards so that RemoveAt does not shift rows not yet visited. Rows without an
        ' entered barcode take RMS_SIFRA as their barcode, and rows that have one are dropped.
        For i = (ds.Tables(0).Rows.Count - 1) To 0 Step -1
            If NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = ds.Tables(0).Rows(i)("RMS_SIFRA")
            Else
                ds.Tables(0).Rows.RemoveAt(i)
            End If

        Next
        ds.AcceptChanges()
        ' deset is the scale handed to PripremiBroj and decimale the fraction text used when Vrf
        ' is zero.
        Dim deset As Integer = 100
        Dim decimale As String = "00"
        Dim Vbt, Vrf As Integer
        For i = 0 To (ds.Tables(0).Rows.Count - 1)
            decimale = "00"
            ' With VS = 2 the scale stays 100 with two digits whatever gZ is, because deset is
            ' only changed here.
            If VS <> 2 Then
                If gZ = 1 Then
                    deset = 10
                    decimale = "0"
                ElseIf gZ = 3 Then
                    deset = 1000
                    decimale = "000"
                ElseIf gZ = 4 Then
                    deset = 10000
                    decimale = "0000"
                ElseIf gZ = 5 Then
                    deset = 100000
                    decimale = "00000"
                ElseIf gZ = 6 Then
                    deset = 1000000
                    decimale = "000000"
                Else
                    deset = 100
                    decimale = "00"
                End If
            End If
            ' Afterwards Vbt is stored as the whole part in RMZ_BF and Vrf is read as the
            ' fractional digits.
            PripremiBroj(ds.Tables(0).Rows(i)("RMS_MPC"), Vbt, Vrf, deset)
            ds.Tables(0).Rows(i)("RMZ_BF") = Vbt
            ' A non-zero fraction is padded to the scale's digit count, e.g. gZ = 3 gives deset
            ' 1000, so Vrf 5 becomes "005".
            If Not Vrf = 0 Then
                decimale = Vrf
                If VS = 2 Then
                    decimale = decimale.PadLeft(2, "0")
                Else
                    decimale = decimale.PadLeft(deset.ToString.Length - 1, "0")

                End If
            End If
            ds.Tables(0).Rows(i)("RMZ_RF") = decimale
        Next
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' A copy is added so that disposing ds on the next line leaves the report's table intact.
        RmIzvjestaji1.Tables().Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        lblKM.Text = GetFirma().DomVal

        ' BezCrta removes the borders from the listed label, price, barcode and group controls.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None


            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None

            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None

            XrBarCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldRF.Borders = DevExpress.XtraPrinting.BorderSide.None

            fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If


    End Sub


End Class
