' Builds the data for a label report, either from a stored document (RMZ_ID) or from a table of
' item codes and quantities (DT), using the CloudRM service. After the service call, the
' constructor reshapes the first table of the returned DataSet in fixed steps: it may swap the
' price columns, adds uncovered DT items from the cached warehouse prices, and duplicates rows so
' each row is one label. It then keeps only rows without an entered barcode and splits prices into
' whole and decimal fields. Finally it copies the RobnoTablica table into the report's DataSet. A
' service error or returned message stops construction before any data is bound.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit.Model

Public Class RMLabeleReport3x8DC2

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False, Optional ByVal PopustPos As Decimal = 0)
        ' Ovaj poziv je nužan za Dizajner.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call. 
        Dim ds As New DataSet("Izvjestaji1")
        ' The client gets its credentials and endpoint before either service call, and it is
        ' closed or aborted in every branch that calls it.
        Dim bl As New CloudRM.CloudRMClient
        Dim Message As String = String.Empty

        bl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        bl.ClientCredentials.UserName.Password = gAutoLoginPassword
        bl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        '1. učitati podatke o samom dokumentu
        '2. učitati tabelu stavki 

        If DT Is Nothing Then
            Try

                Dim EncryptedSortString As String = ""
                Dim Salt As String = ""

                ' The sort string is sent encrypted, with whatever Salt holds after the call
                ' placed in front of it.
                EncryptedSortString = EncryptString(Sort, Salt)
                EncryptedSortString = Salt & EncryptedSortString
                ' Message is checked right after the call, and a non-empty value stops
                ' construction with the report left unbound.
                ds = bl.PrintReports(gFirmaGUID, RMZ_ID, EncryptedSortString, Message)

                bl.Close()

                If Not String.IsNullOrEmpty(Message) Then
                    WarningMessage(Message)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort rather than Close, because a WCF channel that threw may be faulted and
                ' Close would throw again.
                bl.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try

        Else
            Try

                Dim ds1 As New DataSet("DS")
                Dim dt1 As New DataTable
                ' A copy is sent so the caller's table is not renamed, and because a DataTable can
                ' belong to only one DataSet.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds1.Tables.Add(dt1)
                ds = bl.PrintReports_Labele(gFirmaGUID, ds1, Sklad, VS, Message)

                bl.Close()
                ds1.Dispose()

                If Not String.IsNullOrEmpty(Message) Then
                    WarningMessage(Message)
                    Exit Sub
                End If

            Catch ex As Exception
                bl.Abort()
                GlobalServiceMessage("RMLabeleReport3x8Code", ex.ToString)
                Exit Sub
            End Try
        End If

        ' VS 2 keeps prices as returned, and any other VS swaps the two price columns unless
        ' KaoMPC is set.
        Select Case VS
            Case 2
            Case Else
                If Not KaoMPC Then
                    'Mijenjamo u ds, da umejsto MPC bude VPC, a žele se vidjeti pomodne cijene 
                    Dim pom As Decimal
                    ' Example: a row with RMS_VPC 10 and RMS_MPC 12.1 ends with RMS_VPC 12.1 and
                    ' RMS_MPC 10.
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        pom = ds.Tables(0).Rows(i).Item("RMS_VPC")
                        ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
                        ds.Tables(0).Rows(i).Item("RMS_MPC") = pom
                    Next
                    'ovo nam VCP postaje MPC
                    ds.AcceptChanges()
                    ' The price field shows gZ decimals, e.g. gZ 3 gives "{0:n3}".
                    Me.fldMPC.DataBindings.Item(0).FormatString = "{0:n" + gZ.ToString + "}"
                End If
        End Select


        ' Items in DT with no matching code in the service result are built from the cached
        ' warehouse prices, with their prices swapped as above. Items missing from the cache get
        ' no label.
        If Not DT Is Nothing Then
            Dim RedPostoji As Boolean = False
            Dim Row As DataRow
            ' Find needs the cache table's primary key to be warehouse then item code, in this
            ' order.
            Dim oKey As Object() = New Object(1) {}
            For i = 0 To DT.Rows.Count - 1
                RedPostoji = False
                For o = 0 To ds.Tables(0).Rows.Count - 1
                    ' Linear search per DT row, so the work grows with DT rows times result rows.
                    If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(o).Item("RMS_SIFRA") Then
                        RedPostoji = True
                        Exit For
                    End If
                Next
                If Not RedPostoji Then
                    oKey(0) = Sklad
                    oKey(1) = DT.Rows(i).Item("SKC_SIFRA")
                    Dim RowSkladCijene As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(oKey)
                    If Not RowSkladCijene Is Nothing Then
                        Row = ds.Tables(0).NewRow
                        Row.Item("RMS_SIFRA") = RowSkladCijene.Item("SKC_SIFRA")
                        Row.Item("RMZ_DOK") = " " 'ulaz prazan
                        Row.Item("ART_NAZIV") = RowSkladCijene.Item("ART_NAZIV") 'dobijemo s web servisa , nismo spojili na robnu tablicu
                        Row.Item("RMZ_TKM") = " " 'isprazniti
                        Row.Item("RMS_UNESENIBARKOD") = ""
                        Row.Item("ART_PAKOVANJE") = 1
                        Row.Item("ART_JM") = RowSkladCijene.Item("ART_JM")
                        ' Rows built here get the same column swap as the service rows, so all
                        ' labels read their prices alike.
                        Row.Item("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, RowSkladCijene.Item("SKC_CIJENASA"), RowSkladCijene.Item("SKC_CIJENABEZ")) ' MPC
                        Row.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, RowSkladCijene.Item("SKC_CIJENABEZ"), RowSkladCijene.Item("SKC_CIJENASA")) ' MPC s PDV OM
                        ds.Tables(0).Rows.Add(Row)
                    End If
                End If
            Next
        End If


        If isPaketi Then
            For index = 0 To ds.Tables(0).Rows.Count - 1
                ' Rows with no movement keep a single label. Otherwise labels equal quantity over
                ' package size rounded up, e.g. 10 over 4 gives 3, so 2 copies are added.
                If NullToNula(ds.Tables(0).Rows(index).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(index).Item("RMS_IZLAZ")) <> 0 Then
                    ' A zero package size is set to 1 so the division below cannot divide by zero.
                    If ds.Tables(0).Rows(index).Item("ART_PAKOVANJE") = 0 Then ds.Tables(0).Rows(index).Item("ART_PAKOVANJE") = 1
                    ' ImportRow appends at the end, and the outer bound was fixed when the loop
                    ' began, so copies are never expanded again.
                    For i As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(index).Item("RMS_ULAZ") + ds.Tables(0).Rows(index).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(index).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(index))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            ' Document path: VD 72 takes the count from RMS_ZAVISNI_NIV, any other VD from
            ' RMS_ULAZ plus RMS_IZLAZ. A count of 5 adds 4 copies, and a count of 1 or less adds
            ' none.
            If DT Is Nothing Then
                For index = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(index).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For i = 2 To CInt(ds.Tables(0).Rows(index).Item("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(index))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(index).Item("RMS_ULAZ") + ds.Tables(0).Rows(index).Item("RMS_IZLAZ") <> 0 Then
                            For i = 2 To CInt(ds.Tables(0).Rows(index).Item("RMS_ULAZ") + ds.Tables(0).Rows(index).Item("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(index))
                            Next
                        End If
                    End If
                Next
            Else
                ' Table path: each DT row with the same code adds KOL minus one copies, so
                ' duplicate codes in DT multiply the labels.
                For index = 0 To ds.Tables(0).Rows.Count - 1
                    For i = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(index).Item("RMS_SIFRA") = DT.Rows(i).Item("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(i).Item("KOL") Step 1
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(index))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Walking backwards keeps RemoveAt from shifting rows not yet visited. Rows that already
        ' carry an entered barcode are removed, and the rest use their item code as the barcode.
        For index = ds.Tables(0).Rows.Count - 1 To 0 Step -1
            If NullToPrazno(ds.Tables(0).Rows(index).Item("RMS_UNESENIBARKOD")) = "" Then
                ds.Tables(0).Rows(index).Item("RMS_UNESENIBARKOD") = ds.Tables(0).Rows(index).Item("RMS_SIFRA")
            Else
                ds.Tables(0).Rows.RemoveAt(index)
            End If
        Next
        ds.AcceptChanges()

        ' fd is ten to the power of decimals, and nule holds the matching zeros shown when a price
        ' has no fraction.
        Dim fd As Integer = 100
        Dim nule As String = "00"

        For i = 0 To ds.Tables(0).Rows.Count - 1
            nule = "00"
            'formatirati string na gZ decimala i dopuniti sa nulama

            Select Case VS
                Case 2

                Case Else
                    'formatirati string na gZ decimala i dopuniti sa nulama
                    If gZ = 1 Then
                        fd = 10
                        nule = "0"
                    Else
                        If gZ = 3 Then
                            fd = 1000
                            nule = "000"
                        Else
                            If gZ = 4 Then
                                fd = 10000
                                nule = "0000"
                            Else
                                If gZ = 5 Then
                                    fd = 100000
                                    nule = "00000"
                                Else
                                    If gZ = 6 Then
                                        fd = 1000000
                                        nule = "000000"
                                    Else
                                        fd = 100
                                        nule = "00"
                                    End If
                                End If
                            End If
                        End If
                    End If
            End Select

            Dim TEL As Integer
            Dim ZIP As Integer
            ' With a discount, the undiscounted price is copied to RMS_VPC and split into UV_TEL
            ' and UV_ZIP. RMS_MPC then becomes price times (1 - PopustPos/100) passed through
            ' FMDec with 2, e.g. 10 with 15 gives 8.5.
            If PopustPos <> 0 Then
                ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
                ' The values PripremiBroj leaves in TEL and ZIP are stored on the row right after.
                PripremiBroj(ds.Tables(0).Rows(i).Item("RMS_VPC"), TEL, ZIP, fd)

                ds.Tables(0).Rows(i).Item("UV_TEL") = TEL
                If ZIP <> 0 Then
                    nule = CType(ZIP, String)
                    If VS = 2 Then
                        nule = nule.PadLeft(2, CType("0", Char))
                    Else
                        ' Padding width is the number of zeros in fd, e.g. fd 1000 and ZIP 5 give
                        ' "005". VS 2 always pads to two.
                        nule = nule.PadLeft(fd.ToString.Length - 1, CType("0", Char))
                    End If
                End If
                ' When ZIP is 0, nule still holds the zeros string set for this row above.
                ds.Tables(0).Rows(i).Item("UV_ZIP") = nule
                ds.Tables(0).Rows(i).Item("RMS_MPC") = FMDec(ds.Tables(0).Rows(i).Item("RMS_MPC") * (1 - (PopustPos / 100)), 2)
                Me.lblKMpop.Text = GetFirma.DomVal
            Else
                ' Without a discount, the discount price fields and line are hidden.
                Me.XrLine1.Visible = False
                Me.fldMPCdecpop.Visible = False
                Me.fldMPCpop.Visible = False
            End If


            PripremiBroj(ds.Tables(0).Rows(i).Item("RMS_MPC"), TEL, ZIP, fd)
            ds.Tables(0).Rows(i).Item("RMZ_BF") = TEL
            If ZIP <> 0 Then
                nule = CType(ZIP, String)
                If VS = 2 Then
                    nule = nule.PadLeft(2, CType("0", Char))
                Else
                    nule = nule.PadLeft(fd.ToString.Length - 1, CType("0", Char))
                End If
            Else
                ' A zero ZIP shows the zeros of fd, e.g. 100 gives "00".
                nule = fd.ToString.Substring(1)
            End If
            ds.Tables(0).Rows(i).Item("RMZ_RF") = nule
        Next
        ds.AcceptChanges()

        ' Only the RobnoTablica table is copied into the report's DataSet, and ds is disposed
        ' after the copy.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        Me.lblKM.Text = GetFirma.DomVal
        'ako želi štampati etiketu bez crta
        If BezCrta Then
            ' BezCrta clears the borders on every label field listed below.
            Me.XrLabel1.Borders = 0 'Sifra artikla
            Me.XrLabel2.Borders = 0 'Broj dokumnenta
            Me.XrLabel3.Borders = 0 'Naziv artikla
            Me.XrLabel6.Borders = 0 'Jedinica mjere
            Me.lblTKM.Borders = 0 'T Kupca
            Me.lblKM.Borders = 0 'Kuna

            Me.fldMPC.Borders = 0 'Cijena artikla 
            Me.XrBarCode1.Borders = 0 'Barkod 
            Me.fldRF.Borders = 0 'Radimo zadnje dvije sifre 

            Me.fldGrupa.Borders = 0 'Grupa artikla 

        End If

    End Sub


End Class
