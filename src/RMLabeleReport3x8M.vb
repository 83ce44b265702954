' Builds a shelf-label report from rows fetched from the CloudRM service. Rows come either from a
' document (by ID and sort) or from a caller-supplied item table. Returned rows then go through
' these steps in order: wholesale and retail prices are optionally swapped; caller items the
' service did not return are added from the price cache; rows are copied per package or per
' quantity; and missing barcodes are filled in. The finished table is copied into the report's
' RmIzvjestaji1 data source, and the borders can be turned off.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport3x8M

    ''' <summary>
    ''' Every early Exit Sub after a service warning or error leaves the report with only what
    ''' InitializeComponent set up. VS equal to 2 keeps prices as returned. VD equal to 72 takes the
    ''' copy count from RMS_ZAVISNI_NIV instead of the quantities.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        'This call is required by the Windows Form Designer.
        MyBase.New()
        InitializeComponent()

        Dim dsIzvjestaji As New DataSet("Izvjestaji1")

        ' The client is closed after a successful call and aborted in each Catch, so it is not
        ' left open on either path.
        Dim cloudSrv As New CloudRM.CloudRMClient
        Dim SQLNapomena As String = String.Empty
        With cloudSrv
            .ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            .ClientCredentials.UserName.Password = gAutoLoginPassword
            .Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        End With

        If DT Is Nothing Then
            Try
                Dim ns As String = ""
                Dim SortAsli As String = ""
                ' The sort text goes through EncryptString, and the value left in SortAsli is put
                ' in front of the result before it is sent as the sort argument.
                ns = EncryptString(Sort, SortAsli)
                ns = SortAsli & ns
                dsIzvjestaji = cloudSrv.PrintReports(gFirmaGUID, RMZ_ID, ns, SQLNapomena)
                cloudSrv.Close()

                ' A non-empty note from the service is treated as a refusal: it is shown as a
                ' warning, and the report stays empty.
                If Not String.IsNullOrEmpty(SQLNapomena) Then
                    WarningMessage(SQLNapomena)
                    Exit Sub
                End If
            Catch ex As Exception
                cloudSrv.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim dsTmp As New DataSet("DS")
                Dim DTTmp As New DataTable
                ' The caller's table is copied, renamed and added to a new DataSet. A DataTable
                ' can belong to only one DataSet, and this step keeps the caller's DT unrenamed.
                DTTmp = DT.Copy
                DTTmp.TableName = "DT"
                dsTmp.Tables.Add(DTTmp)
                dsIzvjestaji = cloudSrv.PrintReports_Labele(gFirmaGUID, dsTmp, Sklad, VS, SQLNapomena)
                cloudSrv.Close()
                dsTmp.Dispose()

                If Not String.IsNullOrEmpty(SQLNapomena) Then
                    WarningMessage(SQLNapomena)
                    Exit Sub
                End If
            Catch ex As Exception
                cloudSrv.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

            ' For each returned row, the entered barcode comes from a DT row with the same code
            ' and a non-empty barcode. When DT has several such rows, the last one wins.
            If PozivIzPomDok Then
                For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If dsIzvjestaji.Tables(0).Rows(i).Item("RMS_SIFRA") = NullToPrazno(DT.Rows(j).Item("SKC_SIFRA")) AndAlso NullToPrazno(DT.Rows(j).Item("UNESENIBARKOD")) <> "" Then
                            dsIzvjestaji.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        End If
                    Next
                Next
            End If
        End If

        ' In the swap, a row with VPC 10 and MPC 12.10 ends with VPC 12.10 and MPC 10. fldMPC is
        ' then formatted to gZ decimals.
        Select Case VS
            Case 2
            Case Else
                If Not KaoMPC Then
                    Dim CjenaPomocna As Decimal

                    For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                        CjenaPomocna = dsIzvjestaji.Tables(0).Rows(i).Item("RMS_VPC")
                        dsIzvjestaji.Tables(0).Rows(i).Item("RMS_VPC") = dsIzvjestaji.Tables(0).Rows(i).Item("RMS_MPC")
                        dsIzvjestaji.Tables(0).Rows(i).Item("RMS_MPC") = CjenaPomocna
                    Next

                    dsIzvjestaji.AcceptChanges()

                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        ' DT items whose code is not among the returned rows are added from the price cache, keyed
        ' by (Sklad, SKC_SIFRA) in that order. Items missing from the cache get no label. These
        ' rows are added after the swap, so their prices are swapped as they are added.
        If DT IsNot Nothing Then
            Dim nadjeno As Boolean = False
            ' The order of the key values must match the order of the columns in the cache table's
            ' primary key, which Rows.Find needs.
            Dim parametri(1) As Object
            For x As Integer = 0 To DT.Rows.Count - 1
                nadjeno = False
                For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    If DT.Rows(x).Item("SKC_SIFRA") = dsIzvjestaji.Tables(0).Rows(i).Item("RMS_SIFRA") Then
                        nadjeno = True
                        Exit For
                    End If
                Next
                If Not nadjeno Then
                    parametri(0) = Sklad
                    parametri(1) = DT.Rows(x).Item("SKC_SIFRA")
                    ' A Nothing result means the cache has no price for this warehouse and code,
                    ' so no label is added for the item.
                    Dim Skc_cije As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(parametri)
                    If Not Skc_cije Is Nothing Then
                        Dim raus As DataRow = dsIzvjestaji.Tables(0).NewRow
                        raus.Item("RMS_SIFRA") = Skc_cije.Item("SKC_SIFRA")
                        ' Document fields are blank because these rows come from the cache, not
                        ' from any document.
                        raus.Item("RMZ_DOK") = " "
                        raus.Item("ART_NAZIV") = Skc_cije.Item("ART_NAZIV")
                        raus.Item("RMZ_TKM") = " "
                        raus.Item("RMS_UNESENIBARKOD") = ""
                        raus.Item("ART_PAKOVANJE") = 1
                        raus.Item("ART_JM") = Skc_cije.Item("ART_JM")
                        raus.Item("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, Skc_cije.Item("SKC_CIJENASA"), Skc_cije.Item("SKC_CIJENABEZ"))
                        raus.Item("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, Skc_cije.Item("SKC_CIJENABEZ"), Skc_cije.Item("SKC_CIJENASA"))
                        dsIzvjestaji.Tables(0).Rows.Add(raus)
                    End If
                End If
            Next
        End If

        ' One label per package: (RMS_ULAZ + RMS_IZLAZ) / ART_PAKOVANJE, with a package of 0
        ' treated as 1. For example, 24 / 6 gives the row plus 3 copies. The quotient is rounded up
        ' to an Integer, so 10 / 4 = 2.5 gives 3.
        If isPaketi = True Then
            ' A VB For loop evaluates its upper bound once. Copies appended by ImportRow therefore
            ' land past the bound and are not copied again.
            For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                If NullToNula(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package of 0 is written back as 1 before the division, so the divisor is
                    ' never zero.
                    If dsIzvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then dsIzvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    Dim broj_in As Integer = CInt(Math.Ceiling(CInt(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ")) / dsIzvjestaji.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    For j = 2 To broj_in
                        dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                Dim AsliBroj As Integer
                For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    ' For VD 72, a RMS_ZAVISNI_NIV of 3 gives the row plus 2 copies. A value of 0
                    ' or less gives no copies.
                    If VD = 72 Then
                        If CInt(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            AsliBroj = CInt(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                            For j As Integer = 2 To AsliBroj
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            ' CInt rounds half to even, so a total of 2.5 prints 2 labels and 3.5
                            ' prints 4.
                            AsliBroj = CInt(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_ULAZ") + dsIzvjestaji.Tables(0).Rows(i).Item("RMS_IZLAZ"))

                            For j = 2 To AsliBroj
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If dsIzvjestaji.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' Each DT row with a matching code adds KOL minus 1 copies. A code
                            ' listed twice in DT therefore adds copies for both rows.
                            For k = 2 To DT.Rows(j).Item("KOL")
                                dsIzvjestaji.Tables(0).ImportRow(dsIzvjestaji.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' This runs after all copying, so every copy without a barcode gets its own lookup of the
        ' item's first barcode.
        For i As Integer = 0 To dsIzvjestaji.Tables(0).Rows.Count - 1
            If NullToPrazno(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
                'tu je izmjena da zauzme prvi barkod
                Dim clsArtBarK As New classArtikalBarkodovi(dsIzvjestaji.Tables(0).Rows(i).Item("RMS_SIFRA"))
                dsIzvjestaji.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = clsArtBarK.DajPrviBarKod_LINQ
                clsArtBarK.Dispose()
            End If
        Next

        dsIzvjestaji.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The result table is copied into the report's DataSet before dsIzvjestaji is disposed.
        ' The service result must contain a table named RobnoTablica.
        RmIzvjestaji1.Tables.Add(dsIzvjestaji.Tables("RobnoTablica").Copy)

        dsIzvjestaji.Dispose()

        ' The currency label shows the firm's domestic currency.
        lblKM.Text = GetFirma.DomVal

        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from only the listed labels and fields; other report
        ' controls keep theirs.
        If BezCrta = True Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
