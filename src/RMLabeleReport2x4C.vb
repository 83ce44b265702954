' Builds the data for a sheet of product price labels and binds it to the report. Rows come from
' the CloudRM service, either for a whole document (RMZ_ID with an encrypted sort string) or for
' an item list the caller passes in DT. Any failure shows a message and returns early. The
' returned rows then pass, in order, through a price-column swap, filling in list items from the
' warehouse price cache, duplication into one row per label, barcode lookup and optional amount
' formatting. The finished table is copied into RmIzvjestaji1, and bezCrta removes the field
' borders.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport2x4C


    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Int16 = 0, Optional bezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional Popust As Decimal = 0, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()

        Dim DS As DataSet = New DataSet("Izvjestaji1")
        Dim cli As CloudRM.CloudRMClient = New CloudRM.CloudRMClient
        Dim sError As String = String.Empty
        Dim i, k As Integer
        Dim _ArtikalBarkodovi As classArtikalBarkodovi
        Dim _iznos As Decimal

        cli.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cli.ClientCredentials.UserName.Password = gAutoLoginPassword
        cli.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' Without a list, the service builds the rows from document RMZ_ID. With a list, it prices
        ' the given items for warehouse Sklad and price setting VS.
        If DT Is Nothing Then
            Try
                Dim encrSort As String = ""
                Dim encrPassphrase As String = ""
                ' Whatever EncryptString leaves in encrPassphrase is put in front of the cipher
                ' text, so the service receives both in one argument.
                encrSort = EncryptString(Sort, encrPassphrase)
                encrSort = encrPassphrase & encrSort

                DS = cli.PrintReports(gFirmaGUID, RMZ_ID, encrSort, sError)
                cli.Close()

                ' A non-empty sError means the service refused the request. The report then has no
                ' data, because the constructor returns before anything is bound.
                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used rather than Close, because a faulted WCF channel cannot be closed
                ' normally.
                cli.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DSx As DataSet = New DataSet("DS")
                Dim TT As DataTable = New DataTable
                ' The table is copied because a DataTable can belong to only one DataSet, and
                ' renaming the caller's own table would change it.
                TT = DT.Copy()
                TT.TableName = "DT"
                DSx.Tables.Add(TT)

                DS = cli.PrintReports_Labele(gFirmaGUID, DSx, Sklad, VS, sError)
                cli.Close()
                DSx.Dispose()

                If Not String.IsNullOrEmpty(sError) Then
                    WarningMessage(sError)
                    Exit Sub
                End If
            Catch ex As Exception
                cli.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If
        ' Unless VS is 2 or KaoMPC is set, each row's RMS_VPC and RMS_MPC values are exchanged.
        ' Rows added from the cache below use the same swapped order, so both sources agree.
        If VS <> 2 _
        AndAlso KaoMPC = False Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                Dim iznosPom As Decimal = DS.Tables(0).Rows(i)("RMS_VPC")
                DS.Tables(0).Rows(i)("RMS_VPC") = DS.Tables(0).Rows(i)("RMS_MPC")
                DS.Tables(0).Rows(i)("RMS_MPC") = iznosPom
            Next
            DS.AcceptChanges()
        End If
        ' List items that the service did not return (matched by SKC_SIFRA against RMS_SIFRA) are
        ' rebuilt from the price cache, keyed by (Sklad, SKC_SIFRA). Items missing from the cache
        ' get no label.
        If Not DT Is Nothing Then
            Dim duplicateX As Boolean = False  'False = Nije
            Dim keyy(1) As Object
            Dim _row As DataRow
            Dim _rowX As DataRow

            ' The inner search runs over the table while it grows, so a code listed twice in DT
            ' produces only one row here.
            For i = 0 To DT.Rows.Count - 1
                duplicateX = False
                For k = 0 To DS.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(k)("RMS_SIFRA") Then
                        duplicateX = True
                        Exit For
                    End If
                Next
                'ako NIJE duplikat
                If duplicateX = False Then
                    keyy(0) = Sklad
                    keyy(1) = DT.Rows(i)("SKC_SIFRA")
                    _row = classCjenovnik.cacheSkladCijene.Rows.Find(keyy)

                    Dim _Artikal As classArtikal = New classArtikal(DT.Rows(i)("SKC_SIFRA"))
                    If Not _row Is Nothing Then
                        _rowX = DS.Tables(0).NewRow()
                        _rowX("RMS_SIFRA") = _row("SKC_SIFRA")
                        _rowX("RMZ_DOK") = " "
                        _rowX("ART_NAZIV") = _row("ART_NAZIV")
                        _rowX("RMZ_TKM") = " "
                        _rowX("ART_JM") = _row("ART_JM")
                        _rowX("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, _row("SKC_CIJENASA"), _row("SKC_CIJENABEZ"))
                        _rowX("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, _row("SKC_CIJENABEZ"), _row("SKC_CIJENASA"))
                        _rowX("ART_PAKOVANJE") = _Artikal.Pakovanje
                        _rowX("RMS_UNESENIBARKOD") = ""
                        _rowX("ART_NAZIV2") = _Artikal.Naziv2
                        DS.Tables(0).Rows.Add(_rowX)
                    End If
                    _Artikal.Dispose()
                End If
            Next

        End If

        If isPaketi Then
            ' A VB For bound is evaluated once, so copies appended by ImportRow are not copied
            ' again in this pass.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A package size of zero is set to 1 so that the division below cannot fail.
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    ' The label count is ceiling(quantity / package size), and the original row
                    ' counts as the first, so k starts at 2. For example, 10 units in packs of 4
                    ' give ceiling(2.5) = 3 labels, which means 2 extra copies. A negative total
                    ' adds no copies.
                    For k = 2 To CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' Document type 72 takes its label count from RMS_ZAVISNI_NIV instead of the
                    ' moved quantity.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For k = 2 To DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    ElseIf DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                        ' A quantity of 5 gives 4 extra copies, so 5 labels in total.
                        For k = 2 To DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")
                            DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                        Next
                    End If
                Next
            Else
                ' With a list, each row gets KOL - 1 extra copies for every DT entry with its
                ' code. The bound is read after the package pass, so rows it copied are multiplied
                ' here too.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For k = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(k)("SKC_SIFRA") Then
                            For x = 2 To DT.Rows(k)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Barcodes are looked up after duplication, so each copy whose barcode is still empty gets
        ' its own lookup.
        For i = 0 To DS.Tables(0).Rows.Count - 1

            If NullToPrazno(DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                _ArtikalBarkodovi = New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = _ArtikalBarkodovi.DajPrviBarKod_LINQ()
                _ArtikalBarkodovi.Dispose()
            End If
        Next
        DS.AcceptChanges()

        If VD = 72 Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                Try
                    ' Values that StrToDec cannot parse print as 0. A value of 12.5 prints with
                    ' two decimals, followed by the firm's domestic currency.
                    _iznos = StrToDec(DS.Tables(0).Rows(i)("RMS_POS_DOKTOR"))
                Catch ex As Exception
                    _iznos = 0
                End Try

                DS.Tables(0).Rows(i)("RMS_POS_DOKTOR") = FormatNumber(_iznos, 2) & " " & GetFirma().DomVal
            Next

            DS.Tables(0).AcceptChanges()
            DS.AcceptChanges()

            Me.fldRMS_POS_DOKTOR.Visible = True
        End If

        ' The rows edited through Tables(0) are read back here by the name RobnoTablica, so that
        ' table must be the first one in the service result. A copy is taken because DS is
        ' disposed next.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)

        DS.Dispose()


        ' Turns off the borders of the label text, price and barcode fields when bezCrta is set.
        If bezCrta = True Then
            XrLabel1.Borders = False
            XrLabel2.Borders = False
            XrLabel3.Borders = False
            XrLabel4.Borders = False
            XrLabel6.Borders = False
            fldMPC.Borders = False
            lblBarCode.Borders = False
        End If

    End Sub

End Class
