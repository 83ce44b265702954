' Prepares the data for a label report that shows a logo, a barcode and a price. The constructor
' fetches rows from the CloudRM service, for a stored document (RMZ_ID plus an encrypted sort
' string) or for a supplied item table DT. It then sets each row's barcode, either from DT's
' UNESENIBARKOD when PozivIzPomDok is set or from the item's first stored barcode. Unless VS is 2
' or KaoMPC is set, RMS_MPC is overwritten with RMS_VPC. After that, missing DT items are added
' from cached store prices, rows are duplicated by package count, quantity or RMS_ZAVISNI_NIV,
' RobnoTablica is copied into RmIzvjestaji1, and a logo file is loaded from the user's Documents
' folder when it exists.
Imports LineWin.modPomocneFunkcije

Public Class RMLabeleReport3x9
    ''' <summary>
    ''' RMZ_ID and Sort are read only when DT is Nothing, and Sklad only when DT is given.
    ''' PozivIzPomDok also needs DT, because its branch reads DT.Rows.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, _
     Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()

        ' x serves only as the KOL loop counter, so it does not clash with j of the enclosing
        ' loop.
        Dim i, j, x As Integer
        Dim ds As DataSet = New DataSet("Izvjestaji1")
        ' A new client is made for each report. It is closed after its call or aborted in the
        ' Catch.
        Dim ws As New LineWin.CloudRM.CloudRMClient()
        '************************************************************************
        Dim GreskaString As String = String.Empty
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        '************************************************************************
        If DT Is Nothing Then

            Try

                Dim tempPodatak As String
                Dim OUT_SUPASWORD As String = ""

                tempPodatak = ""
                OUT_SUPASWORD = ""

                ' EncryptString also fills OUT_SUPASWORD through its second argument. That value
                ' is put in front of the encrypted text before the call.
                tempPodatak = EncryptString(Sort, OUT_SUPASWORD)
                tempPodatak = OUT_SUPASWORD & tempPodatak

                ds = ws.PrintReports(gFirmaGUID, RMZ_ID, tempPodatak, GreskaString)
                ' Close comes before the error check. A reported error returns with nothing bound.
                ws.Close()
                If String.IsNullOrEmpty(GreskaString) = False Then
                    WarningMessage(GreskaString) : Exit Sub
                End If
            Catch ex As Exception
                ' Abort rather than Close, because closing a failed channel can throw again.
                ws.Abort()
                GlobalServiceMessage("RMLabeleReport3x9", ex.ToString)
                Exit Sub
            End Try


        Else
            Try
                Dim ds3 As DataSet = New DataSet("DS")
                Dim dt3 As New DataTable
                ' DT is copied because a DataTable can belong to only one DataSet. The caller's
                ' table is read again below.
                dt3 = DT.Copy : dt3.TableName = "DT"
                ds3.Tables.Add(dt3)
                ds = ws.PrintReports_Labele(gFirmaGUID, ds3, Sklad, VS, GreskaString)
                ws.Close()
                ds3.Dispose()

                If String.IsNullOrEmpty(GreskaString) = False Then
                    WarningMessage(GreskaString) : Exit Sub
                End If
            Catch ex As Exception
                ws.Abort()
                GlobalServiceMessage("RMLabeleReport3x9", ex.ToString)
                Exit Sub
            End Try


        End If
        '****************************************************************************
        If PozivIzPomDok = True Then
            ' Each fetched row takes UNESENIBARKOD from the first DT row with the same code. A row
            ' with no match keeps the service value.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next


        Else
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' If the lookup fails, the message is shown in lblKM and the constructor returns
                ' before binding.
                Dim NewBarKod As New classArtikalBarkodovi(CStr(ds.Tables(0).Rows(i)("RMS_SIFRA")))
                Try
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = NewBarKod.DajPrviBarKod_LINQ
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    NewBarKod.Dispose()
                    Exit Sub
                End Try
                NewBarKod.Dispose()
            Next


        End If
        '*********************************************************************
        ds.AcceptChanges()

        Select Case VS
            Case 2
                Me.fldBarCode.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                If KaoMPC = False Then
                    For i = 0 To ds.Tables(0).Rows.Count - 1
                        ' The value is overwritten, not swapped, so both columns end up with the
                        ' VPC value: VPC 10.00 and MPC 12.30 leave 10.00 in both. fldMPC then
                        ' prints it with precision gZ.
                        ds.Tables(0).Rows(i)("RMS_MPC") = ds.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    ds.AcceptChanges()
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If



        End Select

        If DT IsNot Nothing Then
            Dim ima As Boolean = False
            For i = 0 To DT.Rows.Count - 1
                ima = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    ' A DT row whose code matches no fetched row is rebuilt from the price cache.
                    ' If the cache has no entry for that item, it gets no label.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then ima = True : Exit For
                Next

                If ima = False Then
                    Dim rowNew As DataRow

                    Dim drSif(1) As Object
                    drSif(0) = Sklad
                    drSif(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim foundRow = classCjenovnik.cacheSkladCijene.Rows.Find(drSif)
                    If Not foundRow Is Nothing Then
                        rowNew = ds.Tables(0).NewRow()
                        rowNew("RMS_SIFRA") = foundRow("SKC_SIFRA")
                        rowNew("RMZ_DOK") = " "
                        rowNew("ART_NAZIV") = foundRow("ART_NAZIV")
                        rowNew("RMZ_TKM") = " "
                        ' The barcode step has already run, so these rows keep the single space as
                        ' their barcode.
                        rowNew("RMS_UNESENIBARKOD") = " "
                        rowNew("ART_PAKOVANJE") = 1
                        rowNew("ART_JM") = foundRow("ART_JM")
                        ' RMS_VPC takes SKC_CIJENABEZ for every VS. RMS_MPC takes the same value
                        ' when the fetched rows were overwritten, and SKC_CIJENASA with VS 2 or
                        ' KaoMPC.
                        rowNew("RMS_VPC") = foundRow("SKC_CIJENABEZ")
                        rowNew("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, foundRow("SKC_CIJENABEZ"), foundRow("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(rowNew)
                    End If
                End If
            Next
        End If
        '**********************************************************************
        If isPaketi = True Then
            ' Rows.Count is read once when the loop starts, so copies appended here are not
            ' multiplied again in this pass. With both flags set for a document the quantity pass below
            ' does not run.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' CInt rounds the sum half to even before dividing, so 6.5 with pack 4 becomes
                    ' 6 / 4 = 1.5, which gives 2 labels.
                    For j = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ")) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next

        End If


        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' With VD 72 the count is RMS_ZAVISNI_NIV. For example, 3 gives two copies,
                    ' and zero or less leaves one label.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If


                    ElseIf ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                        ' ULAZ 5 with IZLAZ 0 gives five labels in total. A negative sum adds no
                        ' copy.
                        For j = 2 To CInt(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"))
                            ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                        Next
                    End If

                Next

            Else
                ' Package copies made above lie within this range and each gets KOL - 1 copies of
                ' its own. For example, 2 package labels with KOL 3 give 6.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            ' A KOL of 0 or 1 adds nothing. A code listed twice in DT adds copies
                            ' twice.
                            For x = 2 To CInt(DT.Rows(j)("KOL"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next

            End If
        End If
        '*********************************************************************
        ds.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The report receives an independent copy, so disposing ds next does not clear it.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' lblKM shows DomVal of the firm from GetFirma. fldPakovanje prints the pack size with no
        ' decimals.
        lblKM.Text = GetFirma().DomVal

        Me.fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        Dim slikica As System.IO.MemoryStream = New System.IO.MemoryStream
        Dim docsPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        ' A trailing separator is added so the file name can be appended directly.
        If (Not (docsPath.EndsWith(System.IO.Path.DirectorySeparatorChar))) Then
            docsPath = (docsPath _
                        + System.IO.Path.DirectorySeparatorChar)
        End If

        ' The name is the first 10 characters of gFirmaGUID, then _Labele, then the firm's
        ' ImageExtenzija. Substring throws if gFirmaGUID is shorter than 10 characters.
        If System.IO.File.Exists(docsPath & gFirmaGUID.Substring(0, 10) & "_Labele" & GetFirma().ImageExtenzija) Then
            ' The whole file is read into memory, so the file is not held open. The stream stays
            ' undisposed because Image.FromStream needs it while the image is in use.
            slikica = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(docsPath & gFirmaGUID.Substring(0, 10) & "_Labele" & GetFirma().ImageExtenzija))
            slikica.Position = 0
        End If

        ' With no file the stream stays empty, and Logo keeps its designer image.
        If slikica.Length > 0 Then Me.Logo.Image = Image.FromStream(slikica)

        If BezCrta = True Then
            ' BorderSide.None removes the frame from the logo and from each listed label.
            Me.Logo.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If

    End Sub


End Class
