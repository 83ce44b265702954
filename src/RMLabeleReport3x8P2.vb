''' <summary>
''' Builds the data for a 3x8 label sheet from a price-label dataset returned by the CloudRMServisi
''' web service, all inside the constructor. With no DT it asks for the labels of document RMZ_ID;
''' with a DT it sends DT's item codes and warehouse Sklad for a price-list query. It then fills
''' each row's barcode, may swap RMS_MPC for RMS_VPC and adds DT codes the service did not return.
''' Rows are then duplicated so each physical label gets its own row. Only the "RobnoTablica" table
''' is copied into RmIzvjestaji1, and any service or barcode failure exits early without loading it.
''' </summary>
Public Class RMLabeleReport3x8P2
    ''' <summary>
    ''' Optional parameters defaulted to Nothing become 0 for Short and False for Boolean. So Sklad
    ''' and VD default to 0, and BezCrta and PozivIzPomDok default to False.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = Nothing, Optional ByVal BezCrta As Boolean = Nothing, Optional ByVal PozivIzPomDok As Boolean = Nothing, Optional ByVal VD As Short = Nothing, Optional ByVal KaoMPC As Boolean = False)

        Me.InitializeComponent()

        Dim i As Integer
        Dim j As Integer
        Dim K As Integer
        Dim ds As DataSet

        Dim DSIzvj As New DataSet("Izvjestaji1")

        Dim wsIzvj As New CloudRMServisi.CloudRMServisiClient

        Dim ErrorDescription As String = String.Empty

        wsIzvj.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsIzvj.ClientCredentials.UserName.Password = gAutoLoginPassword

        wsIzvj.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))


        If DT Is Nothing Then
            Try
                Dim x As String = ""
                Dim Salt As String = ""
                x = EncryptString(Sort, Salt)
                ' The Salt string is put in front of the encrypted sort text, and the combined
                ' value is sent as one argument.
                x = Salt + x

                DSIzvj = wsIzvj.PrintLabele(gFirmaGUID, RMZ_ID, x, ErrorDescription)
                wsIzvj.Close()

                ' A non-empty ErrorDescription ends the constructor after a warning, so
                ' RmIzvjestaji1 is never loaded.
                If Not String.IsNullOrEmpty(ErrorDescription) Then
                    WarningMessage(ErrorDescription)
                    Exit Sub
                End If

            Catch ex As Exception
                wsIzvj.Abort()
                GlobalServiceMessage("RMLabeleReport3x8P2", ex.ToString)
                Exit Sub
            End Try
        Else

            Try

                Dim dsSkl As New DataSet("DS")

                Dim dtSkl As New DataTable
                ' A DataTable can belong to only one DataSet, so a renamed copy is wrapped in the
                ' "DS" dataset instead of the caller's DT.
                dtSkl = DT.Copy
                dtSkl.TableName = "DT"

                dsSkl.Tables.Add(dtSkl)

                DSIzvj = wsIzvj.PrintLabele_Cjenovnik(gFirmaGUID, dsSkl, Sklad, VS, ErrorDescription)

                wsIzvj.Close()
                dsSkl.Dispose()

                If Not String.IsNullOrEmpty(ErrorDescription) Then
                    WarningMessage(ErrorDescription)
                    Exit Sub
                End If

            Catch ex As Exception
                wsIzvj.Abort()
                GlobalServiceMessage("RMLabeleReport3x8P2", ex.ToString)
                Exit Sub
            End Try

        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Ovo sam dodao za DODAJ ZAGLAVLJE,posto barkodovi trebaju biti
        'na osnovu varijante cijen,a ne onog sto sam unio sa tastature
        '------------------------------------------------------------

        If PozivIzPomDok = True Then

            ' For each result row, the first DT row with the same code supplies the entered
            ' barcode, and later matches are ignored.
            For i = 0 To DSIzvj.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If DSIzvj.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        DSIzvj.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next j
            Next i

        Else

            ' Each row gets the first barcode found for its code. Any exception stops the whole
            ' report, not just that row.
            For i = 0 To DSIzvj.Tables(0).Rows.Count - 1
                Dim bark As New classArtikalBarkodovi(DSIzvj.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    DSIzvj.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = bark.DajPrviBarKod_LINQ
                Catch ex As Exception

                    bark.Dispose()
                    GlobalServiceMessage("RMLabeleReport3x8P2", ex.ToString)
                    Exit Sub
                End Try
                bark.Dispose()
            Next
        End If


        DSIzvj.AcceptChanges()


        ' VS = 2 keeps the service's RMS_MPC. Any other VS overwrites RMS_MPC with RMS_VPC unless
        ' KaoMPC is set.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC = False Then

                    For i = 0 To DSIzvj.Tables(0).Rows.Count - 1
                        DSIzvj.Tables(0).Rows(i)("RMS_MPC") = DSIzvj.Tables(0).Rows(i)("RMS_VPC")
                    Next

                    DSIzvj.AcceptChanges()

                End If
        End Select


        ' DT rows whose code is missing from the service result are added from the cached price
        ' list, keyed by (Sklad, SKC_SIFRA). Rows not found in the cache are skipped.
        If DT IsNot Nothing Then

            Dim fnd As Boolean = False
            Dim drNew As DataRow
            Dim drFound As DataRow
            Dim keys(1) As Object

            For i = 0 To DT.Rows.Count - 1
                fnd = False
                For j = 0 To DSIzvj.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = DSIzvj.Tables(0).Rows(j)("RMS_SIFRA") Then
                        fnd = True
                        Exit For
                    End If
                Next
                If fnd = False Then

                    keys(0) = Sklad
                    keys(1) = DT.Rows(i)("SKC_SIFRA")

                    ' The key order (Sklad, SKC_SIFRA) must match the primary key of the cached
                    ' table for Find to work.
                    drFound = classCjenovnik.cacheSkladCijene.Rows.Find(keys)
                    If drFound IsNot Nothing Then

                        drNew = DSIzvj.Tables(0).NewRow
                        drNew("RMS_SIFRA") = drFound("SKC_SIFRA")
                        drNew("RMZ_DOK") = " "
                        drNew("ART_NAZIV") = drFound("ART_NAZIV")
                        drNew("RMZ_TKM") = " "
                        drNew("RMS_UNESENIBARKOD") = " "
                        drNew("ART_PAKOVANJE") = 1
                        drNew("ART_JM") = drFound("ART_JM")
                        drNew("RMS_VPC") = drFound("SKC_CIJENABEZ")
                        ' This mirrors the VS/KaoMPC price rule above so added rows print the same
                        ' price column as service rows.
                        drNew("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, drFound("SKC_CIJENABEZ"), drFound("SKC_CIJENASA"))

                        DSIzvj.Tables(0).Rows.Add(drNew)

                    End If

                End If
            Next

        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '#Region "PAKETI"
        If isPaketi Then
            ' VB evaluates the For upper bound once, so rows appended by ImportRow are not
            ' revisited and duplicated again.
            For i = 0 To DSIzvj.Tables(0).Rows.Count - 1

                If NullToNula(DSIzvj.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DSIzvj.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then

                    ' A zero package size is set to 1 to avoid dividing by zero below.
                    If DSIzvj.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then DSIzvj.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' The total label count is ceiling((ULAZ+IZLAZ)/PAKOVANJE), counting the
                    ' original row. For example, with 10 in and a package of 4, ceiling(2.5) = 3,
                    ' so j runs 2..3 and adds 2 copies.
                    For j = 2 To CInt(Math.Ceiling(CInt(DSIzvj.Tables(0).Rows(i)("RMS_ULAZ") + DSIzvj.Tables(0).Rows(i)("RMS_IZLAZ")) / DSIzvj.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        DSIzvj.Tables(0).ImportRow(DSIzvj.Tables(0).Rows(i))
                    Next

                End If

            Next
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '#Region "Kolicinske"
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then

            If DT Is Nothing Then
                For i = 0 To DSIzvj.Tables(0).Rows.Count - 1
                    ' For document kind 72 the copy count comes from RMS_ZAVISNI_NIV; a value of 3
                    ' adds two copies, giving 3 labels.
                    If VD = 72 Then
                        If CInt(DSIzvj.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then

                            For j = 2 To DSIzvj.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                DSIzvj.Tables(0).ImportRow(DSIzvj.Tables(0).Rows(i))
                            Next

                        End If
                    Else
                        If DSIzvj.Tables(0).Rows(i)("RMS_ULAZ") + DSIzvj.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then

                            ' A sum of ULAZ+IZLAZ at 1 or below adds no copies, so the row prints
                            ' only once.
                            For j = 2 To DSIzvj.Tables(0).Rows(i)("RMS_ULAZ") + DSIzvj.Tables(0).Rows(i)("RMS_IZLAZ")
                                DSIzvj.Tables(0).ImportRow(DSIzvj.Tables(0).Rows(i))
                            Next

                        End If
                    End If

                Next
            Else

                For i = 0 To DSIzvj.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        ' Each DT row with a matching code adds KOL-1 copies, so duplicate codes
                        ' in DT add copies more than once.
                        If DSIzvj.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j)("KOL")
                                DSIzvj.Tables(0).ImportRow(DSIzvj.Tables(0).Rows(i))
                            Next
                        End If
                    Next

                Next
            End If
        End If

        '#End Region
        DSIzvj.AcceptChanges()

        ' The table is copied because it belongs to DSIzvj, which is disposed on the next line.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DSIzvj.Tables("RobnoTablica").Copy)
        DSIzvj.Dispose()


    End Sub
End Class
