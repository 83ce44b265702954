' Builds the rows for a 3x6 label report from the CloudRM service and binds them to the report's
' dataset, all inside the constructor. Rows come either from a stored document fetched by RMZ_ID
' and an encrypted sort, or from a caller's item table (DT); items the service does not return are
' rebuilt from cached prices. The rows then pass through fixed steps in order: price column swap,
' copying rows once per label, optional discount, barcode fill-in, document captions, and binding.
' If the service call fails or reports an error, the constructor shows a message and returns
' early, so the report is left without data.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM
Imports LineWin.classArtikal
Imports System.ServiceModel
Imports LineWin.modConstants
Imports LineWin.modMain
Imports LineWin.modPomocneFunkcije
Imports LineWin.classArtikalBarkodovi

Public Class RMLabeleReport3x6BNC
    Sub New(RMZ_ID As Integer,
            VS As Int16,
            Sort As String,
            isKolicinske As Boolean,
            isPaketi As Boolean,
            Optional DT As DataTable = Nothing,
            Optional Sklad As Int16 = 0,
            Optional bezCrta As Boolean = False,
            Optional PozivIzPomDok As Boolean = False,
            Optional ByVal Popust As Decimal = 0,
            Optional ByVal VD As Int16 = 0,
            Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim DS As New DataSet("Izvjestaji1")
        ' The client is closed after a successful call and aborted in the Catch blocks, because
        ' closing a faulted WCF channel can itself throw.
        Dim serviceReport As New CloudRM.CloudRMClient()
        Dim Err As String = String.Empty
        Dim i As Integer
        Dim novired As Data.DataRow
        serviceReport.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        serviceReport.ClientCredentials.UserName.Password = gAutoLoginPassword
        serviceReport.Endpoint.Address = New EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim encSort, ls As String

                ls = ""
                encSort = ""
                ' The sort text is sent as whatever ls holds after EncryptString, followed by the
                ' encrypted text.
                encSort = EncryptString(Sort, ls)
                encSort = ls & encSort
                DS = serviceReport.PrintReports(modConstants.gFirmaGUID, RMZ_ID, encSort, Err)
                serviceReport.Close()
                If Not String.IsNullOrEmpty(Err) Then
                    modPomocneFunkcije.WarningMessage(Err)
                    Return
                End If
            Catch ex As Exception
                serviceReport.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport3x6BNC", ex.ToString)
                Return
            End Try
        Else
            Try
                Dim DSzaRacun As New DataSet("DS")
                Dim DT1 As New DataTable

                ' Copying means the caller's table is neither renamed nor moved. A DataTable can
                ' belong to only one DataSet, so adding the original would fail if it already had
                ' one.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DSzaRacun.Tables.Add(DT1)
                DS = serviceReport.PrintReports_Labele(modConstants.gFirmaGUID, DSzaRacun, Sklad, VS, Err)
                serviceReport.Close()
                DSzaRacun.Dispose()
                If Not String.IsNullOrEmpty(Err) Then
                    modPomocneFunkcije.WarningMessage(Err)
                    Return
                End If
            Catch ex As Exception
                serviceReport.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Return
            End Try
        End If

        ' VS 2 keeps the columns as the service returned them. For any other VS, unless KaoMPC is
        ' set, VPC and MPC are exchanged, so fldMPC prints the VPC value using gZ decimals.
        Select Case VS
            Case 2
            Case Else
                If Not KaoMPC Then
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        Dim vpc As Decimal
                        vpc = DS.Tables(0).Rows(i)("RMS_VPC")
                        DS.Tables(0).Rows(i)("RMS_VPC") = DS.Tables(0).Rows(i)("RMS_MPC")
                        DS.Tables(0).Rows(i)("RMS_MPC") = vpc
                    Next
                    ' AcceptChanges marks the swapped values as unchanged. This is repeated after
                    ' all edits, before the table is copied into the report.
                    DS.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If

        End Select

        If Not (DT Is Nothing) Then ' to znaci da radi ispis pomocnog dok
            Dim imade As Boolean = False
            Dim ParamList(1) As Object
            Dim sqlDR As DataRow

            ' Each DT item is compared with every service row by code. If no row matches, one row
            ' is built from the cache.
            For i = 0 To DT.Rows.Count - 1
                imade = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    ' An item the service did not return is rebuilt from the cached prices, keyed
                    ' by (Sklad, SKC_SIFRA). Rows added here come after the swap above, so their
                    ' prices are entered already swapped the same way. An item missing from the
                    ' cache gets no label.
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(j)("RMS_SIFRA") Then
                        imade = True
                        Exit For
                    End If
                Next

                If Not imade Then
                    ParamList(0) = Sklad
                    ParamList(1) = DT.Rows(i)("SKC_SIFRA")

                    sqlDR = classCjenovnik.cacheSkladCijene.Rows.Find(ParamList)
                    Dim temp_art As New classArtikal(DT.Rows(i)("SKC_SIFRA"))

                    If Not (sqlDR Is Nothing) Then
                        novired = DS.Tables(0).NewRow
                        novired("RMS_SIFRA") = sqlDR("SKC_SIFRA")
                        novired("RMZ_DOK") = " "
                        novired("ART_NAZIV") = sqlDR("ART_NAZIV")
                        novired("RMZ_TKM") = " "
                        novired("ART_JM") = sqlDR("ART_JM")
                        ' Which cache column goes into each price follows the VS/KaoMPC test
                        ' above. When the swap was done, these rows are swapped too, so they match
                        ' the service rows.
                        novired("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, sqlDR("SKC_CIJENASA"), sqlDR("SKC_CIJENABEZ"))
                        novired("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, sqlDR("SKC_CIJENABEZ"), sqlDR("SKC_CIJENASA"))
                        novired("ART_PAKOVANJE") = temp_art.Pakovanje
                        novired("RMS_UNESENIBARKOD") = ""
                        novired("ART_NAZIV2") = temp_art.Naziv2
                        DS.Tables(0).Rows.Add(novired)
                    End If
                    temp_art.Dispose()
                End If
            Next
        End If


        ' VB evaluates the For end value once, so the copies appended by ImportRow land past the
        ' original count and are not expanded again. The same holds for the quantity loops below.
        If isPaketi Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                ' The label count is quantity divided by package size, rounded up. For
                ' example, 24 pieces in packages of 6 give 4 labels: the original row plus 3
                ' copies. A size of 0 is treated as 1.
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then
                        DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    For j = 2 To CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' For document type 72 the copy count comes from RMS_ZAVISNI_NIV. Other types
                    ' use RMS_ULAZ + RMS_IZLAZ. A count of 1 or less adds no copies.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                            For j = 2 To CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' For a caller's table, KOL sets the number of labels per item. KOL 3 imports 2
                ' copies, giving 3 labels. An item listed twice in DT gets copies for each
                ' listing.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        lblFirma.Text = GetFirma().FirmaIme

        ' With no discount, OJ_NAZIV and the two captions are blanked. With a discount, OJ_NAZIV
        ' keeps the undiscounted price as text and RMS_MPC becomes the discounted one. For
        ' example, MPC 100 with Popust 10 gives OJ_NAZIV "100.00" and RMS_MPC "90.00".
        For i = 0 To DS.Tables(0).Rows.Count - 1
            If Popust = 0 Then
                DS.Tables(0).Rows(i)("OJ_NAZIV") = ""
                lblPopust.Visible = True
                lblPopust.Text = ""
                lblRate.Text = ""
            Else
                DS.Tables(0).Rows(i)("OJ_NAZIV") = FormatNumber(DS.Tables(0).Rows(i)("RMS_MPC"), 2)
                DS.Tables(0).Rows(i)("RMS_MPC") = FormatNumber(DS.Tables(0).Rows(i)("RMS_MPC") - (DS.Tables(0).Rows(i)("RMS_MPC") * Popust / 100), 2)
                lblPopust.Visible = True
                lblPopust.Text = "Cijena za jednokratno plaćanje:"
                lblRate.Text = "Cijena na rate:"
            End If

        Next
        ' Both price fields print two decimals followed by the firm's domestic currency.
        fldMPC.TextFormatString = "{0:n2} " & GetFirma.DomVal
        XrLabel5.TextFormatString = "{0:n2} " & GetFirma.DomVal
        ' Rows with no scanned barcode get the item's first barcode looked up by its code. This
        ' includes rows built from the cache, which start with an empty barcode.
        For i = 0 To DS.Tables(0).Rows.Count - 1
            If NullToPrazno(DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then 'Ovo nikad ne bi trebalo biti
                Dim x_bc As New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = x_bc.DajPrviBarKod_LINQ()
                x_bc.Dispose()
            End If
        Next
        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' A non-blank RMZ_TKM gets " / " and the year of RMZ_DATDOK appended. Blank values,
            ' including the single space set on cache rows, are left as they are.
            If NullToPrazno(DS.Tables(0).Rows(i)("RMZ_TKM")).Trim <> "" Then
                DS.Tables(0).Rows(i)("RMZ_TKM") = DS.Tables(0).Rows(i)("RMZ_TKM") + " / " + Year(NullToDatumPrazan(DS.Tables(0).Rows(i)("RMZ_DATDOK"))).ToString
            End If
            ' Types 71, 72 and 73 are captioned "Nivelacija:". Every other type, including a
            ' missing one, is captioned "Ulaz:".
            Select Case NullToPrazno(DS.Tables(0).Rows(i)("RMZ_VD"))
                Case "71", "72", "73"
                    DS.Tables(0).Rows(i)("RMZ_DOK") = "Nivelacija: " & DS.Tables(0).Rows(i)("RMZ_DOK")
                Case Else
                    DS.Tables(0).Rows(i)("RMZ_DOK") = "Ulaz: " & DS.Tables(0).Rows(i)("RMZ_DOK")
            End Select
        Next

        DS.AcceptChanges()

        ' The report data is replaced by a copy of the "RobnoTablica" table, so the working
        ' DataSet can be disposed right away.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()

        ' bezCrta prints the labels without the borders on these fields.
        If bezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            lblTKM.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
        End If

    End Sub
End Class
