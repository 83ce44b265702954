' Builds the data for a 4x8 label sheet. It loads item rows from the CloudRM service, either by
' document id and sort order or from a caller-supplied item table for a given warehouse. It then
' sets the price captions and may swap the two price columns, fills in items the service did not
' return from the warehouse price cache, and repeats rows so that each label prints the right
' number of times. Finally it copies the "RobnoTablica" table into the report's own dataset and
' can clear the field borders.
Imports DevExpress.XtraReports.UI
Public Class RMLabeleReport4x8
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()
        Dim Izvjestaj1 As New DataSet("Izvjestaji1")
        Dim oCloudRM = New CloudRM.CloudRMClient
        Dim strError As String = String.Empty
        ' The service call authenticates with the auto-login user, and the endpoint address comes
        ' from the configured CloudRM URI rather than from the client config.
        oCloudRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik : oCloudRM.ClientCredentials.UserName.Password = gAutoLoginPassword : oCloudRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))
        If DT Is Nothing Then
            Try
                Dim sortDecripted As String = "" : Dim clientGUID As String = ""
                ' The sort text goes through EncryptString, and the service receives it prefixed
                ' by clientGUID.
                sortDecripted = EncryptString(Sort, clientGUID)
                sortDecripted = clientGUID & sortDecripted
                Izvjestaj1 = oCloudRM.PrintReports(gFirmaGUID, RMZ_ID, sortDecripted, strError)
                ' On success the channel is closed normally. The Catch uses Abort instead, because
                ' closing a channel that threw can throw again.
                oCloudRM.Close()
                ' In this single-line If, both the warning and Exit Sub run only when the service
                ' reported an error, so the report is then left without data.
                If Not String.IsNullOrEmpty(strError) Then WarningMessage(strError) : Exit Sub
            Catch ex As Exception
                oCloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport2x6", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim _tmpDS As New DataSet("DS")
                Dim _tmpDT As New DataTable
                ' A copy is sent so the caller's table keeps its name and rows, and because a
                ' DataTable can belong to only one DataSet.
                _tmpDT = DT.Copy
                _tmpDT.TableName = "DT" : _tmpDS.Tables.Add(_tmpDT)
                Izvjestaj1 = oCloudRM.PrintReports_Labele(gFirmaGUID, _tmpDS, Sklad, VS, strError)
                oCloudRM.Close() : _tmpDS.Dispose()
                If Not String.IsNullOrEmpty(strError) Then WarningMessage(strError) : Exit Sub
            Catch ex As Exception
                oCloudRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        lblVPC.Text = GetFirma.DomVal + " VPC"
        lblKM.Text = GetFirma.DomVal + " MPC"

        ' VS 2 keeps the service's column order and only sets the VPC decimals. Any other VS swaps
        ' the columns unless KaoMPC is set, and with KaoMPC nothing changes here.
        Select Case VS
            Case 2
                fldVPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
            Case Else
                If Not KaoMPC Then
                    ' Swaps RMS_VPC and RMS_MPC in each row, so fldVPC shows the retail price with
                    ' two decimals and fldMPC the wholesale one. The captions are swapped to
                    ' match.
                    For i As Integer = 0 To Izvjestaj1.Tables(0).Rows.Count - 1
                        Dim izmjena As Decimal = Izvjestaj1.Tables(0).Rows(i).Item("RMS_VPC")
                        Izvjestaj1.Tables(0).Rows(i).Item("RMS_VPC") = Izvjestaj1.Tables(0).Rows(i).Item("RMS_MPC")
                        Izvjestaj1.Tables(0).Rows(i).Item("RMS_MPC") = izmjena
                    Next
                    Izvjestaj1.AcceptChanges()

                    fldVPC.DataBindings(0).FormatString = "{0:n2}"
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                    lblVPC.Text = GetFirma.DomVal + " MPC"
                    lblKM.Text = GetFirma.DomVal + " VPC"
                End If
        End Select

        If Not DT Is Nothing Then
            Dim _skip As Boolean = False
            Dim row As DataRow, cache_skc As DataRow
            Dim key(1) As Object
            ' Items whose code the service already returned are skipped. Others are looked up by
            ' (Sklad, SKC_SIFRA), and items missing from the cache get no label.
            For i As Integer = 0 To DT.Rows.Count - 1
                _skip = False
                For z As Integer = 0 To Izvjestaj1.Tables(0).Rows.Count - 1
                    ' A linear scan over the service rows for each input item, comparing SKC_SIFRA
                    ' with RMS_SIFRA.
                    If DT.Rows(i).Item("SKC_SIFRA") = Izvjestaj1.Tables(0).Rows(z)("RMS_SIFRA") Then
                        _skip = True : Exit For
                    End If
                Next
                If Not _skip Then
                    key(0) = Sklad : key(1) = DT.Rows(i)("SKC_SIFRA")
                    cache_skc = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    If Not cache_skc Is Nothing Then
                        ' These rows are added after the price swap, so their prices are placed
                        ' in the same swapped order here.
                        row = Izvjestaj1.Tables(0).NewRow
                        row("RMS_SIFRA") = cache_skc("SKC_SIFRA")
                        row("RMZ_DOK") = " "
                        row("ART_NAZIV") = cache_skc("ART_NAZIV")
                        row("RMZ_TKM") = " "
                        row("RMS_UNESENIBARKOD") = " "
                        row("ART_PAKOVANJE") = 1
                        row("ART_JM") = cache_skc("ART_JM")
                        row("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, cache_skc("SKC_CIJENASA"), cache_skc("SKC_CIJENABEZ"))
                        row("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, cache_skc("SKC_CIJENABEZ"), cache_skc("SKC_CIJENASA"))
                        Izvjestaj1.Tables(0).Rows.Add(row)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For i As Integer = 0 To Izvjestaj1.Tables(0).Rows.Count - 1
                ' Rows whose RMS_ULAZ plus RMS_IZLAZ comes to zero get no extra copies. A package
                ' size of zero is set to 1 first so the division below can't fail.
                If NullToNula(Izvjestaj1.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(Izvjestaj1.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If Izvjestaj1.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then Izvjestaj1.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' The label count is the quantity over the package size, rounded up. For
                    ' example, 10 / 4 = 2.5 gives 3 labels, meaning the row plus two copies.
                    Dim x As Integer = CInt(Math.Ceiling(CInt(Izvjestaj1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaj1.Tables(0).Rows(i)("RMS_IZLAZ")) / Izvjestaj1.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    ' The VB For bound is read once, so copies appended by ImportRow lie beyond it
                    ' and are never copied again.
                    For p As Integer = 2 To x
                        Izvjestaj1.Tables(0).ImportRow(Izvjestaj1.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' kolicinske
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i As Integer = 0 To Izvjestaj1.Tables(0).Rows.Count - 1
                    ' For VD 72 the copy count comes from RMS_ZAVISNI_NIV. Otherwise it is the
                    ' row's quantity, so a quantity of 3 gives the original row plus two copies. A
                    ' count of 1 or less adds nothing.
                    If VD = 72 Then
                        If CInt(Izvjestaj1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For p As Integer = 2 To CInt(Izvjestaj1.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                                Izvjestaj1.Tables(0).ImportRow(Izvjestaj1.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If Izvjestaj1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaj1.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            For p As Integer = 2 To CInt(Izvjestaj1.Tables(0).Rows(i)("RMS_ULAZ") + Izvjestaj1.Tables(0).Rows(i)("RMS_IZLAZ"))
                                Izvjestaj1.Tables(0).ImportRow(Izvjestaj1.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i As Integer = 0 To Izvjestaj1.Tables(0).Rows.Count - 1
                    For z As Integer = 0 To DT.Rows.Count - 1
                        ' Each caller row with a matching code adds KOL minus one copies, so a
                        ' code listed twice in DT is copied for both entries.
                        If Izvjestaj1.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(z)("SKC_SIFRA") Then
                            For y As Integer = 2 To DT.Rows(z)("KOL")
                                Izvjestaj1.Tables(0).ImportRow(Izvjestaj1.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        Izvjestaj1.AcceptChanges()

        ' Only the "RobnoTablica" table is copied into the report dataset, replacing any tables it
        ' held. The service result is disposed afterwards.
        Me.RmIzvjestaji1.Tables.Clear() : Me.RmIzvjestaji1.Tables.Add(Izvjestaj1.Tables("RobnoTablica").Copy) : Izvjestaj1.Dispose()

        ' Package counts print without decimals.
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the borders from the listed labels and fields.
        If BezCrta Then
            Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.lblJM.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldVPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldkatBr.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldProizv.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.fldGrupa.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub
End Class
