' Builds the data for a label report by fetching label rows from the CloudRMServisi web service,
' either for one document (by RMZ_ID and an encrypted sort string) or for a caller-supplied
' price-list table. The rows are then reworked in a fixed order. Wholesale and retail prices are
' swapped unless VS is 2 or KaoMPC is set. Price-list codes the service did not return are added
' from the warehouse price cache. Each row is then duplicated so the report prints one label per
' package or per unit. The finished "RobnoTablica" table is copied into the report's RmIzvjestaji1
' dataset.
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Public Class RMLabeleReport4x9BD
    Sub New(ByVal RMZ_ID As Integer, VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet("Izvjestaji1")
        Dim cnLM As New CloudRMServisi.CloudRMServisiClient

        Dim sqlerrtext As String = String.Empty


        Dim i As Integer
        Dim j As Integer

        cnLM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cnLM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The service address is resolved at run time, and the client logs in with the auto-login
        ' credentials.
        cnLM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        If DT Is Nothing Then
            Try
                Dim SortEncr, SortAlgKey As String
                SortEncr = ""
                SortAlgKey = ""
                ' The key text is put in front of the encrypted sort string, so the service
                ' receives both in one parameter.
                SortEncr = EncryptString(Sort, SortAlgKey)
                SortEncr = SortAlgKey + SortEncr

                ds = cnLM.PrintLabele(gFirmaGUID, RMZ_ID, SortEncr, sqlerrtext)
                cnLM.Close()
                ' A service-side error leaves RmIzvjestaji1 unchanged, so the report has no new
                ' data.
                If Not String.IsNullOrEmpty(sqlerrtext) Then
                    WarningMessage(sqlerrtext)
                    Exit Sub
                End If


            Catch ex As Exception
                ' Abort rather than Close, because a faulted channel cannot be closed cleanly.
                cnLM.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim datasetR As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A copy is renamed "DT" and sent, so the caller's table keeps its own name and
                ' rows.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                datasetR.Tables.Add(DT1)
                ds = cnLM.PrintLabele_Cjenovnik(gFirmaGUID, datasetR, Sklad, VS, sqlerrtext)
                cnLM.Close()
                datasetR.Dispose()
                If Not String.IsNullOrEmpty(sqlerrtext) Then
                    WarningMessage(sqlerrtext)
                    Exit Sub
                End If


            Catch ex As Exception
                cnLM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

        End If

        'Sredi vpc/mpc ako je cjenovnik a ljepak VPC
        If VS <> 2 AndAlso Not KaoMPC Then
            Dim decCijena As Decimal
            For i = 0 To ds.Tables(0).Rows.Count - 1
                decCijena = ds.Tables(0).Rows(i).Item("RMS_VPC")
                ds.Tables(0).Rows(i).Item("RMS_VPC") = ds.Tables(0).Rows(i).Item("RMS_MPC")
                ds.Tables(0).Rows(i).Item("RMS_MPC") = decCijena
            Next
            ds.AcceptChanges()
        End If

        'PRONADJI NEPRIVRZENE ARTIKLE U SLCJENOVNIKU I UBACI U IZVJESTAJ
        If Not DT Is Nothing Then
            Dim drNEW As DataRow
            Dim UbacenaSifra As Boolean = False
            Dim CijeneKljuc(1) As Object
            Dim drSKC As DataRow
            ' Each price-list code is searched for linearly among the returned rows, and only
            ' unmatched codes get a new row.
            For i = 0 To DT.Rows.Count - 1
                'pronadji sifru u ds
                UbacenaSifra = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        UbacenaSifra = True
                        Exit For
                    End If
                Next
                'ako nije prsonadjena ubaci novi red
                If Not UbacenaSifra Then
                    'pronadji u skladisnom cjenoviniku
                    CijeneKljuc(0) = Sklad
                    CijeneKljuc(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find with a two-value key needs the cached table to have a two-column
                    ' primary key, warehouse then code. Codes missing from the cache are silently
                    ' skipped.
                    drSKC = classCjenovnik.cacheSkladCijene.Rows.Find(CijeneKljuc)
                    If Not drSKC Is Nothing Then
                        drNEW = ds.Tables(0).NewRow
                        drNEW("RMS_SIFRA") = drSKC("SKC_SIFRA")
                        ' Document-only fields get a single space so the label layout has a
                        ' non-empty value.
                        drNEW("RMZ_DOK") = " "
                        drNEW("ART_NAZIV") = drSKC("ART_NAZIV")
                        drNEW("RMZ_TKM") = " "
                        drNEW("RMS_UNESENIBARKOD") = " "
                        drNEW("ART_PAKOVANJE") = 1
                        drNEW("ART_JM") = drSKC("ART_JM")
                        ' The same swap rule as above is applied, so added rows match the rows the
                        ' service returned.
                        drNEW("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, drSKC("SKC_CIJENASA"), drSKC("SKC_CIJENABEZ"))
                        drNEW("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, drSKC("SKC_CIJENABEZ"), drSKC("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(drNEW)
                    End If
                End If
            Next


        End If

        Dim iKoliko As Integer
        If isPaketi Then
            ' The For bound is read once, so rows appended by ImportRow are not visited again and
            ' duplicated a second time.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' Zero packaging is set to 1 so the division below cannot fail.
                    If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' The / division gives a Double that is rounded up: 10 units in packs of 4
                    ' give 2.5, so 3 labels; 14 in packs of 4 give 3.5, so 4.
                    iKoliko = CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    ' For j = 2 To n adds n-1 copies, giving n labels in all. If n is 1 or less,
                    ' no copies are added.
                    For j = 2 To iKoliko
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For document type 72, the label count is taken from RMS_ZAVISNI_NIV instead
                    ' of the quantities.
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then

                            For j = 2 To ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            ' With incoming plus outgoing equal to 5, four copies are imported,
                            ' giving five labels.
                            For j = 2 To ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                ' Each result row gets KOL-1 extra copies for every price-list row with the same
                ' code. Copies are appended beyond the fixed loop bound, so they are not matched
                ' again.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For iKoliko = 2 To DT.Rows(j).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ds.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' Only the table named "RobnoTablica" is copied into the report. The copy keeps it alive
        ' after ds is disposed.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()


    End Sub

End Class
