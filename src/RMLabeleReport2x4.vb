' Builds the data for a 2x4 price label report and binds it to the report's dataset. The rows come
' from the CloudRM service, either for a document id with an encrypted sort string or for a
' caller-supplied table of items. The constructor then runs its stages in a fixed order on
' objDS.Tables(0): price swap, filling gaps from the price cache, repeating rows per package or
' quantity, the cash discount text, and barcode lookup. Rows added by an earlier stage are seen by
' every later one. At the end a copy of "RobnoTablica" replaces the report's tables and the label
' borders are set.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReport2x4

    ''' <summary>
    ''' A non-Nothing DT switches to item-list mode. Sklad is sent to the service and used as the
    ''' cache key, VS picks the price layout, VD 72 takes repeat counts from RMS_ZAVISNI_NIV, Popust
    ''' is a percentage, and bezCrta removes the borders.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer,
                   ByVal VS As Int16,
                   ByVal Sort As String,
                   ByVal isKolicinske As Boolean,
                   ByVal isPaketi As Boolean,
                   Optional ByVal DT As DataTable = Nothing,
                   Optional ByVal Sklad As Int16 = 0,
                   Optional ByVal bezCrta As Boolean = False,
                   Optional ByVal PozivIzPomDok As Boolean = False,
                   Optional ByVal Popust As Decimal = 0,
                   Optional ByVal VD As Int16 = 0,
                   Optional ByVal KaoMPC As Boolean = False
                  )
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim objDS As New DataSet("Izvjestaji1")
        Dim objWS As New CloudRM.CloudRMClient
        Dim strError As String = String.Empty

        ' The service is called with the global auto-login credentials, at the address resolved
        ' for the "CloudRM" service name.
        objWS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        objWS.ClientCredentials.UserName.Password = gAutoLoginPassword
        objWS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        Dim i As Integer
        If DT Is Nothing Then


            Try

                Dim enKey As String = ""
                Dim KeyAlg As String = ""
                ' Whatever KeyAlg holds after encrypting is put in front of the ciphertext, so the
                ' service gets both in one string.
                enKey = EncryptString(Sort, KeyAlg)
                enKey = KeyAlg & enKey
                objDS = objWS.PrintReports(gFirmaGUID, RMZ_ID, enKey, strError)
                objWS.Close()
                ' A non-empty strError means the service refused the request. The constructor
                ' returns before any table is bound.
                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort, not Close, is used after an exception, because a faulted WCF channel
                ' cannot be closed normally.
                objWS.Abort()
                GlobalServiceMessage("RMLabeleReport2x4", ex.ToString)
                Exit Sub
            End Try
        Else
            Try

                Dim ds As New DataSet("DS")
                Dim dt2 As New DataTable
                ' A copy is used so that renaming it and adding it to ds leaves the caller's table
                ' alone. A DataTable can belong to only one DataSet.
                dt2 = DT.Copy
                dt2.TableName = "DT"
                ds.Tables.Add(dt2)
                objDS = objWS.PrintReports_Labele(gFirmaGUID, ds, Sklad, VS, strError)
                objWS.Close()
                ds.Dispose()

                If Not String.IsNullOrEmpty(strError) Then
                    WarningMessage(strError)
                    Exit Sub
                End If

            Catch ex As Exception
                objWS.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        ' Temporary holder for the VPC value during the swap.
        Dim newMPC As Decimal
        ' For any VS other than 2, unless KaoMPC is set, VPC and MPC are swapped so that the
        ' RMS_MPC binding prints the VPC price with gZ decimals. Rows added from the cache below
        ' are entered already swapped the same way.
        Select Case VS
            ' With VS 2, prices stay as the service returned them.
            Case 2
            Case Else
                If KaoMPC = False Then
                    For i = 0 To objDS.Tables(0).Rows.Count - 1
                        newMPC = objDS.Tables(0).Rows(i).Item("RMS_VPC")
                        objDS.Tables(0).Rows(i).Item("RMS_VPC") = objDS.Tables(0).Rows(i).Item("RMS_MPC")
                        objDS.Tables(0).Rows(i).Item("RMS_MPC") = newMPC
                    Next
                    ' Marks the swapped values as unchanged before more rows are added.
                    objDS.AcceptChanges()
                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select
        ' Items from DT whose code the service did not return are built from cached store prices
        ' keyed by (Sklad, SKC_SIFRA). Items missing from the cache get no label.
        If Not DT Is Nothing Then
            Dim find As Boolean = False
            ' The key order, store then item code, must match the order of the cache table's
            ' primary key columns for Rows.Find.
            Dim PKey(1) As Object
            For i = 0 To DT.Rows.Count - 1
                find = False
                ' A linear search of every returned row for each DT row.
                For C = 0 To objDS.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = objDS.Tables(0).Rows(C).Item("RMS_SIFRA") Then
                        find = True
                        Exit For
                    End If
                Next

                If find = False Then
                    PKey(0) = Sklad
                    PKey(1) = DT.Rows(i).Item("SKC_SIFRA")
                    Dim SCrow As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(PKey)
                    ' Created for each missing item, even one the cache lacks, and disposed after
                    ' the check.
                    Dim artikal As New classArtikal(DT.Rows(i).Item("SKC_SIFRA"))
                    If SCrow IsNot Nothing Then
                        Dim NewRow As DataRow
                        NewRow = objDS.Tables(0).NewRow
                        NewRow.Item("RMS_SIFRA") = SCrow.Item("SKC_SIFRA")
                        NewRow.Item("RMZ_DOK") = " "
                        NewRow.Item("ART_NAZIV") = SCrow.Item("ART_NAZIV")
                        NewRow.Item("RMZ_TKM") = " "
                        NewRow.Item("ART_JM") = SCrow.Item("ART_JM")
                        ' Picks the cache columns so that the new row matches the swap applied
                        ' above.
                        NewRow.Item("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, SCrow.Item("SKC_CIJENASA"), SCrow.Item("SKC_CIJENABEZ"))
                        NewRow.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, SCrow.Item("SKC_CIJENABEZ"), SCrow.Item("SKC_CIJENASA"))
                        NewRow.Item("ART_PAKOVANJE") = artikal.Pakovanje
                        NewRow.Item("RMS_UNESENIBARKOD") = ""
                        NewRow.Item("ART_NAZIV2") = artikal.Naziv2
                        objDS.Tables(0).Rows.Add(NewRow)
                    End If
                    artikal.Dispose()
                End If
            Next
        End If
        If isPaketi = True Then
            For i = 0 To objDS.Tables(0).Rows.Count - 1
                ' NullToNula counts null quantities as zero. Rows with no movement keep their
                ' single label.
                If NullToNula(objDS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(objDS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    ' A package of 0 is set to 1, which avoids a division by zero just below.
                    If objDS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        objDS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If

                    ' Each row already prints once, so this adds (quantity / package, rounded up) - 1
                    ' copies, e.g. ULAZ 10 + IZLAZ 0 with package 4 gives 2.5, so 3 labels in total.
                    ' The copies go to the end of the table, but the loop end was fixed at the
                    ' start, so they are not expanded again.
                    For p As Integer = 2 To CInt(Math.Ceiling((CInt(objDS.Tables(0).Rows(i).Item("RMS_ULAZ") + objDS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / objDS.Tables(0).Rows(i).Item("ART_PAKOVANJE"))))
                        ' ImportRow appends a copy of the row, with its current values, to the
                        ' same table.
                        objDS.Tables(0).ImportRow(objDS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To objDS.Tables(0).Rows.Count - 1
                    ' For document type 72 the count is RMS_ZAVISNI_NIV, e.g. 3 gives two copies,
                    ' so 3 labels in total.
                    If VD = 72 Then
                        If CInt(objDS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For p As Integer = 2 To CInt((objDS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")))
                                objDS.Tables(0).ImportRow(objDS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' Otherwise the count is ULAZ + IZLAZ, e.g. 5 + 0 adds 4 copies, so 5
                        ' labels.
                        If objDS.Tables(0).Rows(i).Item("RMS_ULAZ") + objDS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            For p As Integer = 2 To CInt((objDS.Tables(0).Rows(i).Item("RMS_ULAZ") + objDS.Tables(0).Rows(i).Item("RMS_IZLAZ")))
                                objDS.Tables(0).ImportRow(objDS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' In item-list mode the count is KOL from the matching DT row, e.g. KOL 3 adds two
                ' copies. Copies appended here lie past the fixed loop end, so they are not
                ' counted again.
                For i = 0 To objDS.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If objDS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' KOL of 1 or less adds no copies.
                            For p As Object = 2 To DT.Rows(j).Item("KOL")
                                objDS.Tables(0).ImportRow(objDS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        For i = 0 To objDS.Tables(0).Rows.Count - 1
            ' With no discount the extra name column is blanked and the caption shows only the
            ' company's DomVal.
            If Popust = 0 Then
                objDS.Tables(0).Rows(i).Item("OJ_NAZIV") = ""
                Me.lblPopust.Visible = True
                Me.lblPopust.Text = GetFirma.DomVal
                Me.lblPopust2.Text = ""
                Me.lblKM.Text = ""
            Else
                ' The full price is kept as text in OJ_NAZIV, and RMS_MPC becomes the discounted
                ' price, e.g. 10.00 with Popust 10 gives 10 - 1 = 9.00. The labels are set again
                ' on every row with the same text.
                objDS.Tables(0).Rows(i).Item("OJ_NAZIV") = FormatNumber(objDS.Tables(0).Rows(i).Item("RMS_MPC"), 2)
                objDS.Tables(0).Rows(i).Item("RMS_MPC") = FormatNumber(objDS.Tables(0).Rows(i).Item("RMS_MPC") - ((objDS.Tables(0).Rows(i).Item("RMS_MPC") * Popust) / 100), 2)
                Me.lblPopust.Visible = True
                Me.lblPopust2.Visible = True
                Me.lblPopust.Text = "Cijena za gotovinsko plaćanje:"
                Me.lblPopust2.Text = "Popust za gotovinu se obračunava na kasi."
                Me.lblKM.Text = "Cijena (JM/" & GetFirma.DomVal & ")"
            End If
        Next
        Dim pArtikalBarkodovi As classArtikalBarkodovi
        For i = 0 To objDS.Tables(0).Rows.Count - 1

            ' Only rows without an entered barcode are looked up. Rows built from the cache carry
            ' "" and so always get the first barcode of the item.
            If NullToPrazno(objDS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
                pArtikalBarkodovi = New classArtikalBarkodovi(objDS.Tables(0).Rows(i).Item("RMS_SIFRA"))
                objDS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = pArtikalBarkodovi.DajPrviBarKod_LINQ
                pArtikalBarkodovi.Dispose()
            End If
        Next

        objDS.AcceptChanges()
        ' The report's own tables are replaced by a copy of "RobnoTablica", taken before objDS is
        ' disposed.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(objDS.Tables("RobnoTablica").Copy)
        objDS.Dispose()
        ' Zero borders hide the cell lines around every listed text, price and barcode control.
        If bezCrta = True Then
            Me.XrLabel1.Borders = 0
            Me.XrLabel2.Borders = 0
            Me.XrLabel3.Borders = 0
            Me.XrLabel4.Borders = 0
            Me.XrLabel6.Borders = 0
            Me.lblTKM.Borders = 0
            Me.lblKM.Borders = 0
            Me.fldMPC.Borders = 0
            Me.lblBarCode.Borders = 0
            Me.picBarCode.Borders = 0
            Me.picCode128.Borders = 0
        End If
    End Sub

End Class
