' Builds a label report from rows that the CloudRM web service returns, either for a stored
' document chosen by RMZ_ID and a sort text, or for a caller-supplied item table. The constructor
' then reshapes those rows before binding. It swaps the RMS_VPC and RMS_MPC values depending on VS
' and KaoMPC, adds items the service omitted from the warehouse price cache, and duplicates rows
' so that each label to print becomes its own row. The finished table is copied into
' RmIzvjestaji1, which the report layout reads.
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing

Public Class RMLabeleReport3x8S
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' On a service error or an exception, Exit Sub skips every later step, including the data
    ''' binding and the border changes.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
                   Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ds1 As New DataSet("Izvjestaji1")
        Dim ws As New CloudRM.CloudRMClient()
        Dim strMessageError As String = String.Empty

        ' Credentials and the endpoint address must be set before either service call, because
        ' both branches share this client.
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim strSort As String = ""
                Dim strKljuc As String = ""
                strSort = EncryptString(Sort, strKljuc)
                ' strKljuc is read after EncryptString returns and placed ahead of the encrypted
                ' sort text, so the service receives both in one string.
                strSort = strKljuc + strSort

                ds1 = ws.PrintReports(gFirmaGUID, RMZ_ID, strSort, strMessageError)
                ws.Close()

                If Not String.IsNullOrEmpty(strMessageError) Then
                    WarningMessage(strMessageError)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a WCF channel that has faulted cannot be
                ' closed gracefully.
                ws.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim ds As New DataSet("DS")
                Dim dt1 As New DataTable
                ' The caller's table is copied and renamed "DT" before it is added to a new
                ' DataSet. This leaves the caller's DT and its name unchanged, while the service
                ' sees a fixed table name.
                dt1 = DT.Copy
                dt1.TableName = "DT"
                ds.Tables.Add(dt1)

                ds1 = ws.PrintReports_Labele(gFirmaGUID, ds, Sklad, VS, strMessageError)
                ws.Close()

                ds.Dispose()

                If Not String.IsNullOrEmpty(strMessageError) Then
                    WarningMessage(strMessageError)
                    Exit Sub
                End If
            Catch ex As Exception
                ws.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' VS 2 keeps the service's column order and only sets the precision of fldVPC from gZ. Any
        ' other VS swaps the two price columns row by row, unless KaoMPC is set, in which case
        ' nothing here changes.
        Select Case VS
            Case 2
                fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                If KaoMPC = False Then
                    For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                        Dim dVPC As Decimal = ds1.Tables(0).Rows(i).Item("RMS_VPC")
                        ds1.Tables(0).Rows(i).Item("RMS_VPC") = ds1.Tables(0).Rows(i).Item("RMS_MPC")
                        ds1.Tables(0).Rows(i).Item("RMS_MPC") = dVPC
                    Next
                    ' The swap is committed so that these rows are Unchanged before any rows are
                    ' added or copied.
                    ds1.AcceptChanges()
                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        ' Items in DT whose code is missing from the service result are added from the price cache,
        ' keyed by warehouse and code. Items missing from the cache are skipped.
        If Not DT Is Nothing Then
            Dim bPostoji As Boolean = False
            Dim aVrijednosti(1) As Object

            For i As Integer = 0 To DT.Rows.Count - 1
                bPostoji = False
                For j As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                    ' Each DT row scans every result row, so the cost grows with the product of
                    ' the two row counts.
                    If DT.Rows(i).Item("SKC_SIFRA") = ds1.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        bPostoji = True
                        Exit For
                    End If
                Next
                If bPostoji = False Then
                    aVrijednosti(0) = Sklad
                    aVrijednosti(1) = DT.Rows(i).Item("SKC_SIFRA")
                    ' Find with a two-value array requires the cache's primary key to be warehouse
                    ' then code, in that order.
                    Dim rSK As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(aVrijednosti)

                    If Not rSK Is Nothing Then
                        Dim rNV As DataRow
                        rNV = ds1.Tables(0).NewRow
                        rNV.Item("RMS_SIFRA") = rSK.Item("SKC_SIFRA")
                        rNV.Item("RMZ_DOK") = " "
                        rNV.Item("ART_NAZIV") = rSK.Item("ART_NAZIV")
                        rNV.Item("RMZ_TKM") = " "
                        rNV.Item("RMS_UNESENIBARKOD") = " "
                        rNV.Item("ART_PAKOVANJE") = 1
                        rNV.Item("ART_JM") = rSK.Item("ART_JM")
                        ' Cache prices are placed to match the swap above. When the result rows
                        ' were swapped, SKC_CIJENASA goes into RMS_VPC. Otherwise it goes into
                        ' RMS_MPC.
                        If VS <> 2 And KaoMPC = False Then
                            rNV.Item("RMS_VPC") = rSK.Item("SKC_CIJENASA")
                            rNV.Item("RMS_MPC") = rSK.Item("SKC_CIJENABEZ")
                        Else
                            rNV.Item("RMS_VPC") = rSK.Item("SKC_CIJENABEZ")
                            rNV.Item("RMS_MPC") = rSK.Item("SKC_CIJENASA")
                        End If
                        ds1.Tables(0).Rows.Add(rNV)

                    End If
                End If

            Next
        End If

        If isPaketi = True Then
            For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                Dim iZaIspis As Integer
                If NullToNula(ds1.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds1.Tables(0).Rows(i).Item("RMS_IZLAZ")) = 0 Then Continue For
                ' A zero pack size is written back as 1 before the division, and the copies made
                ' next inherit that value.
                If ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0 Then
                    ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                End If
                ' The quotient is rounded up to Integer. For example, 25 in packs of
                ' 10 gives 2.5, which becomes 3.
                iZaIspis = CInt(Math.Ceiling(CInt(ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + ds1.Tables(0).Rows(i).Item("RMS_IZLAZ")) / (ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE"))))
                ' The original row already counts as the first label, so copies start at 2. With
                ' iZaIspis 3, two copies are added, giving three labels. A value of 1 or less adds
                ' none.
                For ii As Integer = 2 To iZaIspis
                    ' ImportRow appends at the end of the table. The loop's upper bound was fixed
                    ' when the loop started, so appended copies are not expanded again in this
                    ' pass.
                    ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                Next
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1 Step 1
                    ' With VD 72, the label count comes from RMS_ZAVISNI_NIV instead of the
                    ' quantities. For example, a value of 4 adds three copies. Zero or less leaves
                    ' a single label.
                    If VD = 72 Then
                        If CInt(ds1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For ii As Integer = 2 To ds1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + ds1.Tables(0).Rows(i).Item("RMS_IZLAZ") = 0 Then Continue For
                        ' The label count is the sum of RMS_ULAZ and RMS_IZLAZ. For example, 5 in
                        ' and 0 out adds four copies.
                        For ii As Integer = 2 To ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + ds1.Tables(0).Rows(i).Item("RMS_IZLAZ")
                            ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                        Next
                    End If
                Next
            Else
                For i As Integer = 0 To ds1.Tables(0).Rows.Count - 1
                    For ii As Integer = 0 To DT.Rows.Count - 1
                        If ds1.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(ii).Item("SKC_SIFRA") Then
                            ' For caller-supplied items, each DT row whose code matches adds
                            ' copies up to its KOL value. A code that appears in several DT rows
                            ' therefore gains copies from each of them.
                            For iii As Object = 2 To DT.Rows(ii).Item("KOL")
                                ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ds1.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' RmIzvjestaji1 is cleared and receives a copy of the "RobnoTablica" table, so disposing
        ' ds1 afterwards does not affect the bound data.
        RmIzvjestaji1.Tables.Add(ds1.Tables("RobnoTablica").Copy)
        ds1.Dispose()

        ' lblKM takes its text from GetFirma.DomVal.
        lblKM.Text = GetFirma.DomVal

        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta sets Borders to 0, which is BorderSide.None, on the listed labels and fields.
        If BezCrta = True Then
            XrLabel1.Borders = 0
            XrLabel2.Borders = 0
            XrLabel3.Borders = 0
            XrLabel6.Borders = 0
            lblTKM.Borders = 0
            lblKM.Borders = 0
            fldMPC.Borders = 0
            fldPakovanje.Borders = 0
            fldVPC.Borders = 0
        End If

    End Sub

End Class
