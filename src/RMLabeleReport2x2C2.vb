' Builds the data for a label report from the CloudRM web service, either for a stored document
' given by RMZ_ID or for an item table DT passed in by the caller. The returned rows then go
' through fixed steps in order: price columns may be swapped, items missing from the reply are
' added from the warehouse price cache, rows are duplicated so that each label gets its own row,
' and empty barcodes are filled in. The finished table is copied into the report's dataset, and
' label borders can be removed.
Imports LineWin
Imports System.Data
Imports System.Linq
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Public Class RMLabeleReport2x2C2

    ''' <summary>
    ''' Every step after the service call works on ds.Tables(0). If the call fails or returns a
    ''' message, the constructor exits early and the report keeps its designer data.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, _
                   Optional ByVal DT As System.Data.DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal bezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal Popust As Decimal = 0, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ds As DataSet
        ds = New DataSet("Izvjestaji1")

        Dim service As LineWin.CloudRM.CloudRMClient
        service = New LineWin.CloudRM.CloudRMClient

        Dim ReturnMessage As String
        ReturnMessage = String.Empty

        ' The client signs in with the global auto-login credentials, and its address is resolved
        ' at run time from the CloudRM service name.
        service.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        service.ClientCredentials.UserName.Password = gAutoLoginPassword

        service.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try

                Dim pom1 As String = ""
                Dim encSort As String = ""

                ' encSort, filled by EncryptString, is put in front of the encrypted sort text,
                ' and the combined string goes to the service.
                pom1 = EncryptString(Sort, encSort)
                pom1 = encSort & pom1


                ds = service.PrintReports(gFirmaGUID, RMZ_ID, pom1, ReturnMessage)
                ' The channel is closed before the reply message is checked. After an exception,
                ' Abort is used instead, because Close can throw again on a faulted channel.
                service.Close()

                If Not String.IsNullOrEmpty(ReturnMessage) Then
                    WarningMessage(ReturnMessage)
                    Exit Sub
                End If
            Catch exGlobal As Exception
                service.Abort()
                GlobalServiceMessage("RMLabeleReport2x1I", exGlobal.ToString)
                Exit Sub
            End Try

        Else
            Try

                Dim DS1 As New DataSet("DS")
                Dim oDT As New DataTable

                ' The caller's table is copied because a DataTable can belong to only one DataSet,
                ' and renaming it would also change the caller's table.
                oDT = DT.Copy
                oDT.TableName = "DT"

                DS1.Tables.Add(oDT)
                ds = service.PrintReports_Labele(gFirmaGUID, DS1, Sklad, VS, ReturnMessage)

                service.Close()
                DS1.Dispose()

                If Not String.IsNullOrEmpty(ReturnMessage) Then
                    WarningMessage(ReturnMessage)
                    Exit Sub
                End If


            Catch exGlobal As Exception
                service.Abort()
                GlobalServiceMessage("RMLabeleReport2x1I", exGlobal.ToString)
                Exit Sub
            End Try
        End If

        Dim VRIJ_ID As Integer
        Select Case VS
            Case 2
                'pdVPC
            Case Else
                ' Unless VS is 2 or KaoMPC is set, the two price columns trade places in each row,
                ' so RMS_VPC holds what the service sent as RMS_MPC.
                If Not KaoMPC Then
                    'zamjena vpc i mpc čak i kad je na kraju obična kasa
                    For VRIJ_ID = 0 To ds.Tables(0).Rows.Count - 1
                        Dim PomVal As Decimal
                        PomVal = ds.Tables(0).Rows(VRIJ_ID).Item("RMS_VPC")
                        ds.Tables(0).Rows(VRIJ_ID).Item("RMS_VPC") = ds.Tables(0).Rows(VRIJ_ID).Item("RMS_MPC")
                        ds.Tables(0).Rows(VRIJ_ID).Item("RMS_MPC") = PomVal
                    Next
                    ' AcceptChanges commits the swapped values so the rows count as unchanged
                    ' again.
                    ds.AcceptChanges()

                    ' The MPC field is formatted with gZ decimals only in the swapped case.
                    Me.fldMPC.DataBindings.Item(0).FormatString = "{0:n" & gZ & "}"
                End If

        End Select
        If DT IsNot Nothing Then
            Dim rowFound As Boolean = False
            ' The keys are the warehouse and then the item code, in that order. Rows.Find searches
            ' the cache's primary key with them.
            Dim FindKeysSklC(1) As Object
            Dim oRow As DataRow
            For VRIJ_ID = 0 To DT.Rows.Count - 1
                rowFound = False
                For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                    ' Items already returned by the service are matched by code. Only unmatched
                    ' ones are built from the price cache.
                    If DT.Rows(VRIJ_ID).Item("SKC_SIFRA") = ds.Tables(0).Rows(i).Item("RMS_SIFRA") Then
                        rowFound = True
                        Exit For
                    End If
                Next
                If Not rowFound Then
                    FindKeysSklC(0) = Sklad
                    FindKeysSklC(1) = DT.Rows(VRIJ_ID).Item("SKC_SIFRA")
                    oRow = classCjenovnik.cacheSkladCijene.Rows.Find(FindKeysSklC)
                    Dim oArt As classArtikal = New classArtikal(DT.Rows(VRIJ_ID).Item("SKC_SIFRA"))
                    ' An item that is in neither the service reply nor the price cache gets no
                    ' label.
                    If Not IsNothing(oRow) Then

                        Dim ROW As DataRow
                        ROW = ds.Tables(0).NewRow

                        ROW("RMS_SIFRA") = oRow("SKC_SIFRA")
                        ROW("RMZ_DOK") = " "
                        ROW("ART_NAZIV") = oRow("ART_NAZIV")
                        ROW("RMZ_TKM") = " "
                        ROW("ART_JM") = oRow("ART_JM")
                        ' These rows are added after the swap has run, so in the swapped case
                        ' SKC_CIJENASA goes straight into RMS_VPC and SKC_CIJENABEZ into RMS_MPC,
                        ' matching the service rows.
                        ROW("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, oRow("SKC_CIJENASA"), oRow("SKC_CIJENABEZ"))
                        ROW("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, oRow("SKC_CIJENABEZ"), oRow("SKC_CIJENASA"))
                        ROW("ART_PAKOVANJE") = oArt.Pakovanje
                        ROW("RMS_UNESENIBARKOD") = ""
                        ROW("ART_NAZIV2") = oArt.Naziv2


                        ds.Tables(0).Rows.Add(ROW)
                    End If
                    oArt.Dispose()
                End If
            Next

        End If

        If isPaketi Then
            For VRIJ_ID = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_IZLAZ")) <> 0 Then
                    ' A package size of 0 is set to 1 so the division below cannot fail.
                    If ds.Tables(0).Rows(VRIJ_ID).Item("ART_PAKOVANJE") = 0 Then
                        ds.Tables(0).Rows(VRIJ_ID).Item("ART_PAKOVANJE") = 1
                    End If
                    ' The loop limit is fixed when the loop starts, so appended copies are never
                    ' revisited. Copies start at 2 because the row itself is the first label. For
                    ' example, 10 in plus 0 out with a package of 4 gives 2.5, rounded up to 3 labels.
                    For VP_ID As Integer = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ULAZ") + ds.Tables(0).Rows(VRIJ_ID).Item("RMS_IZLAZ")) / ds.Tables(0).Rows(VRIJ_ID).Item("ART_PAKOVANJE")))
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(VRIJ_ID))
                    Next
                End If
            Next
        End If

        ' Quantity copies are skipped when package copies were already made from service data.
        ' When DT is given, both kinds of copying can run.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For VRIJ_ID = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        'račun POS/VP 
                        If CInt(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV. A value of 3
                            ' adds 2 copies, giving 3 labels in all.
                            For k As Integer = 2 To CInt(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(VRIJ_ID))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ULAZ") + ds.Tables(0).Rows(VRIJ_ID).Item("RMS_IZLAZ") <> 0 Then
                            ' Otherwise the count is input plus output. For example, 5 in and 0
                            ' out gives 5 labels. CInt rounds a fractional sum.
                            For k As Integer = 2 To CInt(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_ULAZ") + ds.Tables(0).Rows(VRIJ_ID).Item("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(VRIJ_ID))
                            Next
                        End If

                    End If
                Next
            Else
                'samo one koliko imam unešeno stavki iz izgleda liste artikala
                For VRIJ_ID = 0 To ds.Tables(0).Rows.Count - 1
                    ' A service row that matches several DT rows gets copies for each of them.
                    ' Rows appended here lie beyond the loop limit, which is fixed at the start,
                    ' so they are not expanded again.
                    For k As Integer = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(VRIJ_ID).Item("RMS_SIFRA") = DT.Rows(k).Item("SKC_SIFRA") Then
                            ' A KOL of 1 or less adds no copies.
                            For i As Object = 2 To DT.Rows(k).Item("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(VRIJ_ID))
                            Next

                        End If
                    Next

                Next
            End If

        End If
        For VRIJ_ID = 0 To ds.Tables(0).Rows.Count - 1
            ' Copies made above are checked one by one. Each row without an entered barcode takes
            ' the first barcode found for its item.
            If NullToPrazno(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_UNESENIBARKOD")) = "" Then
                Dim oArtBar As classArtikalBarkodovi = New classArtikalBarkodovi(ds.Tables(0).Rows(VRIJ_ID).Item("RMS_SIFRA"))
                ds.Tables(0).Rows(VRIJ_ID).Item("RMS_UNESENIBARKOD") = oArtBar.DajPrviBarKod_LINQ
                oArtBar.Dispose()
            End If
        Next
        ds.AcceptChanges()

        Me.RmIzvjestaji1.Tables.Clear()
        ' A copy is added because the table still belongs to ds, and ds is disposed next.
        Me.RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)
        ds.Dispose()

        ' Without lines, every bordered label control is set to no borders.
        If bezCrta Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
