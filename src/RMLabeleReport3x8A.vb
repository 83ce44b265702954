' Builds the data for a label report with three-by-eight labels, one label per row, with the
' fields taken from rows returned by the CloudRM service. With no DataTable given, rows come from
' a document via PrintReports. With a DataTable, they come from the caller's items via
' PrintReports_Labele, and items the service did not return are added from the warehouse price
' cache. The rows then go through several steps in order: a VPC/MPC price swap, copying rows per
' package or per quantity, and filling in missing barcodes. Finally the RobnoTablica table is
' copied into the report's own dataset and the borders and formats are set.
Imports System.ServiceModel
Imports DevExpress.XtraPrinting

Public Class RMLabeleReport3x8A

    Sub New(ByVal RMZ_ID As Integer,
            ByVal VS As Byte,
            ByVal Sort As String,
            ByVal isKolicinske As Boolean,
            ByVal isPaketi As Boolean,
            Optional ByVal DT As DataTable = Nothing,
            Optional ByVal Sklad As Short = 0,
            Optional ByVal BezCrta As Boolean = False,
            Optional ByVal PozivIzPomDok As Boolean = False,
            Optional ByVal VD As Short = 0,
            Optional ByVal KaoMPC As Boolean = False)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim DS1 As New DataSet("Izvjestaji1")
        Dim CL1 As New CloudRM.CloudRMClient
        Dim ErrorMsg As String = String.Empty

        ' The service call uses the global auto-login user name and password, and the endpoint
        ' address is looked up under the CloudRM service name.
        DirectCast(CL1.ClientCredentials, Description.ClientCredentials).UserName.UserName = gAutoLoginKorisnik
        DirectCast(CL1.ClientCredentials, Description.ClientCredentials).UserName.Password = gAutoLoginPassword

        CL1.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            ' Ovaj dio ide preko servisa

            Try
                Dim xmlSaveString As String = ""
                Dim xmlSaveOverview As String = ""

                ' The Sort text is passed through EncryptString, and the second argument is placed
                ' in front of the result before it is sent as the report parameter.
                xmlSaveString = EncryptString(Sort, xmlSaveOverview)
                xmlSaveString = xmlSaveOverview + xmlSaveString

                ' If the service returns error text, a warning is shown and the constructor stops
                ' early, so no row processing below takes place.
                DS1 = CL1.PrintReports(gFirmaGUID, RMZ_ID, xmlSaveString, ErrorMsg)
                CL1.Close()
                If Not String.IsNullOrEmpty(ErrorMsg) Then
                    WarningMessage(ErrorMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' After an exception the client is aborted rather than closed, because a faulted
                ' WCF channel cannot close normally.
                CL1.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS As New DataSet("DS")
                Dim DT1 As New DataTable
                ' The service gets a copy named "DT", so the caller's table and its name stay
                ' unchanged.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DS.Tables.Add(DT1)
                DS1 = CL1.PrintReports_Labele(gFirmaGUID, DS, Sklad, VS, ErrorMsg)
                CL1.Close()
                DS.Dispose()
                If Not String.IsNullOrEmpty(ErrorMsg) Then
                    WarningMessage(ErrorMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                CL1.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

            ' Barcodes the user typed on the caller's rows are copied onto every service row with
            ' the same item code. Empty entries leave the service value as it is.
            If PozivIzPomDok Then
                For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                    For J As Integer = 0 To DT.Rows.Count - 1
                        If DS1.Tables(0).Rows(I)("RMS_SIFRA") = NullToPrazno(DT.Rows(J)("SKC_SIFRA")) Then
                            If NullToPrazno(DT.Rows(J)("UNESENIBARKOD")) <> "" Then
                                DS1.Tables(0).Rows(I)("RMS_UNESENIBARKOD") = DT.Rows(J)("UNESENIBARKOD")
                            End If
                        End If
                    Next
                Next
            End If
        End If

        ' VS 2 keeps the prices as returned. Any other VS, unless KaoMPC is set, swaps the two
        ' columns, so a row with VPC 10 and MPC 12.10 ends with VPC 12.10 and MPC 10. fldMPC then
        ' shows gZ decimals.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC = False Then
                    Dim vpcU_Masku As Decimal
                    ' izvrši izmjenu VPC i MPC cijene 
                    For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                        vpcU_Masku = CDec(DS1.Tables(0).Rows(I)("RMS_VPC"))
                        DS1.Tables(0).Rows(I)("RMS_VPC") = DS1.Tables(0).Rows(I)("RMS_MPC")
                        DS1.Tables(0).Rows(I)("RMS_MPC") = vpcU_Masku
                    Next
                    DS1.AcceptChanges()

                    Me.fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        ' Each caller item whose code is missing from the service result is looked up in the price
        ' cache by the key (Sklad, code). Items that are not in the cache either are left out
        ' without notice.
        If DT IsNot Nothing Then
            Dim POSTOJI As Boolean = False
            Dim KEY_SIF As Object() = New Object(1) {}
            Dim RED As DataRow = Nothing
            Dim RED_CJ As DataRow = Nothing
            For I As Integer = 0 To DT.Rows.Count - 1
                POSTOJI = False
                For J As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                    If DT.Rows(I)("SKC_SIFRA") = DS1.Tables(0).Rows(J)("RMS_SIFRA") Then
                        POSTOJI = True
                        Exit For
                    End If
                Next
                If POSTOJI = False Then
                    KEY_SIF(0) = Sklad
                    KEY_SIF(1) = DT.Rows(I)("SKC_SIFRA")
                    ' The cache key array has two elements, warehouse first and then item code, so
                    ' the cache table's primary key must have that order.
                    RED_CJ = classCjenovnik.cacheSkladCijene.Rows.Find(KEY_SIF)
                    If RED_CJ IsNot Nothing Then
                        RED = DS1.Tables(0).NewRow
                        RED("RMS_SIFRA") = RED_CJ("SKC_SIFRA")
                        RED("RMZ_DOK") = " "
                        RED("ART_NAZIV") = RED_CJ("ART_NAZIV")
                        RED("RMZ_TKM") = " "
                        RED("RMS_UNESENIBARKOD") = " "
                        RED("ART_PAKOVANJE") = 1
                        RED("ART_JM") = RED_CJ("ART_JM")

                        ' These rows are added after the swap, so their prices are placed the
                        ' same way the swap places them.
                        RED("RMS_VPC") = If(VS <> 2 AndAlso Not KaoMPC, RED_CJ("SKC_CIJENASA"), RED_CJ("SKC_CIJENABEZ"))
                        RED("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, RED_CJ("SKC_CIJENABEZ"), RED_CJ("SKC_CIJENASA"))
                        DS1.Tables(0).Rows.Add(RED)
                    End If
                End If
            Next
        End If

        If isPaketi Then
            For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                ' Only rows whose entry plus exit quantity is non-zero get package copies. A VB
                ' For loop evaluates its upper bound once, so rows appended by ImportRow are not
                ' expanded again in the same pass.
                If NullToNula(DS1.Tables(0).Rows(I)("RMS_ULAZ")) + NullToNula(DS1.Tables(0).Rows(I)("RMS_IZLAZ")) <> 0D Then
                    If DS1.Tables(0).Rows(I)("ART_PAKOVANJE") = 0D Then
                        DS1.Tables(0).Rows(I)("ART_PAKOVANJE") = 1
                    End If
                    ' The original row counts as the first label. For example, with quantity 25
                    ' and packaging 6, 25/6 rounds up to 5, giving the row plus 4 copies. Zero
                    ' packaging is set to 1 first to avoid dividing by zero.
                    Dim COUNTER As Integer = CInt(Math.Ceiling(CInt(DS1.Tables(0).Rows(I)("RMS_ULAZ") + DS1.Tables(0).Rows(I)("RMS_IZLAZ")) / DS1.Tables(0).Rows(I)("ART_PAKOVANJE")))
                    For J As Integer = 2 To COUNTER
                        DS1.Tables(0).ImportRow(DS1.Tables(0).Rows(I))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                    ' Ulaz=U     33
                    ' Izlaz=I    34
                    ' Progres     37
                    ' OrTrans    39
                    ' FakV       42
                    ' Narudzbenica   58
                    ' PratDok        66
                    ' IzdanjeMat     70
                    ' Serbianje   72

                    If VD = 72 Then
                        ' For document type 72 the number of labels comes from RMS_ZAVISNI_NIV. A
                        ' value of 3 adds two copies, and zero or less adds none.
                        If CInt(DS1.Tables(0).Rows(I)("RMS_ZAVISNI_NIV")) > 0 Then
                            For J = 2 To CInt(DS1.Tables(0).Rows(I)("RMS_ZAVISNI_NIV"))
                                DS1.Tables(0).ImportRow(DS1.Tables(0).Rows(I))
                            Next
                        End If
                    Else
                        ' Otherwise the label count is entry plus exit quantity. For example,
                        ' entry 4 and exit 0 gives the row plus 3 copies.
                        If DS1.Tables(0).Rows(I)("RMS_ULAZ") + DS1.Tables(0).Rows(I)("RMS_IZLAZ") <> 0D Then
                            For J As Integer = 2 To DS1.Tables(0).Rows(I)("RMS_ULAZ") + DS1.Tables(0).Rows(I)("RMS_IZLAZ")
                                DS1.Tables(0).ImportRow(DS1.Tables(0).Rows(I))
                            Next
                        End If
                    End If
                Next
            Else
                ' With a caller table, each KOL on a matching item adds KOL minus 1 copies of the
                ' row. For example, KOL 3 gives three labels in all.
                For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
                    For J As Integer = 0 To DT.Rows.Count - 1
                        If DS1.Tables(0).Rows(I)("RMS_SIFRA") = DT.Rows(J)("SKC_SIFRA") Then
                            For K As Object = 2 To DT.Rows(J)("KOL")
                                DS1.Tables(0).ImportRow(DS1.Tables(0).Rows(I))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        ' This runs after all copying, so copied rows with an empty barcode also get the item's
        ' first barcode from classArtikalBarkodovi.
        For I As Integer = 0 To DS1.Tables(0).Rows.Count - 1
            If NullToPrazno(DS1.Tables(0).Rows(I)("RMS_UNESENIBARKOD")) = "" Then
                Dim BK As New classArtikalBarkodovi(DS1.Tables(0).Rows(I)("RMS_SIFRA"))
                DS1.Tables(0).Rows(I)("RMS_UNESENIBARKOD") = BK.DajPrviBarKod_LINQ
                BK.Dispose()
            End If
        Next

        ' The earlier steps edit Tables(0), but only the table named RobnoTablica is copied into
        ' the report. The edits therefore show only when those two are the same table.
        DS1.AcceptChanges()
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(DS1.Tables("RobnoTablica").Copy)
        DS1.Dispose()

        ' The currency label shows the firm's domestic currency, and packaging is shown as a whole
        ' number.
        Me.lblKM.Text = GetFirma().DomVal
        Me.fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' With BezCrta, borders are removed from the listed label controls. Controls not listed
        ' keep their designer borders.
        If BezCrta = True Then
            Me.XrLabel1.Borders = Borders.None
            Me.XrLabel2.Borders = Borders.None
            Me.XrLabel3.Borders = Borders.None
            Me.lblJM.Borders = Borders.None
            Me.lblTKM.Borders = Borders.None
            Me.lblKM.Borders = Borders.None
            Me.fldMPC.Borders = Borders.None
            Me.fldPakovanje.Borders = Borders.None
            Me.XrLabel5.Borders = Borders.None
            Me.XrBarCode1.Borders = Borders.None
            Me.fldProizv.Borders = Borders.None
            Me.fldGrupa.Borders = Borders.None
        End If

    End Sub


End Class
