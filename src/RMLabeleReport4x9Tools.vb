' Builds the data for a label report. It fetches rows from the CloudRM service, either for a
' stored document (by its ID and an encrypted sort order) or for a caller's table of item codes,
' and reshapes them in place before binding. Passes on the first returned table run in a fixed
' order: a price swap, adding items the service did not return, duplicating rows by package size
' or quantity, and splitting the retail price into RMZ_BF and RMZ_RF. The finished table is copied
' into RmIzvjestaji1, and borders are cleared when BezCrta is set.
Imports LineWin.CloudRM

Public Class RMLabeleReport4x9Tools
    ''' <summary>
    ''' DT chooses the source. Nothing requests document RMZ_ID; otherwise its SKC_SIFRA and KOL
    ''' columns drive the request and the copy counts. Every failure path shows a message and leaves
    ''' before RmIzvjestaji1 is filled.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
                   Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, _
                   Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional KaoMPC As Boolean = False)
        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        Dim cl As New CloudRMClient
        Dim xMsg As String = String.Empty

        ' Credentials and the endpoint must be set before either service call below.
        cl.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cl.ClientCredentials.UserName.Password = gAutoLoginPassword
        cl.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim sKey As String = ""
                Dim sKey2 As String = ""
                sKey = EncryptString(Sort, sKey2)
                ' The key sent is sKey2 followed by the encrypted sort order.
                sKey = sKey2 & sKey
                ds = cl.PrintReports(gFirmaGUID, RMZ_ID, sKey, xMsg)
                cl.Close()
                If Not String.IsNullOrEmpty(xMsg) Then
                    WarningMessage(xMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort rather than Close, because calling Close on a faulted channel throws
                ' again.
                cl.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim ds1 As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A copy is sent because a DataTable can belong to only one DataSet, and this also
                ' leaves the caller's table and name untouched.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                ds1.Tables.Add(DT1)
                ds = cl.PrintReports_Labele(gFirmaGUID, ds1, Sklad, VS, xMsg)
                cl.Close()
                ds1.Dispose()
                If Not String.IsNullOrEmpty(xMsg) Then
                    WarningMessage(xMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                cl.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' The swap exchanges the two price columns. After it, RMS_MPC holds what the service
        ' returned as RMS_VPC, and the final price split reads that column.
        If VS <> 2 AndAlso Not KaoMPC Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim MPC As Decimal = CDec(ds.Tables(0).Rows(i)("RMS_VPC"))
                ds.Tables(0).Rows(i)("RMS_VPC") = ds.Tables(0).Rows(i)("RMS_MPC")
                ds.Tables(0).Rows(i)("RMS_MPC") = MPC
            Next
            ds.AcceptChanges()
            ' The MPC field then shows gZ decimal places.
            fldMPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
        End If

        ' Items from DT whose code matches no returned row are built from the cached price list.
        ' Items missing from that cache get no label.
        If DT IsNot Nothing Then
            Dim ima As Boolean = False
            Dim rowRMS As DataRow
            Dim kljuc(1) As Object

            For i As Integer = 0 To DT.Rows.Count - 1
                ima = False
                For j As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        ima = True
                        Exit For
                    End If
                Next
                If ima = False Then
                    kljuc(0) = Sklad
                    kljuc(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find with two values needs a two-column primary key on the cache, in the
                    ' order warehouse then code.
                    Dim r As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(kljuc)
                    If r IsNot Nothing Then
                        rowRMS = ds.Tables(0).NewRow
                        rowRMS("RMS_SIFRA") = r("SKC_SIFRA")
                        rowRMS("RMZ_DOK") = " "
                        rowRMS("ART_NAZIV") = r("ART_NAZIV")
                        rowRMS("RMZ_TKM") = " "
                        rowRMS("RMS_UNESENIBARKOD") = " "
                        rowRMS("ART_PAKOVANJE") = 1
                        rowRMS("ART_JM") = r("ART_JM")
                        ' These rows are added after the price swap, so their prices are swapped
                        ' the same way here.
                        rowRMS("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, r("SKC_CIJENASA"), r("SKC_CIJENABEZ"))
                        rowRMS("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, r("SKC_CIJENABEZ"), r("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(rowRMS)
                    End If
                End If
            Next
        End If

        'USKLADI ULAZ / PAKOVANJE
        If isPaketi Then
            Dim ukupno As Integer
            ' The upper bound is read once, so copies appended at the end are not revisited in
            ' this pass.
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    ' A zero package is set to 1 so that the division below always has a non-zero
                    ' divisor.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ukupno = ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")
                    ' Dividing gives a Double, which is rounded up. With 5 units and a package of 2
                    ' that is 2.5, so 3 labels; with 7 units it is 3.5, so 4 labels.
                    Dim brojLabela As Integer = CInt(Math.Ceiling(ukupno / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    ' Starting at 2 leaves the original as the first label. For brojLabela 3 this
                    ' adds 2 copies, and a value of 1 or less adds none.
                    For j As Integer = 2 To brojLabela Step 1
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        'USKLADI KOLICINSKE
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        'ovaj dio je specifican za jednog klijenta. Budući da kod njih ulaz nije pravi, nego je samo definiran u PDT-u, kao pravi broj kolicine u stavci, moramo učini ovako
                        '30.04.2017.
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then 'pokazuje koliko je prazno na robnom, ubacit će samo prazne naljepnice
                            For j As Integer = 2 To ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV") Step 1
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    ElseIf (ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0) Then
                        ' With RMS_ULAZ 1 and RMS_IZLAZ 3 the sum is 4, giving 3 copies and so 4
                        ' rows in all.
                        For j As Integer = 2 To ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") Step 1
                            ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                        Next
                    End If
                Next
            Else
                Dim kol As Integer
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    For n As Integer = 0 To DT.Rows.Count - 1
                        ' This pass reads Rows.Count afresh, so rows copied by the package pass
                        ' are also matched here. A code listed twice in DT adds copies for each
                        ' listing.
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(n)("SKC_SIFRA") Then
                            ' A KOL of 1 or less adds no copies.
                            kol = DT.Rows(n)("KOL")
                            For j As Integer = 2 To kol Step 1
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Clears the row states left by the added and imported rows.
        ds.AcceptChanges()

        'naknadna obrada-izračunavanje Ostatka iz Cijene
        Dim cijena As Integer = 100, sCijena As String = "00"
        Dim Dinari As Integer, Ostatak As Integer
        ' cijena and sCijena are reset per row from gZ. When VS is 2 they keep 100 and "00".
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            sCijena = "00"
            If VS <> 2 Then
                'ovdje smo dodali velicinu slova
                'u zavisnosti od toga koliko brojki se koristi u ovoj firmi u cjenovniku vrsimo zaokruzivanje. Posto velicina slova ima za 10, 100, 1000, 10000, 1000000 prikazi -16.05.2012.
                If gZ = 1 Then
                    cijena = 10
                    sCijena = "0"
                ElseIf gZ = 3 Then
                    cijena = 1000
                    sCijena = "000"
                ElseIf gZ = 4 Then
                    cijena = 10000
                    sCijena = "0000"
                ElseIf gZ = 5 Then
                    cijena = 100000
                    sCijena = "00000"
                ElseIf gZ = 6 Then
                    cijena = 1000000
                    sCijena = "000000"
                Else
                    cijena = 100
                    sCijena = "00"
                End If
            End If
            ' PripremiBroj fills Dinari and Ostatak from the retail price using cijena. Dinari
            ' goes to RMZ_BF unchanged.
            PripremiBroj(CDec(ds.Tables(0).Rows(i)("RMS_MPC")), Dinari, Ostatak, cijena)
            ds.Tables(0).Rows(i)("RMZ_BF") = Dinari
            'ako je razliciti od nule znaci da je decimalni dio
            If Ostatak <> 0 Then
                ' A non-zero remainder replaces the zero string and is padded on the left. For
                ' example, 5 with gZ 3 becomes "005", and with VS 2 it becomes "05".
                sCijena = Ostatak
                If VS = 2 Then
                    sCijena = sCijena.PadLeft(2, "0"c)
                Else
                    sCijena = sCijena.PadLeft(gZ, "0"c)
                End If
            End If
            ds.Tables(0).Rows(i)("RMZ_RF") = sCijena
        Next
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The report binds to a copy of the table named RobnoTablica, which lets ds be disposed on
        ' the next line.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        lblKM.Text = GetFirma.DomVal

        ' Without borders, only the listed labels and fields change; the rest of the layout stays
        ' as designed.
        If BezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldbar.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If

    End Sub

End Class
