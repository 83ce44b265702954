''' <summary>
''' Builds a label report, three by eight per sheet judging by its name, from rows that a CloudRM
''' web service returns. Without a DataTable it asks the service for a document's items by document
''' id and an encrypted sort string. With a DataTable it sends a copy of that table and adds priced
''' rows from a local price cache for codes the service did not return. The rows are then duplicated
''' so each label prints as many times as its packages or quantities require. Barcodes and prices
''' are filled in before a copy of the table is bound to the report.
''' </summary>
Public Class RMLabeleReport3x8EUR2

    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
            Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim dsIzvjestaji As New DataSet("Izvjestaji1")
        Dim service As New CloudRM.CloudRMClient()
        Dim ErMsg As String = String.Empty

        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' Credentials come from the auto-login globals and the address from Get_BL_Service_URI, so
        ' every call below runs as that user.
        service.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim enSort As String = ""
                Dim randomChars As String = ""
                ' Whatever EncryptString leaves in randomChars is put in front of the encrypted
                ' text, so the service gets both in one string.
                enSort = EncryptString(Sort, randomChars)
                enSort = randomChars + enSort

                dsIzvjestaji = service.PrintReports(gFirmaGUID, RMZ_ID, enSort, ErMsg)
                service.Close()

                ' A service-side error leaves the constructor early, so RmIzvjestaji1 is never
                ' filled from this call.
                If Not String.IsNullOrEmpty(ErMsg) Then
                    WarningMessage(ErMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort rather than Close, because a channel that has faulted cannot be closed
                ' gracefully.
                service.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim dsPrijenos As New DataSet("DS")
                Dim dtPrijenos As New DataTable
                ' A copy is sent so the caller's table is not renamed, and because a table that
                ' already belongs to a DataSet cannot be added to another one.
                dtPrijenos = DT.Copy
                dtPrijenos.TableName = "DT"
                dsPrijenos.Tables.Add(dtPrijenos)
                dsIzvjestaji = service.PrintReports_Labele(gFirmaGUID, dsPrijenos, Sklad, VS, ErMsg)
                service.Close()
                dsPrijenos.Dispose()

                If Not String.IsNullOrEmpty(ErMsg) Then
                    WarningMessage(ErMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                service.Abort()
                GlobalServiceMessage("RMLabeleReport3x8Bar", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim idx As Integer
        Dim idx2 As Integer

        'Odabir je iz pomoćnog document
        If PozivIzPomDok = True Then
            ' DT must be supplied when PozivIzPomDok is True. Each report row takes the typed
            ' barcode of the first DT row with the same code.
            For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                For idx2 = 0 To DT.Rows.Count - 1
                    If dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_SIFRA") = DT.Rows(idx2).Item("SKC_SIFRA") Then
                        dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_UNESENIBARKOD") = DT.Rows(idx2).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        End If

        dsIzvjestaji.AcceptChanges()
        Select Case VS
            Case 2
                Me.fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                ' Every row's VPC and MPC are swapped. For example, VPC 10 and MPC 12.1 become VPC
                ' 12.1 and MPC 10.
                If Not KaoMPC Then
                    Dim PomVPC As Decimal
                    For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                        PomVPC = dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_VPC")
                        dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_VPC") = dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_MPC")
                        dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_MPC") = PomVPC
                    Next
                    dsIzvjestaji.AcceptChanges()
                    Me.fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        If Not DT Is Nothing Then
            Dim Nasao As Boolean = False
            Dim kljucevi(1) As Object 'iskoristiti kao parametar

            ' Codes from DT that the service did not return get new rows, but only when the cache
            ' has a price row for them.
            For idx = 0 To DT.Rows.Count - 1
                Nasao = False
                For idx2 = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    ' Items are matched on their code, as in the price cache and the copying below.
                    If DT.Rows(idx).Item("SKC_SIFRA") = dsIzvjestaji.Tables(0).Rows(idx2).Item("RMS_SIFRA") Then
                        Nasao = True
                        Exit For
                    End If
                Next

                If Nasao = False Then
                    Dim drCijena As DataRow
                    Dim drNewRow As DataRow

                    kljucevi(0) = Sklad
                    kljucevi(1) = DT.Rows(idx).Item("SKC_SIFRA")
                    ' Find takes the key values in order (warehouse, code), so the cache table's
                    ' primary key must be those two columns in that order.
                    drCijena = classCjenovnik.cacheSkladCijene.Rows.Find(kljucevi)
                    If Not drCijena Is Nothing Then
                        drNewRow = dsIzvjestaji.Tables(0).NewRow
                        drNewRow("RMS_SIFRA") = drCijena("SKC_SIFRA")
                        drNewRow("RMZ_DOK") = " "
                        drNewRow("ART_NAZIV") = drCijena("ART_NAZIV")
                        drNewRow("RMZ_TKM") = " "
                        drNewRow("RMS_UNESENIBARKOD") = ""
                        ' A package size of 1 keeps these rows valid for the division in the
                        ' package pass.
                        drNewRow("ART_PAKOVANJE") = 1
                        drNewRow("ART_JM") = drCijena("ART_JM")
                        ' The choice of price columns mirrors the swap above, so added rows line
                        ' up with the service rows in the same columns.
                        drNewRow("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, drCijena("SKC_CIJENASA"), drCijena("SKC_CIJENABEZ"))
                        drNewRow("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, drCijena("SKC_CIJENABEZ"), drCijena("SKC_CIJENASA"))
                        dsIzvjestaji.Tables(0).Rows.Add(drNewRow)
                    End If
                End If
            Next
        End If

        'Početak ispisuj pakovanja
        If isPaketi Then
            ' The For bound is evaluated once, so copies appended during the loop are not expanded
            ' again.
            For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                If NullToNula(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ULAZ")) + NullToNula(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size becomes 1 to avoid dividing by zero below.
                    If dsIzvjestaji.Tables(0).Rows(idx).Item("ART_PAKOVANJE") = 0D Then dsIzvjestaji.Tables(0).Rows(idx).Item("ART_PAKOVANJE") = 1
                    ' Label count is the quantity divided by the package size, rounded up. For a
                    ' quantity of 25 and a package size of 10, Ceiling(2.5) is 3, so the loop adds
                    ' copies 2 and 3 for three labels in all. CInt rounds the quantity before the
                    ' division.
                    For idx2 = 2 To CInt(Math.Ceiling(CInt(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_IZLAZ")) / (dsIzvjestaji.Tables(0).Rows(idx).Item("ART_PAKOVANJE"))))
                        dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(idx))
                    Next
                End If
            Next
        End If
        'kraj za pakovanja

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            ' When DT is given and isPaketi is also set, this pass also walks the package copies,
            ' since the row count is read again here.
            If DT Is Nothing Then

                For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    ' With VD 72 the copy count comes from RMS_ZAVISNI_NIV instead of the
                    ' quantities.
                    If VD = 72 Then
                        If CInt(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For idx2 = 2 To CInt(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ZAVISNI_NIV"))
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(idx))
                            Next
                        End If
                    Else
                        If dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_IZLAZ") <> 0D Then
                            ' The loop starts at 2 because the original row is the first label. A
                            ' quantity of 3 adds two copies, and a zero or negative sum adds none.
                            For idx2 = 2 To (dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_IZLAZ"))
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(idx))
                            Next
                        End If
                    End If
                Next
            Else
                For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    For idx2 = 0 To DT.Rows.Count - 1
                        If dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_SIFRA") = DT.Rows(idx2).Item("SKC_SIFRA") Then
                            ' There is no Exit For, so a code listed twice in DT gets copies for
                            ' each KOL it has.
                            For idx3 = 2 To DT.Rows(idx2).Item("KOL")
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(idx))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        Dim objBarkodovi As classArtikalBarkodovi

        ' Rows still without a barcode, copies included, each get the item's first barcode from a
        ' separate lookup.
        For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
            If NullToPrazno(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_UNESENIBARKOD")) = "" Then
                objBarkodovi = New classArtikalBarkodovi(CStr(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_SIFRA")))
                dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_UNESENIBARKOD") = objBarkodovi.DajPrviBarKod_LINQ()
                objBarkodovi.Dispose()
            End If
        Next

        ' These settings apply in every case and replace the formats chosen by VS above.
        Me.fldVPC.DataBindings(0).FormatString = "{0:n2}"
        Me.fldMPC.DataBindings(0).FormatString = "{0:n2}"

        'Pretvaranje u KM i zaokruživanje na 2 cifre
        For idx = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
            dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_MPC") = FMDec(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_MPC"), 2)
            ' VPC is recomputed from the rounded MPC, replacing any earlier value. For example,
            ' MPC 11.737 becomes 11.74 and VPC becomes 5.87.
            dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_VPC") = FMDec(dsIzvjestaji.Tables(0).Rows(idx).Item("RMS_MPC") / 2, 2)
        Next
        dsIzvjestaji.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()

        ' The edits above were made on Tables(0), so that table must be the one named
        ' RobnoTablica. The table is copied because dsIzvjestaji is disposed next.
        Me.RmIzvjestaji1.Tables.Add(dsIzvjestaji.Tables("RobnoTablica").Copy)
        dsIzvjestaji.Dispose()

        Me.lblKM.Text = GetFirma().DomVal
        ' With BezCrta set, borders are removed from the label fields and captions.
        If BezCrta Then
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldBar.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub
End Class
