' Builds the data for a barcode and price label report and binds it to the report. The constructor
' first fetches a dataset from the CloudRM service. With no item table, it asks for the document
' RMZ_ID using an encrypted sort key. With a table, it sends a copy of DT together with the
' warehouse and VS. It then fills each row's entered barcode and adjusts the price columns, and
' adds DT items the service did not return, taken from the cached warehouse prices. Rows are then
' duplicated so the output has one label per unit or per package. That duplication runs last, so
' added rows are multiplied too.
Imports System.ServiceModel
Imports LineWin.CloudRM

Public Class RMLabeleReport13x5EM

    ''' <summary>
    ''' Any failure in the service call or the barcode lookup leaves the constructor early, before
    ''' RmIzvjestaji1 receives any table.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim i, j As Integer
        Dim ds As New DataSet("Izvjestaji1")
        Dim CloudRmUsluga As New CloudRMClient()

        Dim ERR As String = String.Empty

        ' The client authenticates with the global auto-login credentials, and its address comes
        ' from the configured CloudRM service URI.
        CloudRmUsluga.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRmUsluga.ClientCredentials.UserName.Password = gAutoLoginPassword

        CloudRmUsluga.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))


        ' Only one branch runs: RMZ_ID and Sort feed the document call, while Sklad and VS feed
        ' the list call.
        If DT Is Nothing Then
            Try

                Dim Index As String = ""
                Dim hashSort As String = ""
                ' The hash value is put in front of the encrypted sort text to form the Index sent
                ' to the service.
                Index = EncryptString(Sort, hashSort)
                Index = hashSort + Index      '6.7.2016

                ds = CloudRmUsluga.PrintReports(gFirmaGUID, RMZ_ID, Index, ERR) '******************************

                CloudRmUsluga.Close()
                ' ERR is filled by the service. Any non-empty text is shown as a warning and stops
                ' construction.
                If Not String.IsNullOrEmpty(ERR) Then
                    WarningMessage(ERR)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used here, not Close, because a WCF channel that has faulted cannot be
                ' closed normally.
                CloudRmUsluga.Abort()
                GlobalServiceMessage("RMLabeleReport13x5EM", ex.ToString)
                Exit Sub
            End Try
        Else
            Dim dsTemp As New DataSet("DS")
            Try


                Dim dtTemp As New DataTable

                ' A DataTable can belong to only one DataSet, so a copy is renamed and added, and
                ' the caller's DT is left untouched.
                dtTemp = DT.Copy

                dtTemp.TableName = "DT"
                dsTemp.Tables.Add(dtTemp)

                ds = CloudRmUsluga.PrintReports_Labele(gFirmaGUID, dsTemp, Sklad, VS, ERR) '******************************

                CloudRmUsluga.Close()
                dsTemp.Dispose()

                If Not String.IsNullOrEmpty(ERR) Then
                    WarningMessage(ERR)
                    Exit Sub
                End If
            Catch ex As Exception
                CloudRmUsluga.Abort()
                dsTemp.Dispose()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim BCPrv As classArtikalBarkodovi

        If PozivIzPomDok = True Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    ' Only the first DT row whose code matches is used, because of the Exit For.
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Outside the helper-document path, each row gets the first barcode stored for its
                ' item code.
                BCPrv = New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = BCPrv.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    ' The error text is shown on the currency label, and the report is left
                    ' without data.
                    lblKM.Text = ex.Message
                    BCPrv.Dispose()
                    Exit Sub
                End Try
                BCPrv.Dispose()
            Next i
        End If

        ds.AcceptChanges()

        Select Case VS
            Case 2
                Me.fldBarCode.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                If Not KaoMPC Then
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        ' For any VS other than 2, unless KaoMPC is set, the retail column is
                        ' overwritten with the VPC value, so fldMPC prints that price.
                        ds.Tables(0).Rows(i)("RMS_MPC") = ds.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    ds.AcceptChanges()
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        Dim IsArtikalVecUnesen As Boolean
        Dim RowToAdd As DataRow
        Dim SkladArtikalCijena As DataRow
        Dim TraziSkladArtikalCijena(1) As Object
        ' An item whose code is on no loaded row is added from the cached store prices, keyed by
        ' warehouse and code. Items missing from the cache get no label.
        If DT IsNot Nothing Then
            IsArtikalVecUnesen = False
            For i = 0 To DT.Rows.Count - 1
                IsArtikalVecUnesen = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        IsArtikalVecUnesen = True
                        Exit For
                    End If
                Next
                If Not IsArtikalVecUnesen Then
                    TraziSkladArtikalCijena(0) = Sklad
                    TraziSkladArtikalCijena(1) = DT.Rows(i)("SKC_SIFRA")
                    SkladArtikalCijena = classCjenovnik.cacheSkladCijene.Rows.Find(TraziSkladArtikalCijena)
                    If Not SkladArtikalCijena Is Nothing Then
                        RowToAdd = ds.Tables(0).NewRow
                        RowToAdd("RMS_SIFRA") = SkladArtikalCijena("SKC_SIFRA")
                        RowToAdd("RMZ_DOK") = (" ")
                        RowToAdd("ART_NAZIV") = SkladArtikalCijena("ART_NAZIV")
                        RowToAdd("RMZ_TKM") = (" ")
                        RowToAdd("RMS_UNESENIBARKOD") = (" ")
                        RowToAdd("ART_PAKOVANJE") = 1
                        RowToAdd("ART_JM") = SkladArtikalCijena("ART_JM")
                        RowToAdd("RMS_VPC") = SkladArtikalCijena("SKC_CIJENABEZ")
                        RowToAdd("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, SkladArtikalCijena("SKC_CIJENABEZ"), SkladArtikalCijena("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(RowToAdd)
                    End If
                End If
            Next
        End If


        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows whose ULAZ plus IZLAZ is zero keep a single label. The loop bound is read
                ' once, so copies appended by ImportRow are not revisited.
                If (NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ"))) <> 0 Then
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1   ''ako je pakovanje nula staviti na 1 da bi se printale labele
                    End If
                    ' The row itself is the first label, so copies start at 2. The quotient,
                    ' rounded up, is the loop bound: 12 units in packs of 4 gives 3, which is two
                    ' copies plus the original, and 10 in packs of 4 gives 2.5, rounded up to 3.
                    For j = 2 To CInt(Math.Ceiling((ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next j
                End If
            Next i
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72 the count comes from RMS_ZAVISNI_NIV. A value of 3 runs j from 2
                    ' to 3, adding two copies for three labels in all.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next j
                        End If

                    Else
                        If (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                            ' Otherwise the count is ULAZ plus IZLAZ. A total of 5 adds four
                            ' copies.
                            For j = 2 To ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next j
                        End If

                    End If

                Next i
            Else
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        ' There is no Exit For here, so each DT row with a matching code adds KOL
                        ' minus one copies. Codes repeated in DT therefore multiply the labels,
                        ' and a KOL of 1 or less adds none.
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            'imamo templatee
                            For k = 2 To DT.Rows(j)("KOL")
                                'templatei ulaze onako kako je cilost
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next k
                        End If
                    Next j
                Next i

            End If
        End If

        ds.AcceptChanges()
        ' The report's dataset is cleared and given a copy of RobnoTablica. The copy is taken
        ' before ds is disposed.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()


        Me.lblKM.Text = GetFirma.DomVal
        Me.fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from the listed labels and fields so the labels print
        ' without lines.
        If BezCrta Then
            Me.XrLabel1.Borders = Nothing
            Me.XrLabel2.Borders = Nothing
            Me.XrLabel3.Borders = Nothing
            Me.XrLabel6.Borders = Nothing
            Me.lblTKM.Borders = Nothing
            Me.lblKM.Borders = Nothing
            Me.fldBarCode.Borders = Nothing
            Me.fldMPC.Borders = Nothing
            Me.fldPakovanje.Borders = Nothing
        End If


    End Sub

End Class
