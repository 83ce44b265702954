' Fills the report's label dataset from a remote service and then reshapes its rows before
' binding. Prices may be swapped, missing items are added from a price cache, rows are copied so
' that each copy prints one label, and blank barcodes are filled in. All of this runs in the
' constructor in a fixed order: load, entered barcodes, price swap, added rows, package copies,
' quantity copies, barcode fill, bind, header texts, borders. A server message or an exception
' ends the constructor early, so the report gets none of the loaded data.
Imports LineWin
Public Class RMLabeleReport3x8BH

    ''' <summary>
    ''' There are two sources. With no DT, the labels of document RMZ_ID come from one service; with
    ''' DT, the item list itself is sent to another. VS, KaoMPC, isPaketi, isKolicinske and VD then
    ''' decide how prices and label counts are shaped.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Int16 = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        Dim r, i As Integer
        Dim ds As New DataSet("Izvjestaji1")

        If DT Is Nothing Then

            Dim wc As CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                wc = New CloudRMServisi.CloudRMServisiClient
                Dim ServerMsg As String = String.Empty
                wc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                wc.ClientCredentials.UserName.Password = gAutoLoginPassword
                wc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
                Dim sB As String = ""
                Dim expiration As String = ""
                ' Sort is encrypted, and the expiration value that EncryptString returns is put in
                ' front of the cipher text, so the service receives both in one string.
                sB = EncryptString(Sort, expiration)
                sB = expiration + sB
                ds = wc.PrintLabele(gFirmaGUID, RMZ_ID, sB, ServerMsg)
                wc.Close()

                ' A non-empty server message stops the constructor before anything is bound, so
                ' the report keeps only its designer content.
                If Not String.IsNullOrEmpty(ServerMsg) Then
                    WarningMessage(ServerMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' wc is still Nothing if the client constructor itself failed, which is why it is
                ' checked before Abort.
                If wc IsNot Nothing Then wc.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else

            Dim wc2 As New CloudRM.CloudRMClient
            Dim ServerMsg2 As String = String.Empty
            wc2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            wc2.ClientCredentials.UserName.Password = gAutoLoginPassword
            wc2.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                Dim ds3 As New DataSet("DS")
                Dim DT3 As New DataTable
                ' DT is copied because a DataTable can belong to only one DataSet. The copy is
                ' renamed DT inside a dataset named DS, and the caller's table is left untouched.
                DT3 = DT.Copy
                DT3.TableName = "DT"
                ds3.Tables.Add(DT3)
                ds = wc2.PrintReports_Labele(gFirmaGUID, ds3, Sklad, VS, ServerMsg2)
                wc2.Close()
                ds3.Dispose()
                If Not String.IsNullOrEmpty(ServerMsg2) Then
                    WarningMessage(ServerMsg2)
                    Exit Sub
                End If
            Catch ex As Exception
                wc2.Abort()
                GlobalServiceMessage("RMLabeleReport3x8DC", ex.ToString)
                Exit Sub
            End Try

        End If

        ' This only makes sense when DT is passed. The first DT row with the same code supplies
        ' the entered barcode, and the final barcode loop then keeps it instead of looking one up.
        If PozivIzPomDok Then
            For r = 0 To ds.Tables(0).Rows.Count - 1
                For i = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(r)("RMS_SIFRA") = DT.Rows(i)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(r)("RMS_UNESENIBARKOD") = DT.Rows(i)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        End If

        ds.AcceptChanges()

        Select Case VS
            Case 2  'Provjeru zastitne cijene vrsim u SnimiStavke
            Case Else
                'Prikaz carinske tarife kao VPC a nabavna cijena kao MPC
                If KaoMPC = False Then
                    Dim CarinskaTarifa As Decimal
                    ' Each row's two prices are exchanged. For example, VPC 12.50 and MPC 10.00
                    ' become VPC 10.00 and MPC 12.50, and fldMPC is then formatted with gZ decimal
                    ' places.
                    For r = 0 To ds.Tables(0).Rows.Count - 1
                        CarinskaTarifa = CDec(ds.Tables(0).Rows(r)("RMS_VPC"))
                        ds.Tables(0).Rows(r)("RMS_VPC") = ds.Tables(0).Rows(r)("RMS_MPC")
                        ds.Tables(0).Rows(r)("RMS_MPC") = CarinskaTarifa
                    Next
                    ds.AcceptChanges()
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select


        ' A DT row whose code matches no RMS_SIFRA gets a new row built from the price cache
        ' for Sklad. Codes not found in the cache get no label.
        If DT IsNot Nothing Then
            Dim DosloDoIzjednacavanja As Boolean = False
            Dim param(1) As Object
            Dim Row As DataRow
            Dim redNasao As DataRow
            For r = 0 To DT.Rows.Count - 1
                DosloDoIzjednacavanja = False
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(r)("SKC_SIFRA") = ds.Tables(0).Rows(i)("RMS_SIFRA") Then
                        DosloDoIzjednacavanja = True
                        Exit For
                    End If
                Next
                If Not DosloDoIzjednacavanja Then
                    param(0) = Sklad
                    param(1) = DT.Rows(r)("SKC_SIFRA")
                    ' Find takes the two-part key of warehouse then code, so the cache's primary
                    ' key must have those two columns in that order.
                    redNasao = classCjenovnik.cacheSkladCijene.Rows.Find(param)
                    If redNasao IsNot Nothing Then
                        Row = ds.Tables(0).NewRow
                        Row("RMS_SIFRA") = redNasao("SKC_SIFRA")
                        Row("RMZ_DOK") = " "
                        Row("ART_NAZIV") = redNasao("ART_NAZIV")
                        Row("RMZ_TKM") = " "
                        Row("RMS_UNESENIBARKOD") = ""
                        Row("ART_PAKOVANJE") = 1
                        Row("ART_JM") = redNasao("ART_JM")
                        ' These rows are added after the swap, so they are filled in the swapped
                        ' layout. With VS not 2 and KaoMPC false, SKC_CIJENASA goes to RMS_VPC and
                        ' SKC_CIJENABEZ to RMS_MPC; otherwise it is the reverse.
                        Row("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, redNasao("SKC_CIJENASA"), redNasao("SKC_CIJENABEZ"))
                        Row("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, redNasao("SKC_CIJENABEZ"), redNasao("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(Row)
                    End If
                End If
            Next
        End If


        ' One label per package: a row with entry plus exit quantity Q and packaging P gets Q / P
        ' labels, for example Q 40 and P 10 gives 4. The result is rounded up, so a partial package
        ' gets its label too: Q 25 and P 10 gives 2.5, which prints 3 labels. A packaging of 0 is
        ' treated as 1.
        If isPaketi Then
            ' The loop end is fixed when the loop starts, and ImportRow appends copies at the end,
            ' so copies are never visited and multiplied again. A row needing n labels gets n - 1
            ' copies.
            For r = 0 To ds.Tables(0).Rows.Count - 1
                Dim n, ii, zbroj As Integer
                If NullToNula(ds.Tables(0).Rows(r)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(r)("RMS_IZLAZ")) <> 0 Then
                    ' The packaging is set to 1 on the row before it is copied, so its copies
                    ' carry 1 too.
                    If ds.Tables(0).Rows(r)("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(r)("ART_PAKOVANJE") = 1
                    End If
                    zbroj = ds.Tables(0).Rows(r)("RMS_ULAZ") + ds.Tables(0).Rows(r)("RMS_IZLAZ")
                    n = CInt(Math.Ceiling(zbroj / ds.Tables(0).Rows(r)("ART_PAKOVANJE")))
                    For ii = 2 To n
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(r))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                Dim n, ii, zbroj As Integer
                For r = 0 To ds.Tables(0).Rows.Count - 1
                    ' For VD 72, RMS_ZAVISNI_NIV gives the label count. A value of zero or less
                    ' leaves the row as a single label.
                    If VD = 72 Then   'Dodao ovaj slučaj zbog sastavnica 10.4.2018
                        'ostali slučajevi može se uzimati u obzir samo kada se radi o sastavnicama i to ima prioritet.
                        'ULAZNIM DOKUMENTIMA stavljeno ovo pakovanje u šifarniku (provjeriti da li je to dogovoreto)
                        If CInt(ds.Tables(0).Rows(r)("RMS_ZAVISNI_NIV")) > 0 Then
                            n = ds.Tables(0).Rows(r)("RMS_ZAVISNI_NIV")
                            For ii = 2 To n
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(r))
                            Next
                        End If
                    Else
                        ' Otherwise the count is entry plus exit. For example, 3 in and 0 out
                        ' gives 2 copies and 3 labels, and a sum below 2 adds nothing.
                        If ds.Tables(0).Rows(r)("RMS_ULAZ") + ds.Tables(0).Rows(r)("RMS_IZLAZ") <> 0 Then
                            'Malo promijeniti logiku, umjesto dela stavimo ulaz+izlaz
                            zbroj = ds.Tables(0).Rows(r)("RMS_ULAZ") + ds.Tables(0).Rows(r)("RMS_IZLAZ")
                            n = zbroj
                            For ii = 2 To n
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(r))
                            Next
                        End If
                    End If
                Next
            Else

                ' Each DT row with the same code adds KOL - 1 copies, and the inner loop does not
                ' stop at the first match, so repeated codes add up. Copies already made by the
                ' package pass lie inside this loop's fixed range and are copied again.
                For r = 0 To ds.Tables(0).Rows.Count - 1
                    For i = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(r)("RMS_SIFRA") = DT.Rows(i)("SKC_SIFRA") Then
                            For Total = 2 To DT.Rows(i)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(r))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ds.AcceptChanges()
        ' This runs over every row, copies included. Each row with no entered barcode gets the
        ' item's first barcode from its own lookup.
        For r = 0 To ds.Tables(0).Rows.Count - 1
            If NullToPrazno(ds.Tables(0).Rows(r)("RMS_UNESENIBARKOD")) = "" Then
                Dim cB As New classArtikalBarkodovi(CStr(ds.Tables(0).Rows(r)("RMS_SIFRA")))
                ds.Tables(0).Rows(r)("RMS_UNESENIBARKOD") = cB.DajPrviBarKod_LINQ
                cB.Dispose()
            End If
        Next

        ds.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' A copy is added because the table still belongs to ds, which is disposed next. The
        ' service result must contain a table named RobnoTablica.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        Me.lblMojaFirma.Text = GetFirma.FirmaIme + ", " + GetFirma.Adresa + " " + GetFirma.ZIP + " " + GetFirma.GradIme
        Me.lblMojaFirma2.Text = "Tel " + GetFirma.Tel + ", " + GetFirma.Email
        Me.lblMojaFirma3.Text = "Web: " + GetFirma.WWWW
        Me.lblKM.Text = GetFirma.DomVal

        ' A warehouse found in the cache replaces the company's name, address and contacts with
        ' its own; if none is found, the company's details stay.
        If Sklad > 0 Then
            Dim rowNasao As DataRow = classSklad.cacheSklad.Rows.Find(Sklad)
            If rowNasao IsNot Nothing Then
                Me.lblMojaFirma.Text = String.Format("{0}, {1} {2} {3}", rowNasao("SKH_NAZIV"), rowNasao("SKH_ADRESA"), rowNasao("SKH_ZIP"), rowNasao("G_GRADIME"))
                Me.lblMojaFirma2.Text = String.Format("Tel {0},  {1}", rowNasao("SKH_TEL"), rowNasao("SKH_EMAIL"))
                Me.lblMojaFirma3.Text = String.Format("Web: {0}", rowNasao("SKH_WEB"))
            End If
        End If

        Me.lblKM.Text = GetFirma.DomVal

        ' Borders are cleared on the three plain labels, the currency label and the price field.
        If BezCrta = True Then
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If

    End Sub

End Class
