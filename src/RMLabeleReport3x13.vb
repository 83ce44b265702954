' Builds the data for a 3x13 label sheet in the constructor. Label rows come from the cloud RM
' service, either for a document (RMZ_ID plus an encrypted sort string) or for a price list passed
' in DT. Each row then gets a barcode, and unless VS is 2 or KaoMPC is set, its retail price is
' replaced by the wholesale price. Price-list codes the service skipped are added from the price
' cache, and rows are repeated so one label prints per package or per unit. All of this happens
' before the result is copied into RmIzvjestaji1. Any early Exit Sub leaves RmIzvjestaji1 as the
' designer built it.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class RMLabeleReport3x13

    ''' <summary>
    ''' VS 2 keeps RMS_MPC as returned, and VD 72 takes label counts from RMS_ZAVISNI_NIV instead of
    ''' the moved quantity.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Int16, ByVal Sort As String,
               ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean,
               Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0,
               Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Int16 = 0,
               Optional ByVal KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Dim ReportData As New DataSet("Izvjestaji1")
        'Spoji sa serverom
        Dim cloudSifraLicence As String = String.Empty
        ' One client serves both branches. It is closed after a successful call and aborted in the
        ' Catch blocks, so a faulted channel is not closed normally.
        Dim cloudServis = New CloudRMServisi.CloudRMServisiClient
        cloudServis.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
        cloudServis.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
        cloudServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(modPomocneFunkcije.Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try
                Dim SortString As String = ""
                Dim sEncrypt As String = ""
                ' The value left in sEncrypt after EncryptString is put in front of the encrypted
                ' sort text before it is sent.
                SortString = EncryptString(Sort, sEncrypt)
                SortString = sEncrypt & SortString
                ReportData = cloudServis.PrintLabele(gFirmaGUID, RMZ_ID, SortString, cloudSifraLicence)
                cloudServis.Close()

                ' A non-empty cloudSifraLicence after the call means the service refused the
                ' request; the message is shown and no report data is loaded.
                If Not String.IsNullOrEmpty(cloudSifraLicence) Then
                    WarningMessage(cloudSifraLicence)
                    Exit Sub
                End If

            Catch ex As Exception
                cloudServis.Abort()
                GlobalServiceMessage("RMLabeleReport3x13", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS As New DataSet("DS")
                Dim dtReport As New DataTable
                ' The caller's table is copied so that renaming it and adding it to DS leaves the
                ' original untouched.
                dtReport = DT.Copy
                dtReport.TableName = "DT"
                DS.Tables.Add(dtReport)
                ReportData = cloudServis.PrintLabele_Cjenovnik(gFirmaGUID, DS, Sklad, VS, cloudSifraLicence)
                cloudServis.Close()
                DS.Dispose()
                If Not String.IsNullOrEmpty(cloudSifraLicence) Then
                    WarningMessage(cloudSifraLicence)
                    Exit Sub
                End If
            Catch ex As Exception
                cloudServis.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim i As Integer, j As Integer

        ' From a helper document, the barcode comes from the first DT row with the same code; rows
        ' with no match keep the service value.
        If PozivIzPomDok Then
            For i = 0 To ReportData.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If ReportData.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        ReportData.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To ReportData.Tables(0).Rows.Count - 1
                Dim Bk As New classArtikalBarkodovi(ReportData.Tables(0).Rows(i)("RMS_SIFRA"))

                ' Any lookup failure puts its message into lblKM and stops building the report.
                Try
                    ReportData.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = Bk.DajPrviBarKod_LINQ
                Catch ex As Exception
                    lblKM.Text = ex.Message
                    Bk.Dispose()
                    Exit Sub
                End Try

                Bk.Dispose()

            Next
        End If

        ReportData.AcceptChanges()

        Select Case VS
            Case 2

            Case Else
                ' For example, with gZ = 2 the price field uses "{0:n2}", so the wholesale price
                ' is shown with two decimals.
                If Not KaoMPC Then
                    For i = 0 To ReportData.Tables(0).Rows.Count - 1
                        ReportData.Tables(0).Rows(i)("RMS_MPC") = ReportData.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    ReportData.AcceptChanges()
                    fldMPC.DataBindings(0).FormatString = "{0:n" & gZ & "}"
                End If
        End Select

        ' Price list rows the service did not return, matched on code, are filled from the price
        ' cache by (Sklad, SKC_SIFRA). Codes not found in the cache get no label.
        If DT IsNot Nothing Then
            Dim fondDOK As Boolean = False
            Dim KEY(1) As Object
            For i = 0 To DT.Rows.Count - 1
                fondDOK = False
                For j = 0 To ReportData.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ReportData.Tables(0).Rows(j)("RMS_SIFRA") Then
                        fondDOK = True
                        Exit For
                    End If
                Next

                If fondDOK = False Then
                    KEY(0) = Sklad : KEY(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find needs a primary key on cacheSkladCijene whose column order matches KEY:
                    ' warehouse first, then code.
                    Dim DR As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(KEY)
                    If DR IsNot Nothing Then
                        Dim newDR As DataRow = ReportData.Tables(0).NewRow()
                        newDR("RMS_SIFRA") = DR("SKC_SIFRA")
                        newDR("RMZ_DOK") = " "
                        newDR("ART_NAZIV") = DR("ART_NAZIV")
                        newDR("RMZ_TKM") = " "
                        newDR("RMS_UNESENIBARKOD") = " "
                        ' A packaging of 1 keeps any later division well-defined. RMS_ULAZ and
                        ' RMS_IZLAZ stay null, so the package pass treats these rows as zero.
                        newDR("ART_PAKOVANJE") = 1
                        newDR("ART_JM") = DR("ART_JM")
                        newDR("RMS_VPC") = DR("SKC_CIJENABEZ")
                        ' These rows are added after the price pass above, so the same VPC-for-MPC
                        ' rule is applied to them here.
                        newDR("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, DR("SKC_CIJENABEZ"), DR("SKC_CIJENASA"))
                        ReportData.Tables(0).Rows.Add(newDR)
                    End If

                End If

            Next
        End If

        If isPaketi Then
            For i = 0 To ReportData.Tables(0).Rows.Count - 1
                ' The number of labels is ceiling((in + out) / packaging). For example, 25 units
                ' in packs of 10 gives 3 labels: the original row plus 2 copies.
                If NullToNula(ReportData.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(ReportData.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    If ReportData.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then ReportData.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    Dim BR_PAK As Integer = CInt(Math.Ceiling(CInt(ReportData.Tables(0).Rows(i)("RMS_ULAZ") + ReportData.Tables(0).Rows(i)("RMS_IZLAZ")) / ReportData.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    ' The For bound is evaluated once, so appended copies are not revisited. A
                    ' count of 1 or less adds no copies.
                    For j = 2 To BR_PAK
                        ReportData.Tables(0).ImportRow(ReportData.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If
        'rucenje sa cjenovnika
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To ReportData.Tables(0).Rows.Count - 1

                    If VD = 72 Then
                        'rucenje sa cjenovnika
                        If CInt(ReportData.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            ' For example, RMS_ZAVISNI_NIV = 4 keeps the row and adds 3 copies.
                            Dim KOL As Integer = CInt(ReportData.Tables(0).Rows(i)("RMS_ZAVISNI_NIV"))
                            For j = 2 To KOL
                                ReportData.Tables(0).ImportRow(ReportData.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If ReportData.Tables(0).Rows(i)("RMS_ULAZ") + ReportData.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            ' CInt rounds half to even, so a total of 2.5 gives 2 labels, while 3
                            ' units in and none out gives 3.
                            Dim BR As Integer = CInt(ReportData.Tables(0).Rows(i)("RMS_ULAZ") + ReportData.Tables(0).Rows(i)("RMS_IZLAZ"))
                            For j = 2 To BR
                                ReportData.Tables(0).ImportRow(ReportData.Tables(0).Rows(i))
                            Next
                        End If
                    End If


                Next
            Else


                For i = 0 To ReportData.Tables(0).Rows.Count - 1

                    ' Each DT row with a matching code adds KOL - 1 copies, so duplicate codes in
                    ' DT multiply the labels.
                    For j = 0 To DT.Rows.Count - 1
                        If ReportData.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For x = 2 To DT.Rows(j)("KOL")
                                ReportData.Tables(0).ImportRow(ReportData.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next

            End If
        End If

        ReportData.AcceptChanges()
        ' Only the "RobnoTablica" table is kept for the report. It is copied before ReportData is
        ' disposed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(ReportData.Tables("RobnoTablica").Copy())
        ReportData.Dispose()
        lblKM.Text = GetFirma.DomVal
    End Sub

End Class
