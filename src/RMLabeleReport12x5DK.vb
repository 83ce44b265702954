' Gathers the rows for a label report from the CloudRMServisi service. Without a passed table it
' asks by document ID and encrypted sort order; with one, it sends a copy of that table and a
' warehouse number. The first returned table then passes through fixed steps in order: barcode
' filling, the VS/KaoMPC price rule, adding rows from the price cache for passed codes the service
' did not return, and copying rows so each label prints from its own row. The year, category and
' address columns are set last, and RobnoTablica is copied into RmIzvjestaji1.
Imports System.Drawing.Printing
Imports DevExpress.Utils.Taskbar

Public Class RMLabeleReport12x5DK
    ''' <summary>
    ''' Each early Exit Sub comes before RmIzvjestaji1 is changed, so any service or barcode failure
    ''' leaves the report's designer data in place.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing,
                   Optional ByVal Sklad As Short = 0, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.",
                   Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        InitializeComponent()
        Dim DS As New DataSet("Izvjestaji1")
        Dim CloudRMServisiPrint As New CloudRMServisi.CloudRMServisiClient
        Dim ErrorMsg As String = String.Empty

        CloudRMServisiPrint.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        CloudRMServisiPrint.ClientCredentials.UserName.Password = gAutoLoginPassword
        CloudRMServisiPrint.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try
                Dim przSort As String = ""
                Dim err As String = ""
                przSort = modPomocneFunkcije.EncryptString(Sort, err)
                przSort = err & przSort
                DS = CloudRMServisiPrint.PrintLabele(gFirmaGUID, RMZ_ID, przSort, ErrorMsg)
                CloudRMServisiPrint.Close()
                If Not String.IsNullOrEmpty(ErrorMsg) Then
                    WarningMessage(ErrorMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Aborted rather than closed, since a WCF channel that faulted during the call
                ' cannot close gracefully.
                CloudRMServisiPrint.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS1 As New DataSet("DS")
                Dim DT1 As New DataTable
                ' The service receives a copy renamed DT, while the caller's own table is kept
                ' unchanged for the matching loops that follow.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DS1.Tables.Add(DT1)
                DS = CloudRMServisiPrint.PrintLabele_Cjenovnik(gFirmaGUID, DS1, Sklad, VS, ErrorMsg)
                CloudRMServisiPrint.Close()
                DS1.Dispose()
                If Not String.IsNullOrEmpty(ErrorMsg) Then
                    WarningMessage(ErrorMsg)
                    Exit Sub
                End If
            Catch ex As Exception
                CloudRMServisiPrint.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If

        Dim i, j As Integer
        ' With PozivIzPomDok, the barcode is taken from the first DT row whose SKC_SIFRA equals
        ' RMS_SIFRA. Otherwise every article's first barcode is fetched, and a single failure ends
        ' the report.
        If PozivIzPomDok = True Then
            For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                For j = 0 To DT.Rows.Count - 1 Step 1
                    If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                Dim obj As New classArtikalBarkodovi(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                Try
                    DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = obj.DajPrviBarKod_LINQ
                Catch ex As Exception
                    obj.Dispose()
                    GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                    Exit Sub
                End Try
                obj.Dispose()
            Next
        End If
        DS.AcceptChanges()

        ' VS 2 keeps the returned prices; otherwise RMS_MPC takes the RMS_VPC value unless KaoMPC
        ' is set.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC = False Then
                    For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                        DS.Tables(0).Rows(i)("RMS_MPC") = DS.Tables(0).Rows(i)("RMS_VPC")
                    Next
                    DS.AcceptChanges()
                End If
        End Select

        If Not DT Is Nothing Then
            Dim ima As Boolean = False
            Dim rr As DataRow
            Dim key(1) As Object
            Dim rw1 As DataRow

            ' Adds a label from the cached warehouse prices for each passed row whose code matched
            ' none of the returned rows.
            For i = 0 To DT.Rows.Count - 1
                ima = False
                For j = 0 To DS.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = DS.Tables(0).Rows(j)("RMS_SIFRA") Then
                        ima = True
                        Exit For
                    End If
                Next
                If ima = False Then
                    key(0) = Sklad
                    key(1) = DT.Rows(i)("SKC_SIFRA")
                    ' The two-element key means cacheSkladCijene must have a primary key of
                    ' warehouse followed by article code; a code not in the cache produces no
                    ' label.
                    rw1 = classCjenovnik.cacheSkladCijene.Rows.Find(key)
                    If Not rw1 Is Nothing Then
                        rr = DS.Tables(0).NewRow()
                        rr("RMS_SIFRA") = rw1("SKC_SIFRA")
                        rr("RMZ_DOK") = " "
                        rr("ART_NAZIV") = rw1("ART_NAZIV")
                        rr("RMZ_TKM") = " "
                        rr("RMS_UNESENIBARKOD") = " "
                        rr("ART_PAKOVANJE") = 1
                        rr("ART_JM") = rw1("ART_JM")
                        rr("RMS_VPC") = rw1("SKC_CIJENABEZ")
                        ' These rows come after the price pass, so the VS and KaoMPC rule is
                        ' applied inline to the cached prices.
                        rr("RMS_MPC") = If(VS <> 2 AndAlso KaoMPC = False, rw1("SKC_CIJENABEZ"), rw1("SKC_CIJENASA"))
                        DS.Tables(0).Rows.Add(rr)
                    End If
                End If
            Next
        End If

        If isPaketi = True Then
            For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0 Then
                    ' A zero pack size is replaced by 1 to keep the division below valid.
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0 Then DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    ' The row occurs ceil(quantity / pack) times: quantity 12 with pack 5 gives
                    ' Ceiling(2.4) = 3, so j runs 2 to 3 and two copies are added. A quantity no
                    ' larger than the pack adds none, and because the loop end is fixed at start,
                    ' copies are not revisited.
                    For j = 2 To CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ")) / DS.Tables(0).Rows(i)("ART_PAKOVANJE"))) Step 1
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske = True AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV") Step 1
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0 Then
                            ' Quantity gives one label per unit: ULAZ 2 plus IZLAZ 2 runs j from 2
                            ' to 4, adding three copies. With VD 72 above, RMS_ZAVISNI_NIV is used
                            ' instead.
                            For j = 2 To DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") Step 1
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                ' Each DT row with the same code adds KOL minus one copies, with no Exit For. The
                ' loop bound, fixed at start, counts package-pass copies, so they are copied
                ' again.
                For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
                    For j = 0 To DT.Rows.Count - 1 Step 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(j)("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j)("KOL") Step 1
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If

        For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
            If NullToPrazno(DS.Tables(0).Rows(i)("RMZ_DATDOK")) = "" Then
                DS.Tables(0).Rows(i)("RMS_SERBR") = ""
            Else
                ' RMS_SERBR is set to the year of RMZ_DATDOK, or to an empty string when the date
                ' gives an empty value.
                DS.Tables(0).Rows(i)("RMS_SERBR") = Year(CDate(DS.Tables(0).Rows(i)("RMZ_DATDOK")))
            End If
        Next
        DS.AcceptChanges()

        For i = 0 To DS.Tables(0).Rows.Count - 1 Step 1
            DS.Tables(0).Rows(i)("AGP_KATEGORIJA") = TipProizvoda
            ' Both addresses get their email appended in parentheses; an empty email leaves bare
            ' brackets.
            DS.Tables(0).Rows(i)("PR_ADRESA") = DS.Tables(0).Rows(i)("PR_ADRESA") & " (" & DS.Tables(0).Rows(i)("PR_EMAIL") & ")"
            DS.Tables(0).Rows(i)("UV_ADRESA") = DS.Tables(0).Rows(i)("UV_ADRESA") & " (" & DS.Tables(0).Rows(i)("UV_EMAIL") & ")"
        Next
        DS.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' Because a DataTable can be in only one DataSet, RobnoTablica is copied before DS is
        ' disposed. Earlier steps changed DS.Tables(0).
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
    End Sub
End Class
