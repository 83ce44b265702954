' Builds the data for a label report. It first gets label rows from the CloudRM service, either by
' document ID with an encrypted sort string or by sending a copy of the caller's table. It then
' fills each row's barcode, may copy RMS_VPC into RMS_MPC, and adds price-list rows for codes the
' service did not return. Rows are then duplicated so that one label prints per package or per
' unit of quantity, and the result is bound to the report. A service error or a failed barcode
' lookup returns early, so no new table is bound.
Imports LineWin
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport3x8P
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean,
            ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0,
            Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim i, j, k As Integer
        Dim ds As New DataSet("Izvjestaji1")
        Dim newrow As DataRow

        ' One client serves whichever call is made. It is closed after a completed call and
        ' aborted after an exception, so it is not used again later in the constructor.
        Dim CloudRM As New CloudRM.CloudRMClient
        Dim ex As String = String.Empty

        ' Credentials and the endpoint address must be set before the first service call.
        CloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        '   Ukoliko se ne preda DT, tabela uzeta iz skladišta
        If DT Is Nothing Then

            Try

                Dim srtvar As String = ""
                Dim keyvar As String = ""
                srtvar = EncryptString(Sort, keyvar)
                ' The key text is placed in front of the encrypted sort text, so the service
                ' receives both in one string.
                srtvar = keyvar & srtvar
                ' The service reports failures through ex instead of throwing. Non-empty text is
                ' shown as a warning and ends the constructor.
                ds = CloudRM.PrintReports(gFirmaGUID, RMZ_ID, srtvar, ex)
                CloudRM.Close()

                If Not String.IsNullOrEmpty(ex) Then
                    WarningMessage(ex)
                    Exit Sub
                End If

            Catch exc As Exception
                CloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x9", exc.ToString)
                Exit Sub
            End Try

        Else
            '   u server se trpa DT, posebna metoda u Busines layer

            Try

                Dim ds1 As New DataSet("DS")
                Dim dt1 As New DataTable

                ' Copy gives a separate table that can be renamed and added to ds1. The caller's
                ' DataTable stays unchanged and still belongs to its own set.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds1.Tables.Add(dt1)

                ds = CloudRM.PrintReports_Labele(gFirmaGUID, ds1, Sklad, VS, ex)

                CloudRM.Close()

                ds1.Dispose()

                If Not String.IsNullOrEmpty(ex) Then
                    WarningMessage(ex)
                    Exit Sub
                End If

            Catch exc As Exception
                CloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", exc.ToString)
                Exit Sub
            End Try

        End If

        If PozivIzPomDok Then

            ' For each returned row, the first DT row with an equal code supplies the entered
            ' barcode. Returned rows with no match keep the value the service sent.
            For i = 0 To ds.Tables(0).Rows.Count - 1

                For j = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If

                Next
            Next

        Else
            For i = 0 To ds.Tables(0).Rows.Count - 1

                ' Each returned row gets its first barcode through classArtikalBarkodovi. On
                ' failure the message is written into lblKM and the constructor stops.
                Dim BC As New classArtikalBarkodovi(CStr(ds.Tables(0).Rows(i)("RMS_SIFRA")))

                Try
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = BC.DajPrviBarKod_LINQ()
                Catch exc As Exception
                    lblKM.Text = exc.Message
                    BC.Dispose()
                    Exit Sub
                End Try

                BC.Dispose()

            Next

        End If

        ' Committing here means the rows copied by ImportRow later are in the Unchanged state.
        ds.AcceptChanges()

        Select Case VS
            Case 2
                '  RMS_VPC-a u labeli ne treba ništa
            Case Else
                ' ako je forma "kao maloprodaja", za MPC se ne uzima VPC
                If Not KaoMPC Then
                    ' Unless VS is 2 or KaoMPC is set, the price printed as MPC is overwritten
                    ' with RMS_VPC. The field is then formatted with gZ decimals.
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        ds.Tables(0).Rows(i)("RMS_MPC") = ds.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    ds.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        If Not DT Is Nothing Then
            Dim Nasao As Boolean = False
            Dim pars(1) As Object
            Dim rowCijene As DataRow
            For i = 0 To DT.Rows.Count - 1
                Nasao = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    ' DT rows whose code matches no returned row are added from the warehouse price
                    ' list.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        Nasao = True
                        Exit For
                    End If
                Next
                If Nasao = False Then
                    '   ne stavljaj na zalihe, već uzmi cijene sa cjenovnika prodajnog..
                    pars(0) = Sklad
                    pars(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find looks up the primary key of cacheSkladCijene with the values (Sklad,
                    ' code) in that order. A code missing from the price list gets no row and no
                    ' label.
                    rowCijene = classCjenovnik.cacheSkladCijene.Rows.Find(pars)
                    If Not rowCijene Is Nothing Then
                        newrow = ds.Tables(0).NewRow
                        newrow("RMS_SIFRA") = rowCijene("SKC_SIFRA")
                        newrow("RMZ_DOK") = " "
                        newrow("ART_NAZIV") = rowCijene("ART_NAZIV")
                        newrow("RMZ_TKM") = " "
                        newrow("RMS_UNESENIBARKOD") = " "
                        newrow("ART_PAKOVANJE") = 1
                        newrow("ART_JM") = rowCijene("ART_JM")
                        newrow("RMS_VPC") = rowCijene("SKC_CIJENABEZ")
                        ' Uses the same price rule as the overwrite above, so added rows agree
                        ' with rows returned by the service.
                        newrow("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, rowCijene("SKC_CIJENABEZ"), rowCijene("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(newrow)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' A package size of 0 is set to 1 before the division. For example, 10 in plus 0
                ' out with a package of 4 gives Ceiling(10/4) = 3, so j runs 2 to 3 and two copies
                ' are added, three labels in all. The upper bound of the outer loop is read once,
                ' so appended copies are not processed again.
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1

                    For j = 2 To CInt(Math.Ceiling(CInt(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            If DT Is Nothing Then

                For i = 0 To ds.Tables(0).Rows.Count - 1

                    ' When VD is 72, the label count comes from RMS_ZAVISNI_NIV. A value of 5 adds
                    ' four copies, five labels in all, and values of 0 or less add none.
                    If VD = 72 Then

                        'broj etiketa se puni preko zavisnog nivoa

                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then

                            For j = 2 To CInt(CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next

                        End If

                    Else

                        ' Otherwise the count is RMS_ULAZ plus RMS_IZLAZ, rounded by CInt. For
                        ' example, a sum of 3 gives three labels, and 2.5 rounds to 2.
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then

                            For j = 2 To CInt(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next

                        End If

                    End If

                Next

            Else

                For i = 0 To ds.Tables(0).Rows.Count - 1

                    For j = 0 To DT.Rows.Count - 1

                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then

                            ' Each DT row with a matching code adds KOL minus one copies. If a
                            ' code appears twice in DT, both rows add copies.
                            For k = 2 To CInt(DT.Rows(j)("KOL"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next

                        End If

                    Next

                Next

            End If

        End If

        ds.AcceptChanges()

        ' Any tables already in RmIzvjestaji1 are removed. Only a copy of "RobnoTablica" is kept,
        ' so ds can then be disposed safely.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy())
        ds.Dispose()

        ' lblKM is set to GetFirma.DomVal here, and package quantities are shown without decimals.
        lblKM.Text = GetFirma.DomVal
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' When BezCrta is set, borders are removed from the listed label and field controls. All
        ' others keep their designer borders.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldNaziv.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None

        End If

    End Sub

End Class
