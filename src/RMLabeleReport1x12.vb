' Builds the rows for a label report, either for one document or for a supplied price-list table.
' The constructor gets label rows from a cloud service, adds price-list codes the service left out
' using cached prices, then duplicates rows so each item prints once per package, per unit or per
' level. It finally copies the "RobnoTablica" table into the report's dataset. If the service
' returns an error message or throws, it shows a message and returns, leaving the report dataset
' unchanged.
Imports System.Data.SqlClient
Imports System.ServiceModel
imports DevExpress.XtraReports.UI
Public Class RMLabeleReport1x12
    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim ds As New DataSet("Izvjestaji1")
        Dim blCloud As New LineWin.CloudRMServisi.CloudRMServisiClient
        Dim ErrorMess As String = String.Empty

        ' Credentials and endpoint must be set before the first call. Each path makes exactly one
        ' call, then closes the client, or aborts it on an exception.
        blCloud.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        blCloud.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        blCloud.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try


                Dim rkey As String = ""
                Dim NewD As String = ""
                ' Whatever EncryptString leaves in rkey is put in front of the ciphertext, so the
                ' service gets the key and the data as one string.
                NewD = EncryptString(Sort, rkey)
                NewD = rkey & NewD
                ' ErrorMess is filled by the service, and any non-empty text means the result
                ' cannot be used.
                ds = blCloud.PrintLabele(gFirmaGUID, RMZ_ID, NewD, ErrorMess)
                blCloud.Close()

                If Not String.IsNullOrEmpty(ErrorMess) Then
                    WarningMessage(ErrorMess)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort rather than Close, because the channel may be faulted after an exception.
                blCloud.Abort()
                GlobalServiceMessage("RMLabeleReport1x12", ex.ToString)
                Exit Sub
            End Try
       
        Else
            Try
                Dim ds1 As New DataSet("DS")
                Dim dt1 As New DataTable
                ' The table is copied first because a DataTable can belong to only one DataSet,
                ' and this way the caller's table is neither renamed nor attached.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds1.Tables.Add(dt1)
                ds = blCloud.PrintLabele_Cjenovnik(gFirmaGUID, ds1, Sklad, VS, ErrorMess)
                blCloud.Close()
                ds1.Dispose()
                If Not String.IsNullOrEmpty(ErrorMess) Then
                    WarningMessage(ErrorMess)
                    Exit Sub
                End If
            Catch ex As Exception
                blCloud.Abort()
                GlobalServiceMessage("RMLabeleReport1x12", ex.ToString)
                Exit Sub
            End Try
        End If


        Dim isD1 As Integer
        If Not DT Is Nothing Then
            Dim DodanPutStd As Boolean = False
            Dim dr As DataRow
            Dim drc As DataRow
            Dim key(1) As Object
            ' Price-list rows whose code the service already returned are skipped. The rest are
            ' built from cached prices keyed by warehouse and code, and get no label if absent
            ' from the cache.
            For isD1 = 0 To DT.Rows.Count - 1
                DodanPutStd = False
                For id2 As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(isD1).Item("SKC_SIFRA") = ds.Tables(0).Rows(id2).Item("RMS_SIFRA") Then
                        DodanPutStd = True
                        Exit For
                    End If
                Next
                If Not DodanPutStd Then
                    key(0) = Sklad
                    key(1) = DT.Rows(isD1).Item("SKC_SIFRA")

                    ' Find with a two-value key only works if the cached table has a two-column
                    ' primary key in this order: warehouse, then code.
                    drc = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    If Not drc Is Nothing Then
                        dr = ds.Tables(0).NewRow
                        dr.Item("RMS_SIFRA") = drc.Item("SKC_SIFRA")
                        ' Text columns the cache cannot supply are set to a single space instead
                        ' of being left null.
                        dr.Item("RMZ_DOK") = " "
                        dr.Item("ART_NAZIV") = drc.Item("ART_NAZIV")
                        dr.Item("RMZ_TKM") = " "
                        dr.Item("RMS_UNESENIBARKOD") = " "
                        dr.Item("ART_PAKOVANJE") = 1
                        dr.Item("ART_JM") = drc.Item("ART_JM")
                        dr.Item("RMS_VPC") = drc.Item("SKC_CIJENABEZ")
                        dr.Item("RMS_MPC") = drc.Item("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If

        'Paketi
        Dim isR As Integer
        If isPaketi = True Then
            ' The loop bound is read once, so copies appended here are not expanded again in this
            ' loop.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If (NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))) <> 0D Then
                    ' A package size of zero is replaced with 1 so the division below cannot fail.
                    If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' Starting at 2 counts the original row as the first label. For example, 10
                    ' units in packages of 4 gives 2.5, rounded up to 3 labels.
                    For j As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When a document is expanded by packages, the quantity copies are skipped so the two
        ' expansions do not multiply. For a price list, both can apply.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        ' For document type 72 the copy count comes from this column instead of
                        ' the quantity. A value of 3 keeps the original row and imports 2 copies,
                        ' giving 3 labels.
                        If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For isR = 2 To ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))

                            Next
                        End If
                    Else
                        If (ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                            ' For example, an in-quantity of 5 and an out-quantity of 0 give 5
                            ' labels. A negative sum gives an empty loop, so only one label
                            ' prints.
                            For isR = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next

            Else
                ' The upper bound is fixed at loop entry, so copies appended here are not matched
                ' again. Rows added from the cache also get KOL−1 copies.
                For isD = 0 To ds.Tables(0).Rows.Count - 1
                    For isD1 = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(isD)("RMS_SIFRA") = DT.Rows(isD1)("SKC_SIFRA") Then
                            For isRKol As Object = 2 To DT.Rows(isD1).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(isD))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Added rows are marked unchanged before the table is copied into the report.
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The table is taken by name and copied because ds is disposed on the next line.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)

        ds.Dispose()

    End Sub
End Class
