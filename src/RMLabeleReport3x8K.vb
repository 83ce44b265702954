' Builds the data for a price-label report. The constructor fetches label rows from the CloudRM
' service, either for a document by its ID or for a caller-supplied table of item codes, then
' reshapes that table in place. In order, it may swap the two price columns, add items missing
' from the reply using the price cache, repeat rows once per label, fill empty barcodes and split
' each price into two fields. The finished table is copied into the report's dataset, then borders
' and the detail sort order are set from the arguments. A service error or exception returns
' early, before the report dataset is filled.
Imports DevExpress.XtraReports.UI
Imports System.Data
Imports LineWin.CloudRM

Public Class RMLabeleReport3x8K

    ''' <summary>
    ''' Every step runs here, once and in order. Later steps read columns that earlier steps
    ''' rewrote, so RMS_MPC holds the swapped price by the time it is split and sorted.
    ''' </summary>
    Sub New(RMZ_ID As Integer, VS As Byte, Sort As String,
            isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing,
            Optional Sklad As Short = 0,
            Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False,
            Optional VD As Short = 0, Optional KaoMPC As Boolean = False,
            Optional Order As String = "ASC")

        ' Ovaj poziv je obavezan za dizajner.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Dim ds1 As New DataSet("Izvjestaji1")
        Dim CRM As New CloudRMClient
        Dim GreskaServisa As String = String.Empty

        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        ' The service credentials and address must be set before either PrintReports call below
        ' opens the channel.
        CRM.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        ' With no DT, labels come from the document RMZ_ID, and Sort is sent to the service. With
        ' a DT, they come from its item codes and Sklad.
        If DT Is Nothing Then
            Try
                Dim EncryptedParams As String = ""
                Dim pom As String = ""
                EncryptedParams = EncryptString(Sort, pom)
                ' The value sent is pom followed by the encrypted Sort string.
                EncryptedParams = pom + EncryptedParams
                ds1 = CRM.PrintReports(gFirmaGUID, RMZ_ID, EncryptedParams, GreskaServisa)
                ' Close is called only on success. The Catch uses Abort instead, since a faulted
                ' WCF channel cannot be closed cleanly.
                CRM.Close()
                If Not String.IsNullOrEmpty(GreskaServisa) Then
                    WarningMessage(GreskaServisa)
                    Return
                End If
            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Return
            End Try
        Else
            Try
                Dim dset As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A copy is sent, so the caller's table keeps its own name. A DataTable that
                ' already belongs to another DataSet also cannot be added to dset.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                dset.Tables.Add(DT1)
                ds1 = CRM.PrintReports_Labele(gFirmaGUID, dset, Sklad, VS, GreskaServisa)
                CRM.Close()
                dset.Dispose()
                If Not String.IsNullOrEmpty(GreskaServisa) Then
                    WarningMessage(GreskaServisa)
                    Return
                End If
            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x8K", ex.ToString)
                Return
            End Try
        End If
        'Ako forma nije vec postavila, a razlika je, onda
        Select Case VS
            ' VS 2 keeps the prices exactly as returned.
            Case 2
            Case Else
                If KaoMPC Then
                Else
                    ' Each row's two prices trade places. For example, VPC 10 and MPC 12.10 become
                    ' VPC 12.10 and MPC 10.
                    For i = 0 To ds1.Tables(0).Rows.Count - 1
                        Dim cijena As Decimal = ds1.Tables(0).Rows(i)("RMS_VPC")
                        ds1.Tables(0).Rows(i)("RMS_VPC") = ds1.Tables(0).Rows(i)("RMS_MPC")
                        ds1.Tables(0).Rows(i)("RMS_MPC") = cijena
                    Next
                    ds1.AcceptChanges()
                    ' The price field shows gZ decimals. For example, gZ 3 gives "{0:n3}".
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select
        'Ako se radi o labelama pocetnog stanja onda provjeri da li i koje sifre se trebaju dodat
        If Not DT Is Nothing Then
            ' True means the code was found among the returned rows; only unmatched items are added
            ' below.
            Dim bLabelaNePostoji As Boolean = False
            ' This holds the two-part key (warehouse, item code) passed to Rows.Find, so the cache
            ' table's primary key must have these two columns in this order.
            Dim valne(1) As Object
            For i = 0 To DT.Rows.Count - 1
                bLabelaNePostoji = False
                'Postoji li labela ta sifra da se prikaze
                For r = 0 To ds1.Tables(0).Rows.Count - 1
                    ' Items are matched on their code, as in the price cache and the copying below.
                    If DT.Rows(i)("SKC_SIFRA") = ds1.Tables(0).Rows(r)("RMS_SIFRA") Then
                        bLabelaNePostoji = True
                        Exit For
                    End If
                Next
                If bLabelaNePostoji = False Then
                    'ako ne postoji onda dodaj red u datatable
                    valne(0) = Sklad
                    valne(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim row As DataRow
                    ' An item that is missing from both the reply and the cache gets no label.
                    Dim rw = classCjenovnik.cacheSkladCijene.Rows.Find(valne)
                    If Not rw Is Nothing Then
                        row = ds1.Tables(0).NewRow()
                        row("RMS_SIFRA") = rw("SKC_SIFRA")
                        row("RMZ_DOK") = " "
                        row("ART_NAZIV") = rw("ART_NAZIV")
                        row("RMZ_TKM") = " "
                        row("RMS_UNESENIBARKOD") = ""
                        row("ART_PAKOVANJE") = 1
                        row("ART_JM") = rw("ART_JM")
                        ' The prices are placed in the same swapped or unswapped order that the
                        ' rows from the service received above, so the two kinds of row agree.
                        row("RMS_VPC") = If(VS <> 2 AndAlso KaoMPC = False, rw("SKC_CIJENASA"), rw("SKC_CIJENABEZ"))
                        row("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, rw("SKC_CIJENABEZ"), rw("SKC_CIJENASA"))
                        ds1.Tables(0).Rows.Add(row)
                    End If
                End If
            Next
        End If
        'Ako samo Paketi
        If isPaketi Then
            Dim i As Integer, j As Integer, Pakovanja As Integer
            'Dodaj nove redove
            For i = 0 To ds1.Tables(0).Rows.Count - 1
                ' A row whose inbound and outbound quantities add to zero stays as a single label.
                If (NullToNula(ds1.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ds1.Tables(0).Rows(i)("RMS_IZLAZ"))) <> 0 Then
                    ' A package size of 0 is changed to 1 so the division below cannot fail.
                    If ds1.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then ds1.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' Dividing with / gives a Double that is rounded up to the Integer: quantity 12
                    ' with package 5 gives 2.4, so 3 labels. The loop starts at 2 because the
                    ' existing row is the first label, so 1 or less adds none.
                    Pakovanja = CInt(Math.Ceiling(CInt(ds1.Tables(0).Rows(i)("RMS_ULAZ") + ds1.Tables(0).Rows(i)("RMS_IZLAZ")) / ds1.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j = 2 To Pakovanja
                        ' ImportRow adds the copy at the end of the table. VB fixes the For loop's
                        ' end value at entry, so these copies are not visited again by the outer
                        ' loop.
                        ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If
        'Ako je po kolicini
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                '###Po kolicini
                Dim i As Integer, j As Integer
                'Dodaj nove redove
                For i = 0 To ds1.Tables(0).Rows.Count - 1
                    ' For document type 72, the label count comes from RMS_ZAVISNI_NIV. For
                    ' example, 3 adds 2 copies, making 3 labels in all.
                    If VD = 72 Then
                        If CInt(ds1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To ds1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' Otherwise the count is the quantity sum. For example, 4 makes 4 labels,
                        ' while a negative sum makes the inner loop empty and adds none.
                        If (ds1.Tables(0).Rows(i)("RMS_ULAZ") + ds1.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                            For j = 2 To (ds1.Tables(0).Rows(i)("RMS_ULAZ") + ds1.Tables(0).Rows(i)("RMS_IZLAZ"))
                                ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                Dim i As Integer, j As Integer
                'Dodaj nove redove
                For i = 0 To ds1.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        ' Every DT row with a matching code adds KOL minus 1 copies, so repeated
                        ' codes in DT multiply that item's labels.
                        If ds1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For q = 2 To DT.Rows(j)("KOL")
                                ds1.Tables(0).ImportRow(ds1.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        'Provjeri jel ima barcode
        Dim barkodovi As classArtikalBarkodovi, MPC As Integer, RF As Integer, maxVRIJ As Integer, RF1 As String
        For i = 0 To ds1.Tables(0).Rows.Count - 1
            ' Only rows with no barcode are filled, using the first barcode found for the item's
            ' code.
            If NullToPrazno(ds1.Tables(0).Rows(i)("RMS_UNESENIBARKOD")) = "" Then
                'Uzmi barcode prvi koji je, n/ima kontrolu
                'Tesko uzeti sifre samo prve sifre bez logike da li je dobar barcode
                barkodovi = New classArtikalBarkodovi(ds1.Tables(0).Rows(i)("RMS_SIFRA"))
                ds1.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = barkodovi.DajPrviBarKod_LINQ
                barkodovi.Dispose()
            End If
        Next
        ' maxVRIJ is set before the loop so that VS 2, which skips the gZ branch, keeps 100 for
        ' every row.
        maxVRIJ = 100 ' 10 ^ 2
        RF1 = "00"
        For i = 0 To ds1.Tables(0).Rows.Count - 1
            ' RF1 is reset on each row, so a row whose RF is 0 prints zeros rather than the
            ' previous row's value.
            RF1 = "00"
            If VS <> 2 Then
                If gZ = 1 Then
                    maxVRIJ = 10
                    RF1 = "0"
                ElseIf gZ = 3 Then
                    maxVRIJ = 1000
                    RF1 = "000"
                ElseIf gZ = 4 Then
                    maxVRIJ = 10000
                    RF1 = "0000"
                ElseIf gZ = 5 Then
                    maxVRIJ = 100000
                    RF1 = "00000"
                ElseIf gZ = 6 Then
                    maxVRIJ = 1000000
                    RF1 = "000000"
                Else
                    maxVRIJ = 100 ' 10 ^ 2
                    RF1 = "00"
                End If
            End If
            ' The row's RMS_MPC is passed with maxVRIJ, and the MPC and RF results are stored in
            ' RMZ_BF and RMZ_RF.
            PripremiBroj(ds1.Tables(0).Rows(i)("RMS_MPC"), MPC, RF, maxVRIJ)
            ds1.Tables(0).Rows(i)("RMZ_BF") = MPC
            If RF <> 0 Then
                RF1 = RF
                If VS = 2 Then
                    RF1 = RF1.PadLeft(2, "0"c)
                Else
                    ' The padding width is gZ digits for gZ 1 to 6 and 2 otherwise. For example,
                    ' with gZ 3 (maxVRIJ 1000), an RF of 5 becomes "005".
                    RF1 = RF1.PadLeft(maxVRIJ.ToString.Length - 1, "0"c)
                End If
            End If
            ds1.Tables(0).Rows(i)("RMZ_RF") = RF1
        Next
        ds1.AcceptChanges()
        Me.RmIzvjestaji1.Tables.Clear()
        ' A copy is added because a DataTable can belong to only one DataSet, and ds1 is disposed
        ' next.
        RmIzvjestaji1.Tables.Add(ds1.Tables("RobnoTablica").Copy)
        ds1.Dispose()
        lblKM.Text = GetFirma.DomVal
        ' BezCrta clears the borders of these fields, giving labels without drawn borders.
        If BezCrta Then
            XrLabel1.Borders = 0
            XrLabel2.Borders = 0
            XrLabel3.Borders = 0
            XrLabel6.Borders = 0
            lblTKM.Borders = 0
            lblKM.Borders = 0
            fldMPC.Borders = 0
            XrLabel5.Borders = 0
            XrBarCode1.Borders = 0
            fldRF.Borders = 0
            fldGrupa.Borders = 0
        End If
        Select Case Sort
            Case "ART_NAZIV"
                ' Any Order other than "ASC" or an empty string sorts descending.
                If Order = "ASC" OrElse Order = "" Then
                    Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("ART_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                Else
                    Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("ART_NAZIV", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending))
                End If
            Case "SKC_CIJENA"
                If Order = "ASC" OrElse Order = "" Then
                    ' The sort uses RMS_MPC, which after the swap above can hold the other price.
                    Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("RMS_MPC", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                Else
                    Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("RMS_MPC", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending))
                End If
            Case Else
                ' Any other Sort value orders by item code, always ascending, whatever Order is.
                Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("RMS_SIFRA", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
        End Select
    End Sub

End Class
