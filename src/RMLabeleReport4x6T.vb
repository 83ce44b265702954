' Builds a price-label report from CloudRM service data. Rows come either from a whole document
' (by ID and an encrypted sort string) or from a caller-supplied table of chosen items. The
' constructor then reshapes the returned rows in a fixed order: it may swap wholesale and retail
' prices, append cached-price rows for chosen items the service did not return, duplicate rows per
' package or per quantity, and fill empty barcodes. The result is copied into the report's dataset
' before borders are set. A service error or exception shows a message and returns early, leaving
' the report without data.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM

Public Class RMLabeleReport4x6T

    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the report designer.
        InitializeComponent()
        Dim DS As New DataSet("Izvjestaji1")
        Dim Client As New CloudRMClient()
        Dim SError As String = String.Empty

        ' Credentials and endpoint must be set before either branch calls the service, since both
        ' use this one client.
        Client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        Client.ClientCredentials.UserName.Password = gAutoLoginPassword
        Client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try

                Dim Enc As String = ""
                Dim TmpStr As String = ""
                ' The value left in TmpStr after the call is prepended to the encrypted sort text
                ' before it is sent.
                Enc = EncryptString(Sort, TmpStr)
                Enc = TmpStr & Enc
                DS = Client.PrintReports(gFirmaGUID, RMZ_ID, Enc, SError)
                Client.Close()

                If Not String.IsNullOrEmpty(SError) Then
                    WarningMessage(SError)
                    Return
                End If

            Catch ex As Exception
                ' Abort rather than Close, because the channel may be faulted after an exception.
                Client.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Return
            End Try
        Else
            Try
                Dim DS_1 As New DataSet("DS")
                Dim DT_1 As New DataTable

                ' Working on a copy means renaming it and adding it to DS_1 leaves the caller's DT
                ' untouched.
                DT_1 = DT.Copy
                DT_1.TableName = "DT"
                DS_1.Tables.Add(DT_1)

                DS = Client.PrintReports_Labele(gFirmaGUID, DS_1, Sklad, VS, SError)

                Client.Close()
                DS_1.Dispose()

                If Not String.IsNullOrEmpty(SError) Then
                    WarningMessage(SError)
                    Return
                End If

            Catch ex As Exception

                Client.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Return

            End Try
        End If

        ' MPC is the default caption; the swap below replaces it with VPC.
        lblKM.Text = GetFirma.DomVal & " MPC"

        If VS <> 2 Then
            If KaoMPC = False Then

                Dim i As Integer = 0
                Dim VPC As Decimal
                ' Swaps the two price columns in place. A row with RMS_VPC 10 and RMS_MPC 12.30
                ' ends with RMS_MPC 10 and RMS_VPC 12.30.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    VPC = DS.Tables(0).Rows(i)("RMS_VPC")
                    DS.Tables(0).Rows(i)("RMS_VPC") = DS.Tables(0).Rows(i)("RMS_MPC")
                    DS.Tables(0).Rows(i)("RMS_MPC") = VPC
                Next

                DS.AcceptChanges()

                ' With gZ = 2 the format becomes "{0:n2}".
                fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                lblKM.Text = GetFirma.DomVal & " VPC"
            End If
        End If

        ' Adds chosen items the service did not return, matched by code, using cached prices keyed
        ' by (Sklad, SKC_SIFRA). Items missing from the cache get no label.
        If DT IsNot Nothing Then
            Dim bExists As Boolean = False
            Dim Kljuc(1) As Object
            Dim i, j As Integer

            For i = 0 To DT.Rows.Count - 1
                bExists = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    ' Linear scan by code; the first match is enough to skip the item.
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(j)("RMS_SIFRA") Then
                        bExists = True
                        Exit For
                    End If
                Next

                If bExists = False Then
                    Kljuc(0) = Sklad
                    Kljuc(1) = DT.Rows(i)("SKC_SIFRA")

                    ' Find needs the cache's primary key to be (Sklad, SKC_SIFRA) in this order,
                    ' matching Kljuc.
                    Dim DR As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(Kljuc)

                    If DR IsNot Nothing Then
                        Dim NDr As DataRow = DS.Tables(0).NewRow

                        NDr("RMS_SIFRA") = DR("SKC_SIFRA")
                        NDr("RMZ_DOK") = " "
                        NDr("ART_NAZIV") = DR("ART_NAZIV")
                        NDr("RMZ_TKM") = " "
                        NDr("RMS_UNESENIBARKOD") = " "
                        NDr("ART_PAKOVANJE") = 1
                        NDr("ART_JM") = DR("ART_JM")
                        ' These rows are added after the swap loop, so their prices are placed
                        ' directly in the positions the swapped service rows use.
                        If VS <> 2 AndAlso KaoMPC = False Then
                            NDr("RMS_VPC") = DR("SKC_CIJENASA")
                            NDr("RMS_MPC") = DR("SKC_CIJENABEZ")
                        Else
                            NDr("RMS_VPC") = DR("SKC_CIJENABEZ")
                            NDr("RMS_MPC") = DR("SKC_CIJENASA")
                        End If

                        DS.Tables(0).Rows.Add(NDr)

                    End If
                End If
            Next
        End If


        ' Prints one label per package: an inflow of 24 with package 6 gives the row plus 3
        ' copies. The quotient is rounded up, so 10 / 4 = 2.5 gives 3.
        If isPaketi = True Then
            Dim i, j As Integer
            ' VB evaluates the loop bound once, so copies appended by ImportRow are not themselves
            ' expanded again.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A zero package size is replaced with 1 so the division below cannot divide
                    ' by zero.
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    Dim Pak As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))

                    For j = 2 To Pak
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' Quantity copies are skipped when package copies were already made from service rows;
        ' with DT supplied, both kinds of copies can apply.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then


            Dim i, j, m As Integer
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1

                    ' For VD 72 the copy count is RMS_ZAVISNI_NIV rather than the in-plus-out
                    ' quantity. A value of 3 gives the row plus 2 copies.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else

                        If DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            ' An inflow of 5 with no outflow gives the row plus 4 copies.
                            For j = 2 To DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next

            Else
                For i = 0 To DS.Tables(0).Rows.Count - 1

                    For j = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            ' KOL 5 gives the row plus 4 copies. If DT holds the same code twice,
                            ' each match adds its own copies.
                            For m = 2 To DT.Rows(j)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If


        End If

        DS.AcceptChanges()

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' Only blank or whitespace barcodes are looked up. A failed lookup is swallowed and
            ' the barcode stays blank.
            If NullToPrazno(DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD")).Trim = "" Then
                Dim BK As New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = BK.DajPrviBarKod_LINQ()
                Catch
                End Try

                ' Disposed per row, because a new lookup object is created for each blank barcode.
                BK.Dispose()

            End If
        Next
        DS.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' A copy is added so DS can be disposed right after without affecting the report's data.
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)

        DS.Dispose()


        ' Package size is shown with no decimals.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"


        ' BezCrta strips borders from the label cells for printing without lines.
        If BezCrta Then
            XrLabel1.Borders = BorderSide.None
            XrLabel2.Borders = BorderSide.None
            XrLabel3.Borders = BorderSide.None

            fldPakovanje.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            fldJM.Borders = BorderSide.None
            fldMPC.Borders = BorderSide.None
            fldPakovanje.Borders = BorderSide.None
            fldkatBr.Borders = BorderSide.None
        End If


    End Sub
    
End Class
