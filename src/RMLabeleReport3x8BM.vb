' Builds the data for a label report and changes the report's layout to match. Label rows come
' from the CloudRM service in one of two ways: by document ID when no table is passed, or from a
' copy of the caller's table. Each row then gets a barcode, prices are adjusted, and rows missing
' from the service result are added from the cached price list. Rows are then copied once per
' package or per quantity so that each copy prints its own label. The finished table is copied
' into RmIzvjestaji1, and the label borders are removed when BezCrta is set.
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM
Imports System.ServiceModel
Public Class RMLabeleReport3x8BM
    Public Sub New(RMZ_ID As Integer, VS As Short, Sort As String, isKolicinske As Boolean, isPaketi As Boolean, Optional DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False,
                   Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False)

        InitializeComponent()

        Dim I, J, K As Int32

        Dim dsPomocna As New DataSet("Izvjestaji1")
        ' One client serves both request paths. It is closed after a successful call and aborted
        ' on an exception, so it is never reused.
        Dim CRM As New CloudRMClient

        Dim Poruka As String = String.Empty
        CRM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik 'vlasnik ove firme u CloudRM
        CRM.ClientCredentials.UserName.Password = gAutoLoginPassword
        CRM.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

        If DT Is Nothing Then
            Try
                Dim HashBojanke As String = ""
                Dim Bojanka As String = ""
                ' The request key is the output of EncryptString on Sort, with Bojanka placed in
                ' front of it.
                HashBojanke = EncryptString(Sort, Bojanka)
                HashBojanke = Bojanka & HashBojanke

                dsPomocna = CRM.PrintReports(gFirmaGUID, RMZ_ID, HashBojanke, Poruka)
                CRM.Close()
                ' A non-empty Poruka from the service stops construction after the warning,
                ' leaving the report with no data loaded.
                If Not String.IsNullOrEmpty(Poruka) Then
                    WarningMessage(Poruka)
                    Exit Sub
                End If
            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x9", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DataSetPomocni As New DataSet("DS")
                Dim DT1 As New DataTable
                ' The caller's table is copied and renamed "DT" so that the service receives it
                ' under a fixed name and the caller's own table is never placed in this dataset.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DataSetPomocni.Tables.Add(DT1)

                dsPomocna = CRM.PrintReports_Labele(gFirmaGUID, DataSetPomocni, Sklad, VS, Poruka)
                CRM.Close()

                DataSetPomocni.Dispose()
                If Not String.IsNullOrEmpty(Poruka) Then
                    WarningMessage(Poruka)
                    Exit Sub
                End If
            Catch ex As Exception
                CRM.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If
        ' When called from an auxiliary document, each row takes the entered barcode from the
        ' first DT row with the same code. Otherwise each row gets its first barcode from
        ' classArtikalBarkodovi.
        If PozivIzPomDok = True Then
            For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                For J = 0 To DT.Rows.Count - 1
                    If dsPomocna.Tables(0).Rows(I)("RMS_SIFRA") = DT.Rows(J)("SKC_SIFRA") Then
                        dsPomocna.Tables(0).Rows(I)("RMS_UNESENIBARKOD") = DT.Rows(J)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                Dim ArtBark As New classArtikalBarkodovi(CStr(dsPomocna.Tables(0).Rows(I)("RMS_SIFRA")))
                Try
                    dsPomocna.Tables(0).Rows(I)("RMS_UNESENIBARKOD") = ArtBark.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    ' A barcode failure shows the message in lblKM and stops, so no further rows
                    ' are filled.
                    lblKM.Text = ex.Message
                    ArtBark.Dispose()
                    Exit Sub
                End Try
                ArtBark.Dispose()
            Next
        End If

        dsPomocna.AcceptChanges()

        ' VS = 2 keeps the service prices. Any other VS without KaoMPC prints the VPC value in the
        ' MPC field.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC = False Then
                    For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                        dsPomocna.Tables(0).Rows(I)("RMS_MPC") = dsPomocna.Tables(0).Rows(I)("RMS_VPC")
                    Next
                    dsPomocna.AcceptChanges()
                    ' gZ sets the number of decimals. For example, gZ = 2 gives "{0:n2}".
                    fldMPC.DataBindings(0).FormatString = "{0:n" & CInt(gZ) & "}"
                End If
        End Select

        If Not DT Is Nothing Then               'Ukoliko se prave labele za mpc i ako se u ponudi, uzorkovnici nalazi neki artikl koje nikad nije napravljen, treba dodati taj artikl
            Dim Php As Boolean = False
            Dim dr As DataRow
            Dim par(1) As Object
            Dim r As DataRow
            For I = 0 To DT.Rows.Count - 1
                Php = False
                For J = 0 To dsPomocna.Tables(0).Rows.Count - 1
                    If DT.Rows(I)("SKC_SIFRA") = dsPomocna.Tables(0).Rows(J)("RMS_SIFRA") Then
                        Php = True
                        Exit For
                    End If
                Next
                If Php = False Then
                    par(0) = Sklad : par(1) = DT.Rows(I)("SKC_SIFRA")
                    ' Find looks up the primary key in the order (Sklad, code), so the cached
                    ' table's key must have these two columns in this order.
                    r = classCjenovnik.cacheSkladCijene.Rows.Find(par)
                    If Not r Is Nothing Then
                        dr = dsPomocna.Tables(0).NewRow
                        dr("RMS_SIFRA") = r("SKC_SIFRA")
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = r("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = " "
                        dr("ART_PAKOVANJE") = 1
                        dr("ART_JM") = r("ART_JM")
                        dr("RMS_VPC") = r("SKC_CIJENABEZ")
                        ' The price rule matches the one above: the SKC_CIJENABEZ price unless VS
                        ' = 2 or KaoMPC, in which case SKC_CIJENASA.
                        dr("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, r("SKC_CIJENABEZ"), r("SKC_CIJENASA"))

                        dsPomocna.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If

        If isPaketi = True Then
            For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                If NullToNula(dsPomocna.Tables(0).Rows(I)("RMS_ULAZ")) + NullToNula(dsPomocna.Tables(0).Rows(I)("RMS_IZLAZ")) <> 0D Then
                    ' A package size of 0 becomes 1 so that the division below always has a
                    ' non-zero divisor.
                    If dsPomocna.Tables(0).Rows(I)("ART_PAKOVANJE") = 0D Then
                        dsPomocna.Tables(0).Rows(I)("ART_PAKOVANJE") = 1
                    End If

                    ' Label count is (RMS_ULAZ + RMS_IZLAZ) / ART_PAKOVANJE, rounded up. For
                    ' example, 24 units in packages of 6 gives 4 labels: the original row plus 3
                    ' copies. A result of 1 or less adds no copies.
                    For J = 2 To CInt(Math.Ceiling((CInt(dsPomocna.Tables(0).Rows(I)("RMS_ULAZ") + dsPomocna.Tables(0).Rows(I)("RMS_IZLAZ"))) / dsPomocna.Tables(0).Rows(I)("ART_PAKOVANJE")))
                        ' ImportRow appends to the end of the table, but the For bound was read
                        ' once at the start of the loop, so the copies are never expanded again.
                        dsPomocna.Tables(0).ImportRow(dsPomocna.Tables(0).Rows(I))
                    Next
                End If
            Next
        End If

        ' Quantity copies are skipped when package copies were already made from service data, so
        ' labels are not multiplied twice.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                    ' For VD = 72 the copy count comes from RMS_ZAVISNI_NIV instead of the
                    ' quantities. For example, a value of 3 gives the original row plus 2 copies.
                    If VD = 72 Then
                        If CInt(dsPomocna.Tables(0).Rows(I)("RMS_ZAVISNI_NIV")) > 0 Then
                            For J = 2 To CInt(dsPomocna.Tables(0).Rows(I)("RMS_ZAVISNI_NIV"))
                                dsPomocna.Tables(0).ImportRow(dsPomocna.Tables(0).Rows(I))
                            Next
                        End If
                    Else
                        If dsPomocna.Tables(0).Rows(I)("RMS_ULAZ") + dsPomocna.Tables(0).Rows(I)("RMS_IZLAZ") <> 0D Then
                            ' For example, RMS_ULAZ 5 and RMS_IZLAZ 0 give 5 labels: the row plus
                            ' 4 copies.
                            For J = 2 To CInt(dsPomocna.Tables(0).Rows(I)("RMS_ULAZ") + dsPomocna.Tables(0).Rows(I)("RMS_IZLAZ"))
                                dsPomocna.Tables(0).ImportRow(dsPomocna.Tables(0).Rows(I))
                            Next
                        End If
                    End If
                Next
            Else
                For I = 0 To dsPomocna.Tables(0).Rows.Count - 1
                    For J = 0 To DT.Rows.Count - 1
                        If dsPomocna.Tables(0).Rows(I)("RMS_SIFRA") = DT.Rows(J)("SKC_SIFRA") Then
                            ' KOL from the caller sets the count. A KOL of 1 or less adds no
                            ' copies. A row with several matching DT rows gets copies for each
                            ' match.
                            For K = 2 To CInt(DT.Rows(J)("KOL"))
                                dsPomocna.Tables(0).ImportRow(dsPomocna.Tables(0).Rows(I))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        dsPomocna.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' The report is bound to a copy of the "RobnoTablica" table, so the working dataset can be
        ' disposed next.
        RmIzvjestaji1.Tables.Add(dsPomocna.Tables("RobnoTablica").Copy)

        dsPomocna.Dispose()

        Me.lblKM.Text = GetFirma().DomVal
        fldPakovanje.DataBindings(0).FormatString = "{0:n0}"

        ' BezCrta removes the border from each label control so the labels print without lines.
        If BezCrta = True Then
            XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldNaziv.Borders = DevExpress.XtraPrinting.BorderSide.None
            XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblTKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblKM.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldBarCode.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldMPC.Borders = DevExpress.XtraPrinting.BorderSide.None
            fldPakovanje.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

End Class
