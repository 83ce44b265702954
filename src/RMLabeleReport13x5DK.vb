''' <summary>
''' Builds the data for a label report, either from a document fetched by ID or from a list of
''' price-list items passed in as a table. The service returns one row per item, and each later pass
''' edits or appends rows in that first table. Those passes fill barcodes, adjust the retail price,
''' add listed items the service did not return, and repeat rows so each label prints once per copy.
''' A service message or exception shows a warning and leaves the constructor early, so
''' RmIzvjestaji1 is left unchanged. Otherwise the finished table is copied into RmIzvjestaji1.
''' </summary>
Public Class RMLabeleReport13x5DK
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String,
            ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing,
            Optional ByVal Sklad As Short = 0, Optional ByVal PozivIzPomDok As Boolean = False,
            Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.",
            Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet("Izvjestaji1")
        Dim WebServisConnection As New CloudRMServisi.CloudRMServisiClient
        Dim sMessage As String = String.Empty

        WebServisConnection.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WebServisConnection.ClientCredentials.UserName.Password = gAutoLoginPassword
        WebServisConnection.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        Dim i As Integer
        Dim z As Integer

        If DT Is Nothing Then
            Try
                Dim TEMP_SORT As String = ""
                Dim EncryptionKey As String = ""
                ' Whatever EncryptionKey holds after this call is placed in front of the encrypted
                ' sort text, so the service gets both in the one parameter.
                TEMP_SORT = EncryptString(Sort, EncryptionKey)
                TEMP_SORT = EncryptionKey & TEMP_SORT
                ds = WebServisConnection.PrintLabele(gFirmaGUID, RMZ_ID, TEMP_SORT, sMessage)
                WebServisConnection.Close()


                If Not String.IsNullOrEmpty(sMessage) Then
                    WarningMessage(sMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                WebServisConnection.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else 'Lista artikala direktno - poziv sa Cjenovnika
            Try
                Dim _ds As New DataSet("DS")
                Dim _DT As New DataTable
                ' The table is copied and renamed so that the DT the caller passed in stays
                ' unchanged; DT is still matched against in the passes below.
                _DT = DT.Copy
                _DT.TableName = "DT"
                _ds.Tables.Add(_DT)

                ds = WebServisConnection.PrintLabele_Cjenovnik(gFirmaGUID, _ds, Sklad, VS, sMessage)
                WebServisConnection.Close()
                _ds.Dispose()
                If Not String.IsNullOrEmpty(sMessage) Then
                    WarningMessage(sMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                WebServisConnection.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' This branch reads DT, so it expects a table to have been supplied; each result row takes
        ' the barcode of the first DT row whose item code matches.
        If PozivIzPomDok Then 'Ako je poziv sa pomocnog dokumenta dodamo barkod
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For z = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(z)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(z)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Dim CB As New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))
                'jer ako objekt ne postoji vraca nothing !
                Try
                    ' Any exception from the barcode lookup disposes the lookup object, reports
                    ' the error and stops the whole build.
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = CB.DajPrviBarKod_LINQ
                Catch ex As Exception
                    CB.Dispose()
                    GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                    Exit Sub
                End Try
                CB.Dispose()
            Next
        End If

        ds.AcceptChanges()

        ' With VS 2 the retail price from the service is kept; otherwise, unless KaoMPC is set,
        ' the retail column is overwritten with the wholesale price so labels print that price.
        Select Case CShort(VS)
            Case 2
            Case Else
                If KaoMPC = False Then
                    'Inace vpc -> mpc
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        ds.Tables(0).Rows(i)("RMS_MPC") = ds.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    ds.AcceptChanges()
                End If
        End Select

        'Dodavanje artikala koji vise nemaju kolicine

        If Not DT Is Nothing Then

            Dim bNadjen As Boolean = False
            Dim RED As DataRow
            Dim kljucevi(1) As Object
            Dim found As DataRow

            ' Items in DT that the service did not return are looked up in the price cache by
            ' warehouse and code; an item missing from the cache gets no label.
            For i = 0 To DT.Rows.Count - 1
                bNadjen = False
                For z = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(z)("RMS_SIFRA") Then
                        bNadjen = True
                        Exit For
                    End If
                Next

                If bNadjen = False Then
                    kljucevi(0) = Sklad
                    kljucevi(1) = DT.Rows(i)("SKC_SIFRA")

                    'find row treba kljuceve u istom redoslijedu kao je primarni kljuc u tablici
                    'kljuc sklad, sifra artikla
                    found = classCjenovnik.cacheSkladCijene.Rows.Find(kljucevi)

                    If found IsNot Nothing Then
                        'dodaj ga u tabelu za isprintati

                        RED = ds.Tables(0).NewRow
                        RED("RMS_SIFRA") = found("SKC_SIFRA")
                        RED("RMZ_DOK") = " "
                        RED("ART_NAZIV") = found("ART_NAZIV")
                        RED("RMZ_TKM") = " "
                        RED("RMS_UNESENIBARKOD") = " "
                        RED("ART_PAKOVANJE") = 1
                        RED("ART_JM") = found("ART_JM")
                        RED("RMS_VPC") = found("SKC_CIJENABEZ")
                        ' This picks the price the same way as the pass above: without tax when VS
                        ' is not 2 and KaoMPC is off, with tax otherwise.
                        RED("RMS_MPC") = If(CShort(VS) <> 2 AndAlso KaoMPC = False, found("SKC_CIJENABEZ"), found("SKC_CIJENASA"))

                        ds.Tables(0).Rows.Add(RED)
                    End If

                End If
            Next
        End If

        If isPaketi Then
            ' VB evaluates the For end value only once, so the copies appended by ImportRow are
            ' not visited again by this loop or by the later copy loops.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    ' A packaging size of zero is treated as 1 so that the division below cannot
                    ' divide by zero.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If

                    ' The loop starts at 2 because the row itself is the first label; for example,
                    ' an input of 10 with packaging 4 gives Ceiling(2.5) = 3, so two copies are
                    ' appended.
                    For z = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' With VD 72 the count comes from RMS_ZAVISNI_NIV; for example, 3 gives two
                    ' extra copies, and zero or less leaves one label.
                    If VD = 72 Then 'RMS_ZAVISNI_NIV
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For z = 2 To ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' For example, an input of 0 and an output of 5 give five labels; a
                        ' negative sum makes the For loop empty and leaves one label.
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                            For z = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                'Ljepljenje labela sa Cjenovnika
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For z = 0 To DT.Rows.Count - 1
                        ' The inner loop does not stop at the first match, so when a code appears
                        ' in several DT rows, each of those rows adds KOL − 1 copies.
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(z)("SKC_SIFRA") Then
                            For x = 2 To _
                            DT.Rows(z)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' A missing document date leaves the serial field empty; otherwise the field holds
            ' only the year of that date.
            If NullToPrazno(ds.Tables(0).Rows(i)("RMZ_DATDOK")) = "" Then
                ds.Tables(0).Rows(i)("RMS_SERBR") = ""
            Else
                ds.Tables(0).Rows(i)("RMS_SERBR") = Year(ds.Tables(0).Rows(i)("RMZ_DATDOK"))
            End If
        Next

        ds.AcceptChanges()

        'Nadopunjavanje adresama
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ds.Tables(0).Rows(i)("AGP_KATEGORIJA") = TipProizvoda
            ' The e-mail goes in parentheses after the address; if the e-mail is empty, the text
            ' still ends in " ()".
            ds.Tables(0).Rows(i)("PR_ADRESA") = ds.Tables(0).Rows(i)("PR_ADRESA") & " (" & ds.Tables(0).Rows(i)("PR_EMAIL") & ")"
            ds.Tables(0).Rows(i)("UV_ADRESA") = ds.Tables(0).Rows(i)("UV_ADRESA") & " (" & ds.Tables(0).Rows(i)("UV_EMAIL") & ")"

            ds.Tables(0).Rows(i)("UV_TEL") = ds.Tables(0).Rows(i)("UV_TEL") & " " & NullToPrazno(ds.Tables(0).Rows(i)("UV_WEB"))
        Next
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' Only the table named RobnoTablica is copied into the report dataset, and the copy stays
        ' valid after ds is disposed.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

    End Sub

End Class
