' Builds the data for a label report from a service call, then repeats its rows so each label
' prints as many times as needed. The constructor fetches rows either by document ID with an
' encrypted sort key or by sending a copy of a caller's item table. It then fills the
' entered-barcode column, adjusts the price columns, adds caller items the service did not return,
' and repeats rows by package count and by quantity. The finished table is copied into the
' report's bound dataset, and formats and borders are set last.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress

Public Class RMLabeleReport12x5

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, _
                   Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)

        'Ovaj poziv je potreban za dizajnera.
        InitializeComponent()

        Dim r As Integer
        Dim r2 As Integer
        Dim myDataSet As New DataSet("Izvjestaji1")
        Dim RaCloud As New CloudRM.CloudRMClient
        Dim ErrorString As String = String.Empty
        RaCloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RaCloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The service address is looked up by name at run time, so every call below goes to
        ' whatever URI that lookup returns.
        RaCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))


        If DT Is Nothing Then
            Try

                Dim KeyString As String = ""
                Dim o_iv As String = ""
                ' Whatever o_iv holds after EncryptString is placed before the encrypted text, and
                ' the combined string is sent as the key argument.
                KeyString = EncryptString(Sort, o_iv)
                KeyString = o_iv & KeyString
                myDataSet = RaCloud.PrintReports(gFirmaGUID, RMZ_ID, KeyString, ErrorString)
                RaCloud.Close()

                If Not String.IsNullOrEmpty(ErrorString) Then
                    Call WarningMessage(ErrorString)
                    Exit Sub
                End If
            Catch ex As Exception
                ' After an exception the channel may be faulted, and Close could throw again, so
                ' Abort is used to release it.
                RaCloud.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim ds As New DataSet("DS")
                Dim dt1 As New DataTable
                ' A DataTable can belong to only one DataSet, so a copy is added instead of DT
                ' itself; this also leaves the caller's table and name untouched.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds.Tables.Add(dt1)
                myDataSet = RaCloud.PrintReports_Labele(gFirmaGUID, ds, Sklad, VS, ErrorString)
                RaCloud.Close()
                ds.Dispose()
                If Not String.IsNullOrEmpty(ErrorString) Then
                    Call WarningMessage(ErrorString)
                    Exit Sub
                End If
            Catch ex As Exception
                RaCloud.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        End If
        '----------ZA SREDJIVANJE KOLICINA

        Dim CL As classArtikalBarkodovi
        If PozivIzPomDok Then
            For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                For r2 = 0 To DT.Rows.Count - 1
                    ' Only the first DT row with the same code supplies the barcode, because of
                    ' the Exit For.
                    If myDataSet.Tables(0).Rows(r)("RMS_SIFRA") = DT.Rows(r2)("SKC_SIFRA") Then
                        myDataSet.Tables(0).Rows(r)("RMS_UNESENIBARKOD") = DT.Rows(r2)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                CL = New classArtikalBarkodovi(myDataSet.Tables(0).Rows(r)("RMS_SIFRA"))
                Try
                    ' On any failure the message is shown in lblKM and the constructor stops, so
                    ' no data is loaded into the report.
                    myDataSet.Tables(0).Rows(r)("RMS_UNESENIBARKOD") = CL.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    CL.Dispose()
                    Exit Sub
                End Try
                CL.Dispose()
            Next
        End If

        myDataSet.AcceptChanges()

        Select Case VS
            Case 2
                ' With VS = 2 the barcode field is given a numeric format whose decimal count is
                ' gZ.
                fldBarCode.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                'Ako je način ispisa MPC onda treba da fldMPC formatira sa MPC
                If Not KaoMPC Then
                    For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                        ' For every other VS, unless KaoMPC is set, RMS_MPC is overwritten with
                        ' RMS_VPC, so fldMPC prints that price.
                        myDataSet.Tables(0).Rows(r)("RMS_MPC") = myDataSet.Tables(0).Rows(r)("RMS_VPC")
                    Next
                    myDataSet.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        '-------------Ako je formirano iz Restne narudžbe, ubacujem iz narudžbe u Robno tablicu odabrane ZAVISNE NIVOE
        Dim IMA As Boolean
        Dim R1 As DataRow
        Dim Keys(1) As Object
        Dim Art As DataRow
        ' Items in DT whose code matches no fetched row are added from the price cache. Items
        ' missing from the cache are skipped.
        If DT IsNot Nothing Then
            IMA = False
            For r = 0 To DT.Rows.Count - 1
                IMA = False
                For r2 = 0 To myDataSet.Tables(0).Rows.Count - 1
                    If DT.Rows(r)("SKC_SIFRA") = myDataSet.Tables(0).Rows(r2)("RMS_SIFRA") Then
                        IMA = True
                        Exit For
                    End If
                Next

                If Not IMA Then
                    Keys(0) = Sklad
                    Keys(1) = DT.Rows(r)("SKC_SIFRA")
                    ' Find with a two-value key needs the cache table's primary key to be the
                    ' warehouse and code columns, in that order.
                    Art = classCjenovnik.cacheSkladCijene.Rows.Find(Keys)
                    If Art IsNot Nothing Then
                        R1 = myDataSet.Tables(0).NewRow
                        R1("RMS_SIFRA") = Art("SKC_SIFRA")
                        ' The blank and default values fill columns the report binds. RMS_ULAZ and
                        ' RMS_IZLAZ stay null, so the package pass below treats these rows as zero
                        ' quantity and skips them.
                        R1("RMZ_DOK") = " "
                        R1("ART_NAZIV") = Art("ART_NAZIV")
                        R1("RMZ_TKM") = " "
                        R1("RMS_UNESENIBARKOD") = " "
                        R1("ART_PAKOVANJE") = 1
                        R1("ART_JM") = Art("ART_JM")
                        R1("RMS_VPC") = Art("SKC_CIJENABEZ")
                        ' Uses the same rule as the overwrite above: the price without tax when VS
                        ' is not 2 and KaoMPC is off, otherwise the price with tax.
                        R1("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, Art("SKC_CIJENABEZ"), Art("SKC_CIJENASA"))
                        myDataSet.Tables(0).Rows.Add(R1)
                    End If
                End If
            Next
        End If

        '-------------Ponavljam redove po Paketima. 
        If isPaketi Then
            ' The end value of a VB For is read once, so rows imported during the loop are not
            ' themselves repeated again.
            For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                If (NullToNula(myDataSet.Tables(0).Rows(r)("RMS_ULAZ")) + NullToNula(myDataSet.Tables(0).Rows(r)("RMS_IZLAZ"))) <> 0 Then
                    ' A zero package size is set to 1 so the division below cannot divide by zero.
                    If myDataSet.Tables(0).Rows(r)("ART_PAKOVANJE") = 0 Then myDataSet.Tables(0).Rows(r)("ART_PAKOVANJE") = 1
                    ' Adds ceiling(quantity / package) minus 1 copies. For example, ULAZ 10, IZLAZ
                    ' 0 and package 4 give ceiling(2.5) = 3, so two copies are imported and three
                    ' labels print.
                    For r2 = 2 To CInt(Math.Ceiling(CInt(myDataSet.Tables(0).Rows(r)("RMS_ULAZ") + myDataSet.Tables(0).Rows(r)("RMS_IZLAZ")) / myDataSet.Tables(0).Rows(r)("ART_PAKOVANJE")))
                        myDataSet.Tables(0).ImportRow(myDataSet.Tables(0).Rows(r))
                    Next
                End If
            Next
        End If

        '-------------Ponavljam redove po JEDINICAMA MJERE KAO ZAVISNI NIVOI.    
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                    ' For document type 72 the copy count comes from RMS_ZAVISNI_NIV. For example,
                    ' 4 adds three copies, and zero or less adds none.
                    If VD = 72 Then
                        If CInt(myDataSet.Tables(0).Rows(r)("RMS_ZAVISNI_NIV")) > 0 Then
                            For r2 = 2 To myDataSet.Tables(0).Rows(r)("RMS_ZAVISNI_NIV")
                                myDataSet.Tables(0).ImportRow(myDataSet.Tables(0).Rows(r))
                            Next
                        End If
                    ElseIf myDataSet.Tables(0).Rows(r)("RMS_ULAZ") + myDataSet.Tables(0).Rows(r)("RMS_IZLAZ") <> 0 Then
                        ' ULAZ 3 plus IZLAZ 0 adds two copies, so three labels print. A negative
                        ' sum leaves the loop empty and prints one label.
                        For r2 = 2 To myDataSet.Tables(0).Rows(r)("RMS_ULAZ") + myDataSet.Tables(0).Rows(r)("RMS_IZLAZ")
                            myDataSet.Tables(0).ImportRow(myDataSet.Tables(0).Rows(r))
                        Next
                    End If
                Next
            Else
                ' Every DT row with a matching code adds KOL minus 1 copies, so a code listed
                ' twice in DT is repeated twice over.
                For r = 0 To myDataSet.Tables(0).Rows.Count - 1
                    For r2 = 0 To DT.Rows.Count - 1
                        If myDataSet.Tables(0).Rows(r)("RMS_SIFRA") = DT.Rows(r2)("SKC_SIFRA") Then
                            ' A KOL of 1 or less adds no copies.
                            For r11 = 2 To DT.Rows(r2)("KOL")
                                myDataSet.Tables(0).ImportRow(myDataSet.Tables(0).Rows(r))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        myDataSet.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' The named table is copied because the source dataset is disposed next, and a table
        ' cannot join a second DataSet.
        Me.RmIzvjestaji1.Tables.Add(myDataSet.Tables("RobnoTablica").Copy)
        myDataSet.Dispose()

        Me.lblKM.Text = GetFirma.DomVal
        ' The package field is shown with no decimals.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta clears the borders of every bordered label and field, so labels print without
        ' lines.
        If BezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None
            XrLabel6.Borders = BorderSide.None
            lblTKM.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            fldBarCode.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
            fldPakovanje.Borders = BorderSide.None
        End If
    End Sub

End Class
