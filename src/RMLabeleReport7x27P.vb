' Builds the data set for a page of price labels, one data row per printed label. Rows come from
' the CloudRM service in one of two ways: by document ID and sort order when no table is passed
' in, or from a caller's table of article codes together with a warehouse and price level. The
' result then gets a barcode for each row. Articles the service did not return are added from the
' warehouse price cache. Rows are then duplicated by package count or quantity. Finally the table
' is copied into RmIzvjestaji1.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport7x27P

    Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
            Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, _
            Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = Nothing, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.


        Dim i, j As Integer
        ' Only a name for the first use, since either service call below replaces this instance
        ' with the returned data set.
        Dim DS As New DataSet("Izvjestaji1")
        Dim RemoteDBQuery As New CloudRM.CloudRMClient
        Dim cMessage As String = String.Empty

        ' Credentials come from the global auto-login values, and the endpoint address is looked
        ' up under the name CloudRM instead of using the configured one.
        RemoteDBQuery.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        RemoteDBQuery.ClientCredentials.UserName.Password = gAutoLoginPassword
        RemoteDBQuery.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' With no caller table the labels come from document RMZ_ID, and DT stays Nothing for
        ' every later step.
        If IsNothing(DT) Then
            Try
                Dim SortEncrypted As String = ""
                Dim EncodingKey As String = ""
                ' The key is placed in front of the encrypted sort text so the service receives
                ' both in one argument.
                SortEncrypted = EncryptString(Sort, EncodingKey)
                SortEncrypted = EncodingKey + SortEncrypted

                DS = RemoteDBQuery.PrintReports(gFirmaGUID, RMZ_ID, SortEncrypted, cMessage)
                RemoteDBQuery.Close()

                ' A non-empty message from the service means the call failed, so the constructor
                ' returns before RmIzvjestaji1 is touched.
                If Not String.IsNullOrEmpty(cMessage) Then
                    WarningMessage(cMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used here because Close on a faulted WCF channel throws.
                RemoteDBQuery.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim LocalDS As New DataSet("DS")
                Dim LocalDT As New DataTable
                ' A copy is sent so that renaming it and adding it to LocalDS leave the caller's
                ' table unchanged.
                LocalDT = DT.Copy
                LocalDT.TableName = "DT"
                LocalDS.Tables.Add(LocalDT)

                DS = RemoteDBQuery.PrintReports_Labele(gFirmaGUID, LocalDS, Sklad, VS, cMessage)
                RemoteDBQuery.Close()
                LocalDS.Dispose()
                If Not String.IsNullOrEmpty(cMessage) Then
                    WarningMessage(cMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                RemoteDBQuery.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' Barcodes are taken from the caller's UNESENIBARKOD column and matched on article code,
        ' with the first match winning. Rows with no match keep what the service returned.
        If PozivIzPomDok Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            ' Otherwise each row gets the article's first barcode. Any failure abandons the whole
            ' constructor, and the helper is disposed on both paths.
            Dim cArtikalBarkodovi As classArtikalBarkodovi
            For i = 0 To DS.Tables(0).Rows.Count - 1
                cArtikalBarkodovi = New classArtikalBarkodovi(DS.Tables(0).Rows(i).Item("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = cArtikalBarkodovi.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    cArtikalBarkodovi.Dispose()
                    Exit Sub
                End Try
                cArtikalBarkodovi.Dispose()
            Next
        End If

        DS.AcceptChanges()

        If DT IsNot Nothing Then
            Dim imaGa As Boolean = False
            ' Find needs the cache's primary key to be exactly these two columns, in the order
            ' warehouse then article code.
            Dim aKey(1) As Object
            Dim RedSceR, red As DataRow

            For i = 0 To DT.Rows.Count - 1
                imaGa = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    ' Articles in DT whose code is not in the service result are added from the
                    ' price cache.
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        imaGa = True
                        Exit For
                    End If
                Next
                If Not imaGa Then
                    aKey(0) = Sklad : aKey(1) = DT.Rows(i).Item("SKC_SIFRA")
                    RedSceR = classCjenovnik.cacheSkladCijene.Rows.Find(aKey)
                    If RedSceR IsNot Nothing Then
                        ' Added rows get placeholder spaces and a package size of 1. VPC takes the
                        ' price without tax and MPC the price with it.
                        red = DS.Tables(0).NewRow
                        red("RMS_SIFRA") = RedSceR("SKC_SIFRA")
                        red("RMZ_DOK") = " "
                        red("ART_NAZIV") = RedSceR("ART_NAZIV")
                        red("RMZ_TKM") = " "
                        red("RMS_UNESENIBARKOD") = " "
                        red("ART_PAKOVANJE") = 1
                        red("ART_JM") = RedSceR("ART_JM")
                        red("RMS_VPC") = RedSceR("SKC_CIJENABEZ")
                        red("RMS_MPC") = RedSceR("SKC_CIJENASA")
                        DS.Tables(0).Rows.Add(red)
                    End If
                End If
            Next
        End If

        ' In VB the For bound is read once, so copies appended by ImportRow in this loop and in
        ' the later ones are never expanded again.
        If isPaketi Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package size of zero is set to 1 before the division below.
                    If DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' Example: inputs 25 and 0 with package size 6 give 25 / 6 rounded up, 5 labels.
                    Dim stGrana As Integer = CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / DS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                    ' Counting starts at 2 because the original row is the first label, so a
                    ' result of 1 or less adds no copies.
                    For j = 2 To stGrana
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1

                    ' For document type 72 the count comes from RMS_ZAVISNI_NIV. A value of 3 adds
                    ' two copies, giving three labels.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' Otherwise the count is input plus output. For example, 4 and 0 add three
                        ' copies.
                        If DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            For j = 2 To CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                ' Each DT row with a matching code adds KOL minus one copies. An article listed
                ' twice in DT is therefore expanded twice.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For k As Object = 2 To DT.Rows(j).Item("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' Every occurrence of either prefix is removed, so "TKM:123" becomes "123" on originals
        ' and copies alike.
        For i = 0 To DS.Tables(0).Rows.Count - 1
            DS.Tables(0).Rows(i).Item("RMZ_TKM") = DS.Tables(0).Rows(i).Item("RMZ_TKM").ToString().Replace("TKM:", "")
            DS.Tables(0).Rows(i).Item("RMZ_TKM") = DS.Tables(0).Rows(i).Item("RMZ_TKM").ToString().Replace("TKV:", "")
        Next

        DS.AcceptChanges()
        ' The table is copied because a DataTable can belong to only one DataSet, and DS is
        ' disposed next.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
    End Sub

End Class
