' Builds the data for a label report and loads it into the form's RmIzvjestaji1 dataset. When no
' table is passed, the label rows come from the cloud service for one document; when a price-list
' table is passed, they come from the service for that table, and any item codes the service did
' not return are added from the local price cache. The rows are then adjusted in a fixed order:
' prices are swapped, rows are copied once per package or per unit of quantity, blank barcodes are
' filled in, address fields are joined and the serial field is set. Each step works on Tables(0)
' of the same dataset and calls AcceptChanges after it.
Imports LineWin.modPomocneFunkcije

Public Class RMLabeleReport4x10U

    ''' <summary>
    ''' DT being Nothing selects document mode (RMZ_ID and Sort are used); otherwise the price-list
    ''' mode uses DT, Sklad and VS. VD equal to 72 switches the quantity copies to use
    ''' RMS_ZAVISNI_NIV.
    ''' </summary>
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim DS As New DataSet("Izvjestaji1")
        ' One client is used for a single call. It is closed on success or aborted on an
        ' exception, and is not reused.
        Dim wsCloudRMServisi As New CloudRMServisi.CloudRMServisiClient
        Dim ServiceError As String = String.Empty

        wsCloudRMServisi.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wsCloudRMServisi.ClientCredentials.UserName.Password = gAutoLoginPassword
        wsCloudRMServisi.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try
                Dim SortESC As String = ""
                Dim KeySortESC As String = ""

                ' KeySortESC is placed in front of the encrypted sort text, so the service
                ' receives both in one string.
                SortESC = EncryptString(Sort, KeySortESC)
                SortESC = KeySortESC & SortESC

                DS = wsCloudRMServisi.PrintLabele(gFirmaGUID, RMZ_ID, SortESC, ServiceError)
                wsCloudRMServisi.Close()

                ' On a service error, the constructor returns early and RmIzvjestaji1 keeps
                ' whatever tables it already had.
                If Not String.IsNullOrEmpty(ServiceError) Then
                    WarningMessage(ServiceError)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort is used instead of Close because a channel that has thrown may be faulted,
                ' and Close could throw again.
                wsCloudRMServisi.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else

            Try
                Dim DS_Servis As New DataSet("DS")
                Dim DT_Servis As New DataTable
                ' The caller's table is copied before it is renamed and added, so the caller's DT
                ' keeps its name and is not attached to this dataset.
                DT_Servis = DT.Copy
                DT_Servis.TableName = "DT"
                DS_Servis.Tables.Add(DT_Servis)
                DS = wsCloudRMServisi.PrintLabele_Cjenovnik(gFirmaGUID, DS_Servis, Sklad, VS, ServiceError)
                wsCloudRMServisi.Close()
                DS_Servis.Dispose()

                If Not String.IsNullOrEmpty(ServiceError) Then
                    WarningMessage(ServiceError)
                    Exit Sub
                End If

            Catch ex As Exception
                wsCloudRMServisi.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' For VS 2, the service prices are kept as they came. Otherwise, unless KaoMPC is set, the
        ' two prices in each row trade places; for example, RMS_VPC 10 and RMS_MPC 12.1 become
        ' 12.1 and 10.
        Select Case VS
            Case 2
                '' verzija sa obrnut.... nema preimenovanja VMP  vmp tu.... barem zasada nemamo
            Case Else
                If Not KaoMPC Then
                    For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                        Dim mcMpc As Decimal = DS.Tables(0).Rows(i).Item("RMS_VPC")
                        DS.Tables(0).Rows(i).Item("RMS_VPC") = DS.Tables(0).Rows(i).Item("RMS_MPC")
                        DS.Tables(0).Rows(i).Item("RMS_MPC") = mcMpc
                    Next
                    DS.AcceptChanges()
                End If
        End Select


        ' Price-list items whose code matches no returned row are built from the price cache, keyed
        ' by warehouse and item code. Items missing from the cache get no label.
        If DT IsNot Nothing Then
            Dim FindRow As Boolean = False
            Dim Pom_PK(1) As Object
            For i As Integer = 0 To DT.Rows.Count - 1
                FindRow = False
                For j As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    ' Codes are compared by a linear scan of the returned rows for each price-list
                    ' row.
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        FindRow = True
                        Exit For
                    End If
                Next
                If FindRow = False Then
                    ' The array order (warehouse, then code) must match the column order of the
                    ' cache's primary key for Find to work.
                    Pom_PK(0) = Sklad
                    Pom_PK(1) = DT.Rows(i).Item("SKC_SIFRA")
                    Dim DR_Cijena As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(Pom_PK)
                    If DR_Cijena IsNot Nothing Then
                        Dim nr As DataRow = DS.Tables(0).NewRow
                        ' Fields that the cache does not supply get a single space, and the
                        ' package is set to 1.
                        nr.Item("RMS_SIFRA") = DR_Cijena.Item("SKC_SIFRA")
                        nr.Item("RMZ_DOK") = " "
                        nr.Item("ART_NAZIV") = DR_Cijena.Item("ART_NAZIV")
                        nr.Item("RMZ_TKM") = " "
                        nr.Item("RMS_UNESENIBARKOD") = " "
                        nr.Item("ART_PAKOVANJE") = 1
                        nr.Item("ART_JM") = DR_Cijena.Item("ART_JM")
                        ' The swap above has already run, so cache rows are written directly in
                        ' the swapped layout to match the returned rows.
                        If VS <> 2 AndAlso Not KaoMPC Then
                            nr.Item("RMS_VPC") = DR_Cijena.Item("SKC_CIJENASA")
                            nr.Item("RMS_MPC") = DR_Cijena.Item("SKC_CIJENABEZ")
                        Else
                            nr.Item("RMS_VPC") = DR_Cijena.Item("SKC_CIJENABEZ")
                            nr.Item("RMS_MPC") = DR_Cijena.Item("SKC_CIJENASA")
                        End If
                        DS.Tables(0).Rows.Add(nr)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            ' A VB For bound is read once, so copies appended by ImportRow are not expanded again
            ' here. With both flags set for a document, the quantity step below does not run.
            For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                ' Rows with a total quantity of zero are left as one label.
                If (NullToNula(DS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i).Item("RMS_IZLAZ"))) <> 0D Then
                    ' A package of 0 is set to 1 so that the division below cannot divide by zero.
                    If DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1

                    ' The quotient is rounded up: a quantity of 25 with package 10 gives 2.5, which
                    ' becomes 3 labels. Quantity 12 with package 5 gives 2.4, which also becomes
                    ' 3.
                    Dim BrojPretvornica As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / DS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))

                    ' The loop starts at 2 because the original row is the first label; a count of
                    ' 3 adds two copies, and a count of 1 or less adds none.
                    For k As Integer = 2 To BrojPretvornica
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' With a price list, the package step and this step can both run, so rows already copied
        ' for packages are multiplied again by KOL.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To DS.Tables(0).Rows.Count - 1

                    ' For VD 72, the label count is RMS_ZAVISNI_NIV instead of the quantity.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            Dim BrojRedaka As Integer = DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                            For k As Integer = 2 To BrojRedaka
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If (DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                            ' The quantity is converted to Integer; a total of 4 gives three
                            ' copies plus the original. A negative total adds no copies.
                            Dim BrojRedaka As Integer = (DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                            For k As Integer = 2 To BrojRedaka
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' KOL from each matching price-list row sets the count; if a code
                            ' appears twice in DT, copies are added for each match.
                            Dim BrojRedaka As Integer = DT.Rows(j).Item("KOL")
                            For k As Integer = 2 To BrojRedaka
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        DS.AcceptChanges()

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' Only blank barcodes are filled. Any failure in the lookup is ignored, which leaves
            ' the field blank.
            If NullToPrazno(DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")).Trim = "" Then
                Dim ArtBar As New classArtikalBarkodovi(DS.Tables(0).Rows(i).Item("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = ArtBar.DajPrviBarKod_LINQ
                Catch
                End Try
                ArtBar.Dispose()
            End If
        Next
        DS.AcceptChanges()

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' The supplier address becomes address, zip, city, phone and fax separated by spaces;
            ' the email is appended in a later pass, so it comes last.
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " " & DS.Tables(0).Rows(i).Item("PR_ZIP")
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " " & DS.Tables(0).Rows(i).Item("PR_GRAD")
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " " & DS.Tables(0).Rows(i).Item("PR_TEL")
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " " & DS.Tables(0).Rows(i).Item("PR_FAX")
        Next
        DS.AcceptChanges()

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' The same joining is done for the UV fields. Email and web are added in a later pass,
            ' after the fax.
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_ZIP")
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_GRAD")
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_TEL")
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_FAX")
        Next
        DS.AcceptChanges()
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " " & DS.Tables(0).Rows(i).Item("PR_EMAIL")
        Next
        DS.AcceptChanges()
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_EMAIL")
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " " & DS.Tables(0).Rows(i).Item("UV_WEB")
        Next
        DS.AcceptChanges()

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' RMS_SERBR is overwritten with the year of the document date. Rows built from the
            ' cache do not set RMZ_DATDOK here, so their RMS_SERBR is only changed if that field
            ' holds a value.
            If NullToPrazno(DS.Tables(0).Rows(i).Item("RMZ_DATDOK")).Trim <> "" Then
                DS.Tables(0).Rows(i).Item("RMS_SERBR") = Year(DS.Tables(0).Rows(i).Item("RMZ_DATDOK")).ToString
            End If
        Next
        DS.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' The edits above are made to Tables(0), but this line copies the table named
        ' RobnoTablica, so the edits reach the report only when that is the first table. The table
        ' is copied because it belongs to DS, which is disposed next.
        Me.RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
    End Sub

End Class
