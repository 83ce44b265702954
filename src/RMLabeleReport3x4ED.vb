' Fills a label report with one row per label to print. When no table is passed, the item rows
' come from a document on the CloudRMServisi service; otherwise the caller's table of item codes
' is sent to the CloudRM service. Both paths keep only the codes in an optional comma-separated
' list and add captions to the text fields. The constructor then sets prices and the year, adds
' locally priced rows for codes the service did not return, repeats rows by package or quantity
' counts and fills missing barcodes. Last, it copies the result into the report's dataset and sets
' the company header labels; a service error shows a message and returns before any data is bound.
Imports DevExpress.XtraPrinting
Imports System
Imports LineWin.CloudRMServisi
Imports System.ServiceModel
Public Class RMLabeleReport3x4ED
    ''' <summary>
    ''' All work happens here, after InitializeComponent, so the report has its data before it is
    ''' shown. Sort is only sent on the document path, while VS and Sklad are only sent on the table
    ''' path. Sklad is also the store key for the local price lookup.
    ''' </summary>
    Public Sub New(ByVal RMZ_ID As Integer, ByVal VS As Byte, ByVal Sort As String, ByVal isKolicinske As Boolean, ByVal isPaketi As Boolean, Optional ByVal DT As DataTable = Nothing, Optional Sklad As Short = 0, Optional BezCrta As Boolean = False, Optional PozivIzPomDok As Boolean = False, Optional VD As Short = 0, Optional KaoMPC As Boolean = False, Optional PopustPos As Decimal = 0, Optional NizSifri As String = "")
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Dim DS As New DataSet("Izvjestaji1")
        ' Without a caller table the labels are built from the stored document RMZ_ID; with one,
        ' they are built from the codes and quantities in DT.
        If DT Is Nothing Then
            Dim SC As CloudRMServisiClient = Nothing
            Try
                'za sad bez cachinga, olaksava razvoj, ipak se koristi samo za preglede
                SC = New CloudRMServisiClient
                Dim PomError As String = String.Empty
                SC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
                SC.ClientCredentials.UserName.Password = gAutoLoginPassword
                SC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
                Dim Rj As String = "", Privatni As String = ""
                ' The sort string is sent encrypted, and whatever EncryptString leaves in Privatni
                ' is put in front of the ciphertext so both travel in the one string parameter.
                Rj = EncryptString(Sort, Privatni)
                Rj = Privatni & Rj
                DS = SC.PrintLabele(gFirmaGUID, RMZ_ID, Rj, PomError)

                ' The channel is closed before PomError is checked, so it is released even when
                ' the service reports an error.
                SC.Close()
                If Not String.IsNullOrEmpty(PomError) Then
                    WarningMessage(PomError)
                    Exit Sub
                End If
            Catch ex As Exception
                ' Abort is used instead of Close because a faulted WCF channel throws on Close. SC
                ' is Nothing if creating the client failed.
                If SC IsNot Nothing Then SC.Abort()
                GlobalServiceMessage("RMLabeleReport", ex.ToString)
                Exit Sub
            End Try
            ' The pieces of NizSifri are compared exactly as split on commas, so any spaces around
            ' a code stay part of it. Codes are still unprefixed at this point.
            If NizSifri <> "" Then
                Dim niz() As String = NizSifri.Split(","c), Nadjen As Boolean = False
                ' The loop runs backwards so that RemoveAt does not shift the indexes of rows
                ' still to be checked.
                For i As Integer = DS.Tables(0).Rows.Count - 1 To 0 Step -1
                    Nadjen = False
                    For j As Integer = 0 To niz.Length - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = niz(j).ToString Then
                            Nadjen = True
                            Exit For
                        End If
                    Next j
                    If Not Nadjen Then
                        DS.Tables(0).Rows.RemoveAt(i)
                    End If
                Next
                DS.AcceptChanges()
            End If
            'dodana polja
            For i As Integer = DS.Tables(0).Rows.Count - 1 To 0 Step -1
                DS.Tables(0).Rows(i)("UV_NAZIV") = "Uvoznik:" & DS.Tables(0).Rows(i)("UV_NAZIV") & " " & DS.Tables(0).Rows(i)("UV_ADRESA") & " " & DS.Tables(0).Rows(i)("UV_GRAD")
                DS.Tables(0).Rows(i)("UV_TEL") = DS.Tables(0).Rows(i)("UV_TEL") & " " & DS.Tables(0).Rows(i)("UV_FAX")

                DS.Tables(0).Rows(i)("PR_NAZIV") = "Prizvođač:" & DS.Tables(0).Rows(i)("PR_NAZIV") & " " & DS.Tables(0).Rows(i)("PR_ADRESA") & " " & DS.Tables(0).Rows(i)("PR_GRAD")
                DS.Tables(0).Rows(i)("PR_TEL") = DS.Tables(0).Rows(i)("PR_TEL") & " " & DS.Tables(0).Rows(i)("PR_FAX")
                DS.Tables(0).Rows(i)("DRZAVA_PORJEKLA") = "Zemlja porjekla:" & DS.Tables(0).Rows(i)("DRZAVA_PORJEKLA")
                DS.Tables(0).Rows(i)("ART_NAZIV") = "Artikal:" & DS.Tables(0).Rows(i)("ART_NAZIV")
                ' From here on every returned code carries the "Šifra:" prefix, which the barcode
                ' pass strips again before looking up barcodes.
                DS.Tables(0).Rows(i)("RMS_SIFRA") = "Šifra:" & DS.Tables(0).Rows(i)("RMS_SIFRA")
            Next
        Else
            Dim SC As New CloudRM.CloudRMClient
            Dim PomError As String = String.Empty
            SC.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            SC.ClientCredentials.UserName.Password = gAutoLoginPassword
            SC.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Try
                Dim DSUlaz As New DataSet("DS")
                Dim DT1 As New DataTable
                ' A copy is sent because a DataTable can belong to only one DataSet, and renaming
                ' the table would also change the caller's table.
                DT1 = DT.Copy
                DT1.TableName = "DT"
                DSUlaz.Tables.Add(DT1)
                'u ovoj metodi se koristi glavni konekcioni string njegov
                DS = SC.PrintReports_Labele(gFirmaGUID, DSUlaz, Sklad, VS, PomError)
                SC.Close()
                DSUlaz.Dispose()
                If Not String.IsNullOrEmpty(PomError) Then
                    WarningMessage(PomError)
                    Exit Sub
                End If
                ' The filter runs on raw codes, before the captions are added below.
                If NizSifri <> "" Then
                    Dim niz() As String = NizSifri.Split(","c), Nadjen As Boolean = False
                    For i As Integer = DS.Tables(0).Rows.Count - 1 To 0 Step -1
                        Nadjen = False
                        For j As Integer = 0 To niz.Length - 1
                            If DS.Tables(0).Rows(i)("RMS_SIFRA") = niz(j).ToString Then
                                Nadjen = True
                                Exit For
                            End If
                        Next j
                        If Not Nadjen Then
                            DS.Tables(0).Rows.RemoveAt(i)
                        End If
                    Next
                    DS.AcceptChanges()
                End If
                'dodana polja
                For i As Integer = DS.Tables(0).Rows.Count - 1 To 0 Step -1
                    DS.Tables(0).Rows(i)("UV_NAZIV") = "Uvoznik:" & DS.Tables(0).Rows(i)("UV_NAZIV") & " " & DS.Tables(0).Rows(i)("UV_ADRESA") & " " & DS.Tables(0).Rows(i)("UV_GRAD")
                    DS.Tables(0).Rows(i)("UV_TEL") = DS.Tables(0).Rows(i)("UV_TEL") & " " & DS.Tables(0).Rows(i)("UV_FAX")

                    DS.Tables(0).Rows(i)("PR_NAZIV") = "Prizvođač:" & DS.Tables(0).Rows(i)("PR_NAZIV") & " " & DS.Tables(0).Rows(i)("PR_ADRESA") & " " & DS.Tables(0).Rows(i)("PR_GRAD")
                    DS.Tables(0).Rows(i)("PR_TEL") = DS.Tables(0).Rows(i)("PR_TEL") & " " & DS.Tables(0).Rows(i)("PR_FAX")
                    DS.Tables(0).Rows(i)("DRZAVA_PORJEKLA") = "Zemlja porjekla:" & DS.Tables(0).Rows(i)("DRZAVA_PORJEKLA")
                    DS.Tables(0).Rows(i)("ART_NAZIV") = "Artikal:" & DS.Tables(0).Rows(i)("ART_NAZIV")
                    DS.Tables(0).Rows(i)("RMS_SIFRA") = "Šifra:" & DS.Tables(0).Rows(i)("RMS_SIFRA")
                Next
            Catch ex As Exception
                SC.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString)
                Exit Sub
            End Try
            'unijeti barkod na osnovu sifre
            If PozivIzPomDok Then
                For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    For j As Integer = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = "Šifra:" & NullToPrazno(DT.Rows(j)("SKC_SIFRA")) AndAlso NullToPrazno(DT.Rows(j)("UNESENIBARKOD")) <> "" Then
                            DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = DT.Rows(j)("UNESENIBARKOD")
                        End If
                    Next
                Next
            End If
        End If

        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' RMS_VPC is overwritten with the retail price, or the discounted price. For example,
            ' MPC 10.00 with PopustPos 15 gives 10.00 × 0.85 = 8.50, passed to FMDec with 2.
            If PopustPos = 0 Then
                DS.Tables(0).Rows(i)("RMS_VPC") = DS.Tables(0).Rows(i)("RMS_MPC")
            Else
                DS.Tables(0).Rows(i)("RMS_VPC") = FMDec(DS.Tables(0).Rows(i)("RMS_MPC") * (1 - (PopustPos / 100)), 2)
            End If
            ' RMS_SERBR is reused to show the year of the document date.
            DS.Tables(0).Rows(i)("RMS_SERBR") = Year(DS.Tables(0).Rows(i)("RMZ_DATDOK"))
        Next
        'auto dodavanje novih proizvoda
        If DT IsNot Nothing Then
            ' Codes in DT that the service did not return get a row built from the local store
            ' price cache. Codes missing from that cache get no label.
            Dim Nadjen As Boolean = False, DRG(1) As Object, DRED As DataRow, NDRED As DataRow
            For i As Integer = 0 To DT.Rows.Count - 1
                Nadjen = False
                For j As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    ' Returned codes carry the "Šifra:" prefix added above.
                    If DS.Tables(0).Rows(j)("RMS_SIFRA") = "Šifra:" & NullToPrazno(DT.Rows(i)("SKC_SIFRA")) Then
                        Nadjen = True
                        Exit For
                    End If
                Next
                If Not Nadjen Then
                    DRG(0) = Sklad
                    DRG(1) = DT.Rows(i)("SKC_SIFRA")
                    ' Find takes the two-part key in the order store, code, so the cache table's
                    ' primary key must have those two columns in that order.
                    DRED = classCjenovnik.cacheSkladCijene.Rows.Find(DRG)
                    If DRED IsNot Nothing Then
                        ' These rows are added after the price and caption passes, so their code
                        ' has no "Šifra:" prefix, RMS_VPC keeps the net price without the
                        ' discount, and RMS_SERBR stays unset.
                        NDRED = DS.Tables(0).NewRow
                        NDRED("RMS_SIFRA") = DRED("SKC_SIFRA")
                        NDRED("RMZ_DOK") = " "
                        NDRED("ART_NAZIV") = DRED("ART_NAZIV")
                        NDRED("RMZ_TKM") = " "
                        NDRED("RMS_UNESENIBARKOD") = " "
                        NDRED("ART_PAKOVANJE") = 1
                        NDRED("ART_JM") = DRED("ART_JM")
                        NDRED("RMS_VPC") = DRED("SKC_CIJENABEZ")
                        NDRED("RMS_MPC") = DRED("SKC_CIJENASA")
                        DS.Tables(0).Rows.Add(NDRED)
                    End If
                End If
            Next
        End If
        'auto dodavanje paketa
        If isPaketi Then
            ' VB evaluates the loop bound once, so copies that ImportRow appends at the end are
            ' not revisited and multiplied again.
            For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i)("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i)("RMS_IZLAZ")) <> 0D Then
                    ' A package size of zero is set to 1 so that the division below cannot be by
                    ' zero.
                    If DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 0D Then
                        DS.Tables(0).Rows(i)("ART_PAKOVANJE") = 1
                    End If
                    ' Example: 24 units ÷ 6 per package = 4 labels, the original row plus 3
                    ' copies. The quotient is rounded up, so 25 ÷ 6 gives 5. A negative total gives no
                    ' copies.
                    Dim brPak As Integer = CInt(Math.Ceiling((CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ"))) / DS.Tables(0).Rows(i)("ART_PAKOVANJE")))
                    For j As Integer = 2 To brPak
                        'za svaki paket dodajem novi red labele
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If
            Next
        End If
        'za auto kolicinu auto dodajem istu sifru-semplove=KOLICINA
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            ' For a stored document the quantity comes from the row itself; for a caller table it
            ' comes from the KOL column of DT.
            If DT Is Nothing Then
                For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    ' On a delivery note the label count is RMS_ZAVISNI_NIV. For example, 3 keeps
                    ' the row and imports 2 copies.
                    If VD = RacunarskaManagerVrstaDokumenta.Dokument.Otpremnica Then
                        If CInt(DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For j As Integer = 2 To DS.Tables(0).Rows(i)("RMS_ZAVISNI_NIV")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        ' Otherwise the count is input plus output. For example, 5 + 0 gives 4
                        ' copies, 5 labels in all; a fractional sum is rounded by CInt.
                        If DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ") <> 0D Then
                            For j As Integer = 2 To CInt(DS.Tables(0).Rows(i)("RMS_ULAZ") + DS.Tables(0).Rows(i)("RMS_IZLAZ"))
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next
            Else
                For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
                    For k As Integer = 0 To DT.Rows.Count - 1
                        ' Both forms of the code are matched because rows returned by the service
                        ' are prefixed, while rows added from the price cache are not.
                        If DS.Tables(0).Rows(i)("RMS_SIFRA") = DT.Rows(k)("SKC_SIFRA") OrElse DS.Tables(0).Rows(i)("RMS_SIFRA") = "Šifra:" & NullToPrazno(DT.Rows(k)("SKC_SIFRA")) Then
                            ' KOL 4 imports 3 copies. A code that appears in several DT rows gets
                            ' copies for each of them.
                            For j As Object = 2 To DT.Rows(k)("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        'korekcija za iznos kada nema barkoda
        For i As Integer = 0 To DS.Tables(0).Rows.Count - 1
            ' Rows still without a barcode get the item's first barcode, looked up by the bare
            ' code.
            Dim Bc As String = NullToPrazno(DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD"))
            If Bc = "" Then
                Dim Sif As String = NullToPrazno(DS.Tables(0).Rows(i)("RMS_SIFRA"))
                ' The caption is removed so that the lookup gets the plain item code.
                If Sif.StartsWith("Šifra:") Then Sif = Sif.Substring("Šifra:".Length)
                Dim bk As New classArtikalBarkodovi(Sif)
                DS.Tables(0).Rows(i)("RMS_UNESENIBARKOD") = bk.DajPrviBarKod_LINQ
                bk.Dispose()
            End If
        Next
        DS.AcceptChanges()
        RmIzvjestaji1.Tables.Clear()
        ' A copy is added because DS is disposed next and a table cannot sit in two DataSets; the
        ' previous tables are cleared first so only this one is bound.
        RmIzvjestaji1.Tables.Add(DS.Tables("RobnoTablica").Copy)
        DS.Dispose()
        ' The header shows the current company's name, address, phone and ID number.
        lblMojaFirma.Text = GetFirma.FirmaIme & ", " & GetFirma.Adresa & " " & GetFirma.ZIP & " " & GetFirma.GradIme
        lblMojaFirma2.Text = "Tel " & GetFirma.Tel & ", ID Broj:" & GetFirma.JIB
    End Sub
End Class
