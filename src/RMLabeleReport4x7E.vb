' Builds a label report by fetching article rows from the CloudRM web service, either for a
' document number or for a caller-supplied item table, then reshaping those rows before binding
' them. After the fetch, the constructor works on the first table in order: it may swap the two
' price columns, add items that came back missing, and repeat rows so that one row prints per
' label. It then fills in missing barcodes and copies the "RobnoTablica" table into the report's
' data set. Any service error or service message ends the constructor early, before any data is
' bound.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport4x7E

    ''' <summary>
    ''' Labele
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Int32, ByVal VS As Int16, _
        ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
        Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Int16 = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim DS_Local As New DataSet("Izvjestaji1")

        ' The client is closed after a successful call and aborted in the Catch blocks, because
        ' Close on a faulted WCF channel throws again.
        Dim CloudRM As New CloudRM.CloudRMClient

        Dim PorukaIzFunkcije As String = String.Empty
        CloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim usernameCipher As String = ""
                ' The value sent to the service is usernameCipher placed in front of the encrypted
                ' sort text.
                Dim SortCipher As String = EncryptString(Sort, usernameCipher)
                SortCipher = usernameCipher + SortCipher

                DS_Local = CloudRM.PrintReports(gFirmaGUID, RMZ_ID, SortCipher, PorukaIzFunkcije)

                CloudRM.Close()

                If Not String.IsNullOrEmpty(PorukaIzFunkcije) Then
                    WarningMessage(PorukaIzFunkcije)
                    ' Leaving here skips all data binding, so the report keeps only its designer
                    ' contents.
                    Exit Sub
                End If
            Catch ex As Exception
                CloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS As New DataSet("DS")
                Dim DT_Local As New DataTable

                ' A copy is sent so that the caller's DT is not renamed or attached to another
                ' DataSet, since a table can belong to only one.
                DT_Local = DT.Copy
                DT_Local.TableName = "DT"
                DS.Tables.Add(DT_Local)

                DS_Local = CloudRM.PrintReports_Labele(gFirmaGUID, DS, Sklad, VS, PorukaIzFunkcije)

                CloudRM.Close()
                DS.Dispose()
                If Not String.IsNullOrEmpty(PorukaIzFunkcije) Then
                    WarningMessage(PorukaIzFunkcije)
                    Exit Sub
                End If
            Catch ex As Exception
                CloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        lblKM.Text = GetFirma.DomVal + " MPC" 'default

        ' For wholesale printing the two price columns are swapped row by row, so RMS_MPC holds
        ' the former VPC value and the caption switches to VPC.
        If VS <> 2 AndAlso Not KaoMPC Then 'VPC
            Dim VPC As Decimal

            For i As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1
                VPC = DS_Local.Tables(0).Rows(i)("RMS_VPC")

                DS_Local.Tables(0).Rows(i)("RMS_VPC") = DS_Local.Tables(0).Rows(i)("RMS_MPC")

                DS_Local.Tables(0).Rows(i)("RMS_MPC") = VPC

            Next
            DS_Local.AcceptChanges()

            fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            lblKM.Text = GetFirma.DomVal + " VPC"
        End If

        '******************************
        'ODAVDJE KOPNIUVA SVE STO NEMA STANJE
        '******************************
        If Not DT Is Nothing Then
            ' Each DT item whose SKC_SIFRA is absent from the service result is looked up in the
            ' price cache by the key (Sklad, code). A row is added only if the cache holds it.
            Dim bPostojiArtikal As Boolean = False
            Dim Keys(1) As Object

            For i As Integer = 0 To DT.Rows.Count - 1
                bPostojiArtikal = False

                For j As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = DS_Local.Tables(0).Rows(j)("RMS_SIFRA") Then
                        bPostojiArtikal = True
                        Exit For
                    End If
                Next

                If Not bPostojiArtikal Then
                    Keys(0) = Sklad
                    Keys(1) = DT.Rows(i)("SKC_SIFRA")

                    Dim SkC As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(Keys)
                    If Not SkC Is Nothing Then
                        Dim DR As DataRow = DS_Local.Tables(0).NewRow

                        DR("RMS_SIFRA") = SkC("SKC_SIFRA")
                        DR("RMZ_DOK") = " "
                        DR("ART_NAZIV") = SkC("ART_NAZIV")
                        DR("RMZ_TKM") = " "
                        DR("RMS_UNESENIBARKOD") = " "
                        DR("ART_PAKOVANJE") = 1
                        DR("ART_JM") = SkC("ART_JM")
                        ' Prices are placed the same way as the swap above, so added rows match
                        ' the rows that were already swapped.
                        If VS <> 2 AndAlso Not KaoMPC Then 'VPC
                            DR("RMS_VPC") = SkC("SKC_CIJENASA")
                            DR("RMS_MPC") = SkC("SKC_CIJENABEZ")
                        Else
                            DR("RMS_VPC") = SkC("SKC_CIJENABEZ")
                            DR("RMS_MPC") = SkC("SKC_CIJENASA")
                        End If

                        DS_Local.Tables(0).Rows.Add(DR)
                    End If
                End If
            Next
        End If

        ' Each row with movement is repeated so that one label prints per package. For example,
        ' ULAZ 10, IZLAZ 0 and ART_PAKOVANJE 4 give Ceiling(2.5) = 3, which means the original
        ' plus two imported copies. A package size of 0 is set to 1 to avoid dividing by zero.
        If isPaketi Then
            ' The upper bound is evaluated once, so rows appended by ImportRow are not looped over
            ' again here.
            For i As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1
                If NullToNula(DS_Local.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS_Local.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    If DS_Local.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then DS_Local.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    For j As Integer = 2 To CInt(Math.Ceiling(CInt(DS_Local.Tables(0).Rows(i)("RMS_ULAZ") + DS_Local.Tables(0).Rows(i)("RMS_IZLAZ")) / DS_Local.Tables(0).Rows(i)("ART_PAKOVANJE")))
                        DS_Local.Tables(0).ImportRow(DS_Local.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        '******************************
        'SLUČAJ DA NIJE ŽELI ReportOptions.isKolicinske
        '******************************
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1
                    ' For VD 72 the count comes from RMS_ZAVISNI_NIV; otherwise it is ULAZ +
                    ' IZLAZ. A count of N adds N−1 copies, and a count of 1 or less adds none.
                    If VD = 72 Then
                        If CInt(DS_Local.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j As Integer = 2 To DS_Local.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                DS_Local.Tables(0).ImportRow(DS_Local.Tables(0).Rows(i))
                            Next
                        End If
                    ElseIf DS_Local.Tables(0).Rows(i)("RMS_ULAZ") + DS_Local.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                        For j As Integer = 2 To DS_Local.Tables(0).Rows(i)("RMS_ULAZ") + DS_Local.Tables(0).Rows(i)("RMS_IZLAZ")
                            DS_Local.Tables(0).ImportRow(DS_Local.Tables(0).Rows(i))
                        Next
                    End If
                Next
            Else
                'ako je DT<> Nothing
                For i As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1

                    ' Each DT row with the same code adds KOL−1 copies, so duplicate codes in DT
                    ' multiply the labels.
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If DS_Local.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then

                            For k As Integer = 2 To DT.Rows(j)("KOL")
                                DS_Local.Tables(0).ImportRow(DS_Local.Tables(0).Rows(i))

                            Next
                        End If
                    Next

                Next
            End If

        End If
        DS_Local.AcceptChanges()

        Dim bk As classArtikalBarkodovi
        ' Every row, copies included, with a blank barcode gets the article's first barcode. A
        ' lookup failure is swallowed and the barcode stays blank.
        For i As Integer = 0 To DS_Local.Tables(0).Rows.Count - 1
            If NullToPrazno(DS_Local.Tables(0).Rows(i)("RMS_UNESENIBARKOD")).Trim = "" Then
                bk = New classArtikalBarkodovi(DS_Local.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    DS_Local.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = bk.DajPrviBarKod_LINQ

                Catch
                End Try
                bk.Dispose()
            End If
        Next
        DS_Local.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' Only the "RobnoTablica" table is copied into the report's data source before the local
        ' set is disposed.
        RmIzvjestaji1.Tables.Add(DS_Local.Tables("RobnoTablica").Copy)
        DS_Local.Dispose()

        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta clears the borders on the label's printed elements.
        If BezCrta Then
            XrLabel1.Borders = 0
            XrLabel2.Borders = 0
            XrLabel3.Borders = 0
            fldPakovanje.Borders = 0
            lblKM.Borders = 0
            fldJM.Borders = 0
            fldMPC.Borders = 0
            fldPakovanje.Borders = 0
            XrBarCode1.Borders = 0
        End If

    End Sub

End Class
