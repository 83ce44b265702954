' Builds the data for a price-label report and fills its header. Label rows come from one of two
' services: the first looks them up by document ID and an encrypted sort string, the second works
' from a table of article codes supplied by the caller. The rows are then processed in a fixed
' order. Prices and the year are set first, missing articles are added from the price cache, and
' each row is duplicated per package or quantity. Barcodes are filled after duplication so that
' copies get one too, and the result is copied into the report's own dataset. Any service error or
' warning ends the constructor early, so the header labels are left unset.
Imports LineWin.modPomocneFunkcije
Imports DevExpress.XtraReports.UI
Imports LineWin.CloudRM
Imports System.Data.SqlClient
Imports LineWin.modSharedFunctions
Imports LineWin.CloudRMServisi

Public Class RMLabeleReport3x8EA
    ''' <summary>
    ''' A Nothing DT selects the document path, which uses RMZ_ID and Sort. Otherwise, DT rows with
    ''' SKC_SIFRA, KOL and UNESENIBARKOD columns drive the second service, together with Sklad and
    ''' VS. PopustPos is a percentage discount.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional ByVal Sklad As Short = 0, Optional ByVal BezCrta As Boolean = False, Optional ByVal PozivIzPomDok As Boolean = False, Optional ByVal VD As Short = 0, Optional ByVal KaoMPC As Boolean = False, Optional ByVal PopustPos As Decimal = 0)
        ' InitializeComponent must run before the labels and fields near the end are touched.
        MyBase.New()
        InitializeComponent()
        Dim Ds1 As New DataSet("Izvjestaji1")
        If IsNothing(DT) Then
            Dim client As CloudRMServisiClient = Nothing
            Try
                client = New CloudRMServisiClient()
                Dim Greske As String = String.Empty
                client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                client.ClientCredentials.UserName.Password = gAutoLoginPassword
                client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

                Dim Par1 As String = ""
                Dim Par2 As String = ""

                ' EncryptString returns the encrypted Sort and also fills Par2 by reference. Par2
                ' is then put in front so that the service receives both parts as one string.
                Par1 = EncryptString(Sort, Par2)

                Par1 = Par2 & Par1

                Ds1 = client.PrintLabele(gFirmaGUID, RMZ_ID, Par1, Greske)

                ' Closing before the warning check releases the channel on the warning path as
                ' well.
                client.Close()

                If Not String.IsNullOrEmpty(Greske) Then
                    WarningMessage(Greske)
                    Exit Sub
                End If
            Catch ex As Exception
                ' A faulted channel must be aborted rather than closed. The client is still
                ' Nothing if its construction threw.
                If client IsNot Nothing Then client.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
        Else
            Dim client As New CloudRM.CloudRMClient()
            Dim Err As String = String.Empty

            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Try
                Dim Ds As New DataSet("DS")
                Dim Dt1 As New DataTable
                ' The copy lets the table be renamed and added to Ds without changing the caller's
                ' DT, which may already belong to another DataSet.
                Dt1 = DT.Copy
                Dt1.TableName = "DT"
                Ds.Tables.Add(Dt1)
                Ds1 = client.PrintReports_Labele(gFirmaGUID, Ds, Sklad, VS, Err)

                client.Close()
                Ds.Dispose()

                If Not String.IsNullOrEmpty(Err) Then
                    WarningMessage(Err)
                    Exit Sub
                End If
            Catch ex As Exception
                client.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try

            ' A matching DT row with a non-blank UNESENIBARKOD replaces the service's barcode. If
            ' several DT rows share a code, the last non-blank one wins.
            If PozivIzPomDok Then
                For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If Ds1.Tables(0).Rows(i).Item("RMS_SIFRA") = NullToPrazno(DT.Rows(j).Item("SKC_SIFRA")) Then
                            If NullToPrazno(DT.Rows(j).Item("UNESENIBARKOD")) <> "" Then
                                Ds1.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                            End If
                        End If
                    Next j
                Next i
            End If
        End If

        ' RMS_VPC is reused to hold the discounted price. For example, an MPC of 10.00 with
        ' PopustPos 15 gives 10 × 0.85 = 8.50. With no discount it equals MPC.
        For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
            If PopustPos = 0 Then
                Ds1.Tables(0).Rows(i).Item("RMS_VPC") = Ds1.Tables(0).Rows(i).Item("RMS_MPC")
            Else
                Ds1.Tables(0).Rows(i).Item("RMS_VPC") = FMDec(CDec(Ds1.Tables(0).Rows(i).Item("RMS_MPC") * (1 - PopustPos / 100)), 2)
            End If
            ' RMS_SERBR is reused to hold the year of the document date.
            Ds1.Tables(0).Rows(i).Item("RMS_SERBR") = Year(Ds1.Tables(0).Rows(i).Item("RMZ_DATDOK"))
        Next

        ' Articles in DT that the service did not return are added from the price cache, looked up
        ' by (Sklad, code). Find with an array needs the cache's primary key to be those two
        ' columns in that order. Codes missing from the cache are skipped. Added rows keep the
        ' list prices, because the discount loop has already run.
        If Not IsNothing(DT) Then
            Dim JeLiArtViseNiv As Boolean = False
            Dim StoriPN(1)
            For i As Integer = 0 To DT.Rows.Count - 1
                JeLiArtViseNiv = False
                For j As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = Ds1.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        JeLiArtViseNiv = True
                        Exit For
                    End If
                Next j

                If Not JeLiArtViseNiv Then
                    StoriPN(0) = Sklad
                    StoriPN(1) = DT.Rows(i).Item("SKC_SIFRA")
                    Dim rwCjenovnik As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(StoriPN)
                    If Not rwCjenovnik Is Nothing Then
                        Dim Prvi As DataRow = Ds1.Tables(0).NewRow
                        Prvi.Item("RMS_SIFRA") = rwCjenovnik.Item("SKC_SIFRA")
                        Prvi.Item("RMZ_DOK") = " "
                        Prvi.Item("ART_NAZIV") = rwCjenovnik.Item("ART_NAZIV")
                        Prvi.Item("RMZ_TKM") = " "
                        Prvi.Item("RMS_UNESENIBARKOD") = ""
                        Prvi.Item("ART_PAKOVANJE") = 1
                        Prvi.Item("ART_JM") = rwCjenovnik.Item("ART_JM")
                        Prvi.Item("RMS_VPC") = rwCjenovnik.Item("SKC_CIJENABEZ")
                        Prvi.Item("RMS_MPC") = rwCjenovnik.Item("SKC_CIJENASA")
                        Ds1.Tables(0).Rows.Add(Prvi)
                    End If
                End If
            Next i
        End If

        ' Copies per row are (RMS_ULAZ + RMS_IZLAZ) / ART_PAKOVANJE, rounded up, e.g. 24 in
        ' packs of 6 gives 4 labels. The loop bound is read once, so imported copies are not
        ' expanded again.
        If isPaketi Then
            For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
                If NullToNula(Ds1.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(Ds1.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0 Then
                    ' A pack size of zero is treated as 1 to avoid dividing by zero.
                    If Ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0 Then Ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    Dim JedinicaPakovanja As Integer = CInt(Math.Ceiling(CInt(Ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + Ds1.Tables(0).Rows(i).Item("RMS_IZLAZ")) / (Ds1.Tables(0).Rows(i).Item("ART_PAKOVANJE"))))
                    ' The original row already counts as one label, so copies start at 2.
                    ' ImportRow appends each copy at the end of the table.
                    For j As Integer = 2 To JedinicaPakovanja
                        Ds1.Tables(0).ImportRow(Ds1.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If IsNothing(DT) Then
                For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
                    ' For VD 72 the label count comes from RMS_ZAVISNI_NIV instead of the moved
                    ' quantities.
                    If VD = 72 Then
                        If CInt(Ds1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j As Integer = 2 To (Ds1.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV"))
                                Ds1.Tables(0).ImportRow(Ds1.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' A zero or negative sum adds no copies. The outer bound is read once here
                        ' too, so appended copies are not duplicated again.
                        If Ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + Ds1.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0 Then
                            For j As Integer = 2 To (Ds1.Tables(0).Rows(i).Item("RMS_ULAZ") + Ds1.Tables(0).Rows(i).Item("RMS_IZLAZ"))
                                Ds1.Tables(0).ImportRow(Ds1.Tables(0).Rows(i))
                            Next
                        End If
                    End If
                Next
            Else
                For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If Ds1.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            ' With a KOL of 3, the original row plus two copies give three labels.
                            ' Each DT row with the same code adds its own copies.
                            For l As Object = 2 To DT.Rows(j).Item("KOL") Step 1
                                Ds1.Tables(0).ImportRow(Ds1.Tables(0).Rows(i))
                            Next l
                        End If
                    Next j
                Next i
            End If
        End If

        For i As Integer = 0 To Ds1.Tables(0).Rows.Count - 1
            ' Any row still without a barcode, including copies, gets the article's first barcode,
            ' looked up separately for each row.
            If NullToPrazno(Ds1.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")) = "" Then
                Dim bb As New classArtikalBarkodovi(Ds1.Tables(0).Rows(i).Item("RMS_SIFRA"))
                Ds1.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = bb.DajPrviBarKod_LINQ
                bb.Dispose()
            End If
        Next i
        ' All rows are marked unchanged before the table is copied into the report.
        Ds1.AcceptChanges()

        RmIzvjestaji1.Tables.Clear()
        ' Only the table named RobnoTablica reaches the report. The edits above went to Tables(0),
        ' so they show only if that is the same table.
        RmIzvjestaji1.Tables.Add(Ds1.Tables("RobnoTablica").Copy)
        Ds1.Dispose()

        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID:" & GetFirma.JIB & ", " & GetFirma.Email
        lblKM.Text = GetFirma.DomVal

        ' Without a discount, the discounted price field and its line are hidden.
        If PopustPos = 0 Then
            XrLine1.Visible = False
            fldMPC.Visible = False
        End If

    End Sub
End Class
