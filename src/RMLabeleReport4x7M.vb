' Builds the data behind a label report and binds it to the report's dataset. Rows come from the
' CloudRM service, either by document id or from a caller-supplied item table, and items the
' service did not return are added from the cached warehouse prices. Rows are then duplicated so
' each physical label has its own row, a shelf price is computed, and blank barcodes are filled
' in. Any service error shows a message and ends the constructor early, leaving the designer
' defaults in place.
Imports System.ServiceModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Public Class RMLabeleReport4x7M
    Public Sub New(ByVal RMZ_ID As Int32, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False,
                   Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = Nothing, Optional ByVal KaoMPC As Boolean = False, Optional ByVal PopustPos As Decimal = 0)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ds As New DataSet("Izvjestaji1")
        Dim cloud As New CloudRM.CloudRMClient
        Dim ErrorMSG As String = String.Empty

        ' Credentials and endpoint must be set before the first service call on this client.
        cloud.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloud.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloud.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim sifre, CRC32 As String : sifre = "" : CRC32 = ""
                ' The value left in CRC32 after encryption is placed in front of the encrypted
                ' sort text.
                sifre = EncryptString(Sort, CRC32) : sifre = CRC32 + sifre
                ds = cloud.PrintReports(gFirmaGUID, RMZ_ID, sifre, ErrorMSG)
                cloud.Close()
                ' An error reported by the service stops the whole constructor, so no row
                ' expansion or binding happens.
                If Not String.IsNullOrEmpty(ErrorMSG) Then WarningMessage(ErrorMSG) : Exit Sub
            Catch ex As Exception
                ' Abort is used instead of Close because calling Close on a faulted WCF channel
                ' can itself throw.
                cloud.Abort()
                GlobalServiceMessage("RMLabeleReport4x7M", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim d As New DataSet("DS") : Dim localDT As New DataTable
                ' A copy is added because a DataTable can belong to only one DataSet, so the
                ' caller's table stays unattached and unchanged.
                localDT = DT.Copy : localDT.TableName = "DT"
                d.Tables.Add(localDT)
                ds = cloud.PrintReports_Labele(gFirmaGUID, d, Sklad, VS, ErrorMSG)
                cloud.Close()
                d.Dispose()
                If Not String.IsNullOrEmpty(ErrorMSG) Then WarningMessage(ErrorMSG) : Exit Sub
            Catch ex As Exception
                cloud.Abort()
                GlobalServiceMessage("RMLabeleReport4x7M", ex.ToString)
                Exit Sub
            End Try
        End If
        lblKM.Text = "MP Cijena (" & GetFirma().DomVal & ")"

        If DT IsNot Nothing Then
            Dim PostojiElement As Boolean = False
            Dim params(1) As Object
            For i As Integer = 0 To DT.Rows.Count - 1
                PostojiElement = False
                For e As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Items are matched by code. Items the service did not return are built below
                    ' from the cached warehouse prices.
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(e)("RMS_SIFRA") Then
                        PostojiElement = True : Exit For
                    End If
                Next
                If Not PostojiElement Then
                    params(0) = Sklad : params(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim newRow, U_DT_SkladCijene As DataRow
                    ' Find searches on the cache's primary key, which must be warehouse then item
                    ' code in that order. An item missing from the cache gets no label.
                    U_DT_SkladCijene = classCjenovnik.cacheSkladCijene.Rows.Find(params)
                    If U_DT_SkladCijene IsNot Nothing Then
                        newRow = ds.Tables(0).NewRow
                        newRow("RMS_SIFRA") = U_DT_SkladCijene("SKC_SIFRA")
                        ' Placeholder spaces keep text columns non-null. The space in the barcode
                        ' column trims to empty, so the barcode pass fills it.
                        newRow("RMZ_DOK") = " "
                        newRow("ART_NAZIV") = U_DT_SkladCijene("ART_NAZIV")
                        newRow("RMZ_TKM") = " "
                        newRow("RMS_UNESENIBARKOD") = " "
                        newRow("ART_PAKOVANJE") = 1
                        newRow("ART_JM") = U_DT_SkladCijene("ART_JM")
                        newRow("RMS_VPC") = U_DT_SkladCijene("SKC_CIJENABEZ")
                        newRow("RMS_MPC") = U_DT_SkladCijene("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(newRow)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            ' The upper bound is read once, so copies appended by ImportRow are not expanded again
            ' in this pass.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0.0D Then
                    ' A zero package size is set to 1, which prevents division by zero in the next
                    ' line.
                    If ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 0.0D Then ds.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' The original row is the first label, so only N-1 copies are added. The
                    ' quotient is rounded up. For example, 12 / 6 gives 2 labels, and 10 / 4 = 2.5
                    ' gives 3.
                    For j = 2 To CType(Math.Ceiling(CType(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"), Int32) / ds.Tables(0).Rows(i)("ART_PAKOVANJE")), Int32)
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ' For this document kind the label count comes from RMS_ZAVISNI_NIV. Otherwise
                    ' it is the sum of in and out quantities. For example, 3 + 0 adds 2 copies,
                    ' giving 3 labels.
                    If VD = 72 Then
                        If CType(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"), Int32) > 0 Then
                            For c As Int32 = 2 To CType(ds.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"), Int32)
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ") <> 0.0D Then
                            ' The sum is converted to Int32 with rounding. A negative sum makes
                            ' the loop run zero times, so the row still yields one label.
                            For c As Int32 = 2 To CType(ds.Tables(0).Rows(i)("RMS_ULAZ") + ds.Tables(0).Rows(i)("RMS_IZLAZ"), Int32)
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            ' A KOL of 1 or less adds no copies.
                            For z = 2 To CInt(DT.Rows(j)("KOL"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        ' Committing here marks the imported rows as unchanged before their prices are edited.
        ds.AcceptChanges()

        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' With no discount, the price is the retail price at 2 decimals. With PopustPos 15 and
            ' MPC 10.00, the value passed to Zaokruzi is 8.50, together with the item code.
            If PopustPos = 0 Then
                ds.Tables(0).Rows(i)("RMS_NC") = FMDec(ds.Tables(0).Rows(i)("RMS_MPC"), 2)
            Else
                ds.Tables(0).Rows(i)("RMS_NC") = classServisiRM.Zaokruzi(FormatNumber(ds.Tables(0).Rows(i)("RMS_MPC") * (1 - (PopustPos / 100)), 2), 2, ds.Tables(0).Rows(i)("RMS_SIFRA"))
            End If
        Next

        For i = 0 To ds.Tables(0).Rows.Count - 1
            If NullToPrazno(ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD")).Trim = "" Then
                Dim u As New classArtikalBarkodovi(ds.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    ' Any lookup failure is swallowed, so that label prints with an empty barcode.
                    ds.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = u.DajPrviBarKod_LINQ
                Catch
                End Try
                u.Dispose()
            End If
        Next
        ds.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' The service result must contain a table named RobnoTablica. It is copied so that ds can
        ' be disposed right after.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' Without lines, borders are removed from every bordered label cell.
        If BezCrta Then
            lblSifra.Borders = BorderSide.None
            lblUlaz.Borders = BorderSide.None
            lblTKM.Borders = BorderSide.None
            lblNaziv.Borders = BorderSide.None
            lblNaziv2.Borders = BorderSide.None
            lblKM.Borders = BorderSide.None
            lblMPC.Borders = BorderSide.None
            lblNC.Borders = BorderSide.None
            lblJM.Borders = BorderSide.None
        End If
    End Sub
End Class
