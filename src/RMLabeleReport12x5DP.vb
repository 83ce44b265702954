' Builds the rows of a price-label report and binds them to the report's dataset when it is
' constructed. The rows come from a remote service, either for a stored document or for a
' caller-supplied price list. Local passes then fill barcodes, adjust prices, add missing items,
' repeat rows once per label and fill the year and text columns. Every pass works on the first
' table of the same DataSet. If the service reports a message or throws, the constructor returns
' early and the report dataset is left as InitializeComponent set it.
Option Strict Off
Imports LineWin
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRMServisi

Public Class RMLabeleReport12x5DP
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Builds the label table. Rows come from the service by document id, or from DT when it is
    ''' given. Barcodes, prices, missing rows, repeats and the year are then filled in before
    ''' the table is bound.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Short, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional PozivIzPomDok As Boolean = False, Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.", Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False)
        ' This call is required by the Windows Form Designer
        MyBase.New()
        InitializeComponent()

        Dim ds As New Data.DataSet("Izvjestaji1")
        Dim artServis As New CloudRMServisiClient

        '------------------------------------------------ 
        Dim MyEndpointConfigName As String = String.Empty
        '------------------------------------------------- 

        Dim i As Integer, j As Integer
        Dim Pom As String = ""
        Dim Pom1 As String = ""

        Dim dr As System.Data.DataRow


        ' Credentials and the endpoint address are set before either service call, so both
        ' branches below use the same configured client.
        artServis.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        artServis.ClientCredentials.UserName.Password = gAutoLoginPassword
        artServis.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        If DT Is Nothing Then
            Try

                Pom = ""
                Pom1 = ""
                ' Whatever Pom1 holds after EncryptString is put in front of the returned text,
                ' and the joined string is what the service receives as the sort argument.
                Pom = EncryptString(Sort, Pom1)
                Pom = Pom1 & Pom

                ds = artServis.PrintLabele(gFirmaGUID, RMZ_ID, Pom, MyEndpointConfigName)
                artServis.Close()
                ' The service call can leave text in MyEndpointConfigName; any non-empty text
                ' counts as a failure, is shown to the user, and stops the constructor before any
                ' row is processed.
                If Not String.IsNullOrEmpty(MyEndpointConfigName) Then
                    WarningMessage(MyEndpointConfigName)
                    Exit Sub
                End If

            Catch ex As Exception
                ' Abort rather than Close, because a channel that threw may be faulted, and
                ' closing a faulted channel throws again.
                artServis.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim DS_Cjenovnik As New DataSet("DS")
                Dim DT_Cjenovnik As New DataTable
                ' The caller's table is copied and renamed so it can join a new DataSet under the
                ' name the service reads, without touching the caller's DataSet.
                DT_Cjenovnik = DT.Copy
                DT_Cjenovnik.TableName = "DT"

                DS_Cjenovnik.Tables.Add(DT_Cjenovnik)
                ds = artServis.PrintLabele_Cjenovnik(gFirmaGUID, DS_Cjenovnik, Sklad, VS, MyEndpointConfigName)
                artServis.Close()
                DS_Cjenovnik.Dispose()
                If Not String.IsNullOrEmpty(MyEndpointConfigName) Then
                    WarningMessage(MyEndpointConfigName)
                    Exit Sub
                End If
            Catch ex As Exception
                artServis.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
        End If
        Dim AC As classArtikalBarkodovi = Nothing

        ' Rows that match a code in DT take the barcode the user entered there, and the first
        ' matching DT row wins. Otherwise each row gets the article's first barcode from a
        ' separate lookup.
        If PozivIzPomDok Then
            For j = 0 To ds.Tables(0).Rows.Count - 1
                For i = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(j)("RMS_SIFRA") = DT.Rows(i)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(j)("RMS_UNESENIBARKOD") = DT.Rows(i)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For j = 0 To ds.Tables(0).Rows.Count - 1
                AC = New classArtikalBarkodovi(ds.Tables(0).Rows(j)("RMS_SIFRA"))
                Try
                    ds.Tables(0).Rows(j)("RMS_UNESENIBARKOD") = AC.DajPrviBarKod_LINQ
                Catch ex As Exception
                    ' A failed barcode lookup keeps the row's current barcode and goes on with
                    ' the next row.
                Finally
                    AC.Dispose()
                End Try
            Next
        End If
        ds.AcceptChanges()

        ' Only VS = 2, or KaoMPC set, keeps the service's retail price. For example, with VPC 10
        ' and MPC 11.7 and neither condition met, the label shows 10 in both columns.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC = False Then
                    For j = 0 To ds.Tables(0).Rows.Count - 1
                        ds.Tables(0).Rows(j)("RMS_MPC") = ds.Tables(0).Rows(j)("RMS_VPC")
                    Next
                    ds.AcceptChanges()
                End If
        End Select

        '-------------------------------------------------------
        'dodavanje onini koji ne postoje po sifri
        '-------------------------------------------------------
        If DT IsNot Nothing Then
            Dim blnPostoji As Boolean = False
            Dim PK(1) As Object
            ' Each DT code the service did not return is looked up in the warehouse price cache by
            ' the key (Sklad, code). Codes absent from the cache get no label.
            For i = 0 To DT.Rows.Count - 1
                blnPostoji = False
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(i)("SKC_SIFRA") = ds.Tables(0).Rows(j)("RMS_SIFRA") Then
                        blnPostoji = True
                        Exit For
                    End If
                Next
                If blnPostoji = False Then
                    'dodaj ga
                    PK(0) = Sklad
                    PK(1) = DT.Rows(i)("SKC_SIFRA")
                    Dim DR_SC As System.Data.DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(PK)
                    If DR_SC IsNot Nothing Then
                        dr = ds.Tables(0).NewRow
                        dr("RMS_SIFRA") = DR_SC("SKC_SIFRA")
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = DR_SC("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = " "
                        dr("ART_PAKOVANJE") = 1
                        dr("ART_JM") = DR_SC("ART_JM")
                        dr("RMS_VPC") = DR_SC("SKC_CIJENABEZ")
                        ' This repeats the price rule above for the added row, because that rule
                        ' ran before these rows existed.
                        dr("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, DR_SC("SKC_CIJENABEZ"), DR_SC("SKC_CIJENASA"))
                        ds.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If
        '-------------------------------------------------------

        If isPaketi Then
            ' Only rows with a non-zero combined quantity are repeated. A packaging size of 0 is
            ' treated as 1 so the division cannot fail.
            For j = 0 To ds.Tables(0).Rows.Count - 1
                If NullToNula(ds.Tables(0).Rows(j)("RMS_ULAZ")) + NullToNula(ds.Tables(0).Rows(j)("RMS_IZLAZ")) <> 0D Then
                    If ds.Tables(0).Rows(j)("ART_PAKOVANJE") = 0D Then
                        ds.Tables(0).Rows(j)("ART_PAKOVANJE") = 1
                    End If
                    ' The row yields one label per started package. For example, quantity 10 with
                    ' packaging 4 gives Ceiling(2.5) = 3, so two copies are imported and the row
                    ' prints three labels.
                    For i = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(j)("RMS_ULAZ") + ds.Tables(0).Rows(j)("RMS_IZLAZ")) / ds.Tables(0).Rows(j)("ART_PAKOVANJE")))
                        ' ImportRow appends copies to the end of the table. The loop's upper bound
                        ' was fixed when the loop started, so the copies are not themselves
                        ' repeated.
                        ds.Tables(0).ImportRow(ds.Tables(0).Rows(j))
                    Next i
                End If
            Next j
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    '-------------------------------------------------------
                    'jer treba stampati zavisne!
                    '-------------------------------------------------------
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(j)("RMS_ZAVISNI_NIV")) > 0 Then
                            For i = 2 To CInt(ds.Tables(0).Rows(j)("RMS_ZAVISNI_NIV"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(j))
                            Next i
                        End If
                    Else
                        If ds.Tables(0).Rows(j)("RMS_ULAZ") + ds.Tables(0).Rows(j)("RMS_IZLAZ") <> 0D Then
                            ' A quantity of 5 imports four copies, giving five labels in total.
                            For i = 2 To CInt(ds.Tables(0).Rows(j)("RMS_ULAZ") + ds.Tables(0).Rows(j)("RMS_IZLAZ"))
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(j))
                            Next i
                        End If
                    End If
                Next
            Else
                For j = 0 To ds.Tables(0).Rows.Count - 1
                    For i = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(j)("RMS_SIFRA") = DT.Rows(i)("SKC_SIFRA") Then
                            ' For a price list, the KOL column of the matching DT row sets the
                            ' count, so KOL 3 adds two copies. If a code appears twice in DT, the
                            ' extra copies from both rows add up.
                            For n = 2 To DT.Rows(i)("KOL")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(j))
                            Next
                        End If
                    Next i
                Next j
            End If
        End If

        '-----
        'GOD. PROIZV.
        '-----
        For j = 0 To ds.Tables(0).Rows.Count - 1
            ' The column holds the year of the document date, or is blank when there is no date.
            ' Rows added from the price cache have no date set, so they get a blank.
            If NullToPrazno((ds.Tables(0).Rows(j)("RMZ_DATDOK"))) = "" Then
                ds.Tables(0).Rows(j)("RMS_SERBR") = ""
            Else
                ds.Tables(0).Rows(j)("RMS_SERBR") = Year(ds.Tables(0).Rows(j)("RMZ_DATDOK"))
            End If
        Next

        ds.AcceptChanges()

        For j = 0 To ds.Tables(0).Rows.Count - 1

            '--------------------------------
            'Tipovi proizvoda, sadržani u nazivu
            '--------------------------------
            ds.Tables(0).Rows(j).Item("AGP_KATEGORIJA") = TipProizvoda

            '--------------------------------
            'Proizvodjac
            '--------------------------------
            ds.Tables(0).Rows(j).Item("PR_ADRESA") = ds.Tables(0).Rows(j).Item("PR_ADRESA") & " (" & ds.Tables(0).Rows(j).Item("PR_EMAIL") & ")"

        Next
        ds.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' A copy is bound because ds is disposed on the next line, and a table can belong to only
        ' one DataSet.
        RmIzvjestaji1.Tables.Add(ds.Tables("RobnoTablica").Copy)

        ds.Dispose()
    End Sub
End Class
