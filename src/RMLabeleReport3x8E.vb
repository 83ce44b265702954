Public Class RMLabeleReport3x8E
    Sub New(ByVal RMZ_ID As Integer _
            , ByVal VS As Byte _
            , ByVal Sort As String _
            , ByVal isKolicinske As Boolean _
            , ByVal isPaketi As Boolean _
            , Optional DT As DataTable = Nothing _
            , Optional Sklad As Int16 = 0 _
            , Optional BezCrta As Boolean = False _
            , Optional PozivIzPomDok As Boolean = False _
            , Optional VD As Int16 = 0 _
            , Optional ByVal KaoMPC As Boolean = False _
            , Optional PopustPos As Decimal = 0 _
            )

        ' This call is required by the designer.

        InitializeComponent()

        Dim ds As New DataSet("Izvjestaji1")
        Dim i, j As Integer
        Dim pm As classArtikalBarkodovi
        If DT Is Nothing Then

            Dim dx As CloudRMServisi.CloudRMServisiClient = Nothing
            Try
                dx = New CloudRMServisi.CloudRMServisiClient
                Dim err_msg As String = String.Empty
                dx.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                dx.ClientCredentials.UserName.Password = gAutoLoginPassword
                dx.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
                Dim SortRez As String = ""
                Dim SortRezFull As String = ""
                SortRez = EncryptString(Sort, SortRezFull)
                SortRez = SortRezFull & SortRez

                ds = dx.PrintLabele(gFirmaGUID, RMZ_ID, SortRez, err_msg)
                dx.Close()
                ' Exiting here skips the seller texts below.
                If Not String.IsNullOrEmpty(err_msg) Then
                    WarningMessage(err_msg)
                    Exit Sub
                End If
            Catch ex As Exception
                If dx IsNot Nothing Then dx.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try

        Else
            Dim dx As New CloudRM.CloudRMClient
            Dim err_msg As String = String.Empty
            dx.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            dx.ClientCredentials.UserName.Password = gAutoLoginPassword
            dx.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                Dim ds1 As New DataSet("DS")
                Dim Ddd As New DataTable
                ' A copy is added so the caller's table is not renamed and not bound to ds1, since
                ' a DataTable can belong to only one DataSet.
                Ddd = DT.Copy
                Ddd.TableName = "DT"
                ds1.Tables.Add(Ddd)
                ds = dx.PrintReports_Labele(gFirmaGUID, ds1, Sklad, VS, err_msg)
                dx.Close()
                ds1.Dispose()
                If Not String.IsNullOrEmpty(err_msg) Then
                    WarningMessage(err_msg)
                    Exit Sub
                End If
            Catch ex As Exception
                dx.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

            If PozivIzPomDok Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = NullToPrazno(DT.Rows(j).Item("SKC_SIFRA")) AndAlso
                                NullToPrazno(DT.Rows(j).Item("UNESENIBARKOD")) <> "" Then
                            ' Only a non-empty typed barcode is copied, so the first-barcode
                            ' lookup below leaves these rows alone.
                            ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        End If
                    Next
                Next
            End If
        End If
        'MOJ IZRAZ za MPC
        For i = 0 To ds.Tables(0).Rows.Count - 1
            If PopustPos = 0 Then
                ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
            Else
                ' RMS_VPC holds the price printed in the bordered box. For example, RMS_MPC 20.00
                ' with PopustPos 15 gives 20.00 × 0.85 = 17.00.
                ds.Tables(0).Rows(i).Item("RMS_VPC") = FMDec(ds.Tables(0).Rows(i).Item("RMS_MPC") * (1 - (PopustPos / 100)), 2)
            End If

            ' RMS_SERBR is overwritten with the year of RMZ_DATDOK and printed after "Godina
            ' uvoza:".
            ds.Tables(0).Rows(i).Item("RMS_SERBR") = Year(ds.Tables(0).Rows(i).Item("RMZ_DATDOK"))

        Next


        If DT IsNot Nothing Then
            'moguce da je prazan dokument, ili da ima samo naturalne
            Dim NadjenaPos As Boolean = False
            Dim vals(1) As Object
            Dim aRow1 As DataRow
            For i = 0 To DT.Rows.Count - 1
                NadjenaPos = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    ' Items are matched on their code, as in the price cache and the copying below.
                    If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        NadjenaPos = True
                        Exit For
                    End If
                Next
                If NadjenaPos = False Then
                    'Komentar2 Artikli ne mogu biti na RN na više skladišta
                    'Uzimam na prvom skladištu koje je na RN a ima ga i ova kombinacija jeste unikat po izvoru
                    vals(0) = Sklad
                    vals(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' Find needs cacheSkladCijene to have a primary key of warehouse, then code,
                    ' in that order.
                    aRow1 = classCjenovnik.cacheSkladCijene.Rows.Find(vals)
                    If aRow1 IsNot Nothing Then
                        ' These rows are added after the price and year loop, so no discount is
                        ' applied to them and RMS_VPC keeps SKC_CIJENABEZ.
                        Dim aRow As DataRow = ds.Tables(0).NewRow
                        aRow("RMS_SIFRA") = aRow1("SKC_SIFRA")
                        aRow("RMZ_DOK") = " "
                        aRow("ART_NAZIV") = aRow1("ART_NAZIV")
                        aRow("RMZ_TKM") = " "
                        aRow("RMS_UNESENIBARKOD") = ""
                        aRow("ART_PAKOVANJE") = 1
                        aRow("ART_JM") = aRow1("ART_JM")
                        aRow("RMS_VPC") = aRow1("SKC_CIJENABEZ")
                        aRow("RMS_MPC") = aRow1("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(aRow)
                    End If
                End If
            Next
        End If


        If isPaketi Then
            'svaki red u tabelu minimalno onoliko puta koliko iznosi Pakovanje artikla
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' Zero packaging becomes 1 so the division below cannot be by zero.
                    If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If
                    ' The original row already counts as the first label, so the loop adds only
                    ' the rest. For example, 12 units in packs of 4 give 3 labels, which is 2
                    ' copies. The For bound is fixed on entry, so copies added at the end are not
                    ' expanded again in this pass. A partial pack gets its own label, so 10 units in
                    ' packs of 4 give 3 labels.
                    For j = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            'svaki red u tabelu onoliko puta koliko jedinica ima u RMS_ULAZ koji može biti radi 2 razloga
            '1. ili morh pomoću popisa kod računanja R.N. prebaceg onoliko redova koliko ima na polici
            '2. ili pomoću aktivne stavke Max_Broj_Jedinica koja se vidi pomoću koje poruke se unose artikli kod prijema
            '   Mora biti nije ispunjen brojem jedinica (Maksimum broj jedinica) ili nema ni pozivanja poruke
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' Inventory lists (VD 72) take the label count from RMS_ZAVISNI_NIV instead of
                    ' the quantity.
                    If VD = 72 Then
                        'Za inventurne liste 72
                        If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    ElseIf ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                        For j = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                            ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                        Next
                    End If
                Next

            Else
                'Ovo se odnosi za print iz POM DOK gdje je prethodno updatovana OCT.KOL
                'Kod ovakvog slucaja dolaze samo artikli sa R.K. svega dok artikli sa pakovanjem 
                'imaju kol. =1, a ne gledaju se ostatka.
                Dim j1 As Object
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        ' A code matching several input rows gets copies for each of them.
                        If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For j1 = 2 To DT.Rows(j).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' This runs after duplication, so every copy without a barcode is looked up separately.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            If NullToPrazno(ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
                pm = New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
                ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = pm.DajPrviBarKod_LINQ
                pm.Dispose()
            End If
        Next
        ds.AcceptChanges()
        ' The designer table is removed first so the copied "RobnoTablica", the report's
        ' DataMember, can be added under that name.
        RmIzvjestaji1.Tables.Clear()
        ' A copy is added so ds can be disposed.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()


        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID:" & GetFirma.JIB & ", " & GetFirma.Email
        lblKM.Text = GetFirma.DomVal
        ' With no discount, RMS_VPC equals RMS_MPC, so the crossed-out original price is hidden.
        If PopustPos = 0 Then
            Me.XrLine1.Visible = False
            Me.fldMPC.Visible = False

        End If
    End Sub

End Class
