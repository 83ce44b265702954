' Builds the data for a label report and prints one label per row of its "RobnoTablica" table.
' Rows come from the CloudRM service, either for a whole document (RMZ_ID) or for the items in a
' caller-supplied DT. Missing DT items are filled in from the cached store prices. The code then
' swaps the price columns for the price type, repeats rows by package or quantity counts, fills
' any blank barcodes, and binds a copy of the table to RmIzvjestaji1. Service errors end the
' constructor early, so the report is left without rows.
Imports LineWin
Imports System.ServiceModel
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport2x4V
    Public Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional bezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional Popust As Decimal = 0, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ds As New DataSet("Izvjestaji1")

        ' The client takes the global auto-login credentials, and its endpoint comes from the
        ' "CloudRM" service URI. It is closed or aborted in every branch.
        Dim RMC As New CloudRM.CloudRMClient
        Dim sError As String = String.Empty

        RMC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RMC.ClientCredentials.UserName.Password = gAutoLoginPassword
        RMC.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim CryptPrimKljuc As String = ""
                Dim PrimKljuc As String = ""
                ' The sort text is sent encrypted, with PrimKljuc placed in front of the
                ' ciphertext.
                CryptPrimKljuc = EncryptString(Sort, PrimKljuc)
                CryptPrimKljuc = PrimKljuc + CryptPrimKljuc
                ds = RMC.PrintReports(gFirmaGUID, RMZ_ID, CryptPrimKljuc, sError)
                RMC.Close()
                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Return
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a faulted channel cannot be closed
                ' cleanly.
                RMC.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex.ToString)
                Return
            End Try
        Else
            Try
                Dim dssSve As New DataSet("DS")
                Dim DTT As New DataTable
                ' DT is copied so the caller's table is not changed. The service gets it as a
                ' table named "DT" inside a set named "DS".
                DTT = DT.Copy
                DTT.TableName = "DT"
                dssSve.Tables.Add(DTT)
                ds = RMC.PrintReports_Labele(gFirmaGUID, dssSve, Sklad, VS, sError)
                RMC.Close()
                dssSve.Dispose()
                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Return
                End If
            Catch ex As Exception
                RMC.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Return
            End Try


        End If


        Dim POS_ID As Integer
        Dim sVPC As Decimal
        ' Unless VS is 2 or KaoMPC is set, RMS_VPC and RMS_MPC are swapped in every row. For
        ' example, VPC 10 and MPC 11.70 become MPC 10, so fldMPC prints the first price, shown
        ' with gZ decimals.
        Select Case VS
            Case 2
            Case Else
                If Not (KaoMPC) Then
                    For POS_ID = 0 To ds.Tables(0).Rows.Count - 1
                        sVPC = ds.Tables(0).Rows(POS_ID)("RMS_VPC")
                        ds.Tables(0).Rows(POS_ID)("RMS_VPC") = ds.Tables(0).Rows(POS_ID)("RMS_MPC")
                        ds.Tables(0).Rows(POS_ID)("RMS_MPC") = sVPC
                    Next
                    ds.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If


        End Select

        If Not DT Is Nothing Then
            Dim vNadjen As Boolean = False
            Dim arCjena(1) As Object
            For ir As Integer = 0 To DT.Rows.Count - 1
                vNadjen = False
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Items the service already returned are matched by code and skipped. The rest
                    ' are built from the cached store prices.
                    If DT.Rows(ir)("SKC_SIFRA") = ds.Tables(0).Rows(i)("RMS_SIFRA") Then
                        vNadjen = True
                        Exit For
                    End If
                Next
                If Not vNadjen Then
                    arCjena(0) = Sklad
                    arCjena(1) = DT.Rows(ir)("SKC_SIFRA")
                    ' The cache key is (store, item code). If the item has no cached price it gets
                    ' no label.
                    Dim drCJ As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(arCjena)
                    Dim aa As New classArtikal(DT.Rows(ir)("SKC_SIFRA"))

                    If Not (drCJ Is Nothing) Then
                        Dim dru As DataRow
                        dru = ds.Tables(0).NewRow
                        dru("RMS_SIFRA") = drCJ("SKC_SIFRA")
                        dru("RMZ_DOK") = " "
                        dru("ART_NAZIV") = drCJ("ART_NAZIV")
                        dru("RMZ_TKM") = " "
                        dru("ART_JM") = drCJ("ART_JM")
                        ' This price mapping mirrors the swap above, so the added rows match the
                        ' rows the service returned.
                        dru("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, drCJ("SKC_CIJENASA"), drCJ("SKC_CIJENABEZ"))
                        dru("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, drCJ("SKC_CIJENABEZ"), drCJ("SKC_CIJENASA"))
                        dru("ART_PAKOVANJE") = aa.Pakovanje
                        ' The barcode is left blank so that the barcode pass fills it in.
                        dru("RMS_UNESENIBARKOD") = ""
                        dru("ART_NAZIV2") = aa.Naziv2
                        ds.Tables(0).Rows.Add(dru)
                    End If
                    aa.Dispose()
                End If
            Next
        End If
        If isPaketi Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' In the package pass, a row gets ceiling(quantity / package) labels in total. For
                ' example, 25 units with a package of 10 gives 3 labels: the original plus copies
                ' for ix = 2 and 3. A package size of 0 is treated as 1.
                If (NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ"))) <> 0 Then
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    For ix As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ' ImportRow adds copies to the end of the table. The loop bound is fixed
                        ' when the loop starts, so the copies are not expanded again.
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            If DT Is Nothing Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the label count comes from RMS_ZAVISNI_NIV instead of the document
                    ' quantities.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For ix As Integer = 2 To (CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' A quantity of 3 adds 2 copies. A zero or negative sum leaves a single
                        ' label.
                        If (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                            For ix As Integer = 2 To (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    For i_KOL_DT As Integer = 0 To DT.Rows.Count - 1
                        ' Each row whose code matches a DT item gets KOL minus 1 extra copies.
                        ' Copies made by the package pass also match, and so do repeated codes in
                        ' DT.
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(i_KOL_DT)("SKC_SIFRA") Then
                            For ix As Object = 2 To DT.Rows(i_KOL_DT)("KOL") Step 1
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next

            End If
        End If
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            ' The barcode is filled only when none was entered. The first barcode of the item is
            ' used.
            If NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                Dim a As New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))

                ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = a.DajPrviBarKod_LINQ()
                a.Dispose()
            End If

        Next

        ds.AcceptChanges()

        ' The report's data source is replaced by a copy of "RobnoTablica", so ds can be disposed
        ' straight afterwards.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' bezCrta removes the borders from every label field.
        If bezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel4.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
        End If

    End Sub

End Class
