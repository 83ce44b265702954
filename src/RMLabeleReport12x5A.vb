' Builds the data for a sheet of price labels. It fetches item rows from the CloudRM service,
' either for a whole document or for a supplied item list, then fills each row's barcode, adjusts
' the price column and adds items missing from the service result using the price cache. Finally
' it duplicates rows so that each row prints as one label. The steps change the first table of the
' returned DataSet in place, and a copy of its RobnoTablica table becomes the report's data
' source. A service message or exception ends the constructor early, before any data is bound to
' the report.
Imports LineWin
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Public Class RMLabeleReport12x5A

    ''' <summary>
    ''' With DT Nothing the items come from document RMZ_ID. Otherwise they come from the item list
    ''' in DT, matched by SKC_SIFRA and KOL.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        MyBase.New()
        InitializeComponent()
        Dim i, poz As Integer
        Dim ds As New DataSet("Izvjestaji1")
        Dim WS As New LineWin.CloudRM.CloudRMClient
        Dim dsParam As DataSet
        Dim strMessage As String = String.Empty
        Dim NewRow, rr As DataRow
        ' The service call uses the global auto-login credentials and an endpoint address resolved
        ' by Get_BL_Service_URI.
        WS.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = gAutoLoginPassword
        WS.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim sndData, TempKey As String
                sndData = ""
                TempKey = ""
                ' Sort is sent encrypted, with TempKey, as set by EncryptString, placed in front
                ' of the encrypted text so the service receives both in one string.
                sndData = EncryptString(Sort, TempKey)
                sndData = TempKey & sndData
                ds = WS.PrintReports(gFirmaGUID, RMZ_ID, sndData, strMessage)
                WS.Close()
                ' A non-empty strMessage is the service's way of reporting a problem, so the user
                ' is warned and no labels are built.
                If Not String.IsNullOrEmpty(strMessage) Then
                    WarningMessage(strMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                ' After an exception the channel is aborted rather than closed, since Close can
                ' itself throw on a faulted channel.
                WS.Abort()
                Exit Sub
            End Try
        Else
            Try
                dsParam = New DataSet("DS")
                Dim dtKopija As New DataTable
                ' The service receives a copy named "DT" inside a DataSet named "DS", so the
                ' caller's table keeps its name and is not attached to another DataSet.
                dtKopija = DT.Copy
                dtKopija.TableName = "DT"
                dsParam.Tables.Add(dtKopija)
                ds = WS.PrintReports_Labele(gFirmaGUID, dsParam, Sklad, VS, strMessage)
                WS.Close()
                dsParam.Dispose()
                If Not String.IsNullOrEmpty(strMessage) Then
                    WarningMessage(strMessage)
                    Exit Sub
                End If
            Catch ex As Exception
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                WS.Abort()
                If dsParam IsNot Nothing Then dsParam.Dispose()
                Exit Sub
            End Try
        End If
        If PozivIzPomDok Then
            ''Ovaj dio koda ima za cilj da unesu barkodove kao vec uneseni koji su u DT
            For i = 0 To ds.Tables(0).Rows.Count - 1
                For poz = 0 To DT.Rows.Count - 1
                    ' Only the first DT row with a matching code supplies the barcode, because of
                    ' the Exit For.
                    If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(poz)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(poz)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To ds.Tables(0).Rows.Count - 1
                ' Each item gets its first barcode from classArtikalBarkodovi. If that lookup
                ' fails, the error text is shown in lblKM and construction stops.
                Dim obj As New classArtikalBarkodovi(ds.Tables(0).Rows(i).Item("RMS_SIFRA"))
                Try
                    ds.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = obj.DajPrviBarKod_LINQ
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    obj.Dispose()
                    Exit Sub
                End Try
                obj.Dispose()
            Next
        End If
        ' Accepting changes here leaves the table's rows marked unchanged before the copies below
        ' are imported.
        ds.AcceptChanges()
        If VS <> 2 Then
            ' Unless VS is 2 or KaoMPC is set, the label's MPC field shows the VPC price,
            ' formatted with gZ decimals.
            If KaoMPC = False Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    ds.Tables(0).Rows(i).Item("RMS_MPC") = ds.Tables(0).Rows(i).Item("RMS_VPC")
                Next
                ds.AcceptChanges()
                Me.fldMPC.DataBindings.Item(0).FormatString = "{0:n" & CStr(gZ) & "}"
            End If
        End If

        Dim imaArtikal As Boolean = False
        If Not DT Is Nothing Then
            ' The two-value key matches a two-column primary key on cacheSkladCijene, warehouse
            ' then item code.
            Dim arrAtributes(1) As Object
            For i = 0 To DT.Rows.Count - 1
                imaArtikal = False
                For poz = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = ds.Tables(0).Rows(poz)("RMS_SIFRA") Then
                        imaArtikal = True
                        Exit For
                    End If
                Next
                ' DT items the service did not return are added from the price cache for warehouse
                ' Sklad, with blank text fields and packaging 1. Items missing from the cache get
                ' no label.
                If imaArtikal = False Then 'Dodaj artikal ako nema u dt
                    arrAtributes(0) = Sklad
                    arrAtributes(1) = DT.Rows(i).Item("SKC_SIFRA")
                    rr = classCjenovnik.cacheSkladCijene.Rows.Find(arrAtributes)
                    If Not rr Is Nothing Then
                        NewRow = ds.Tables(0).NewRow
                        NewRow.Item("RMS_SIFRA") = rr("SKC_SIFRA")
                        NewRow.Item("RMZ_DOK") = " "
                        NewRow.Item("ART_NAZIV") = rr("ART_NAZIV")
                        NewRow.Item("RMZ_TKM") = " "
                        NewRow.Item("RMS_UNESENIBARKOD") = " "
                        NewRow.Item("ART_PAKOVANJE") = 1
                        NewRow.Item("ART_JM") = rr("ART_JM")
                        NewRow.Item("RMS_VPC") = rr("SKC_CIJENABEZ")
                        ' Same price choice as the loop above: the price without tax goes into
                        ' RMS_MPC unless VS is 2 or KaoMPC is set.
                        NewRow.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, rr("SKC_CIJENABEZ"), rr("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(NewRow)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    If ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    End If
                    ' One label per started package. For example, ULAZ 10, IZLAZ 0 and packaging 4
                    ' give Ceiling(10/4) = 3, so poz runs 2 to 3 and two copies join the original.
                    ' The loop's end is fixed when it starts, so appended copies are not expanded
                    ' again.
                    For poz = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' In document mode with packages, the package copies replace quantity copies. With a DT
        ' list, quantity copies are still added after any package copies.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        'Ako se radi o rekalkulaciji i izmjeni cijena onda se gleda RMS_ZAVISNI_NIV
                        If CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            ' For example, RMS_ZAVISNI_NIV 4 adds three copies, giving four
                            ' labels. A value of 1 adds none.
                            For poz = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            ' One label per unit of ULAZ plus IZLAZ. For example, a sum of 5 adds
                            ' four copies.
                            For poz = 2 To CInt(ds.Tables(0).Rows(i).Item("RMS_ULAZ") + ds.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    For poz = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(poz)("SKC_SIFRA") Then
                            ' KOL gives the label count. KOL 3 adds two copies, and KOL 1 or less
                            ' adds none. There is no Exit For here, so each matching DT row adds
                            ' its own copies.
                            For nn = 2 To DT.Rows(poz)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        ds.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' A copy is bound so the report keeps its data after ds is disposed on the next line.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        Call ds.Dispose()
        lblKM.Text = GetFirma.DomVal
        ' Packaging always prints as a whole number.
        Me.fldPakovanje.DataBindings.Item(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from the label's text fields and prices.
        If BezCrta Then
            Me.XrLabel1.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.XrLabel2.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.XrLabel3.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.lblJM.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.lblTKM.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.lblKM.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.fldMPC.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
            Me.fldPakovanje.Borders = ((DevExpress.XtraPrinting.BorderSide.None))
        End If

    End Sub

End Class
