' Builds a grid of HTML price labels for an XtraReport from either a stored document (RMZ_ID) or a
' caller-supplied price-list table (DT). The constructor first sizes and places the label
' controls, then loads rows from the CloudRMServisi web service and overlays prices and barcodes.
' It then appends extra copies of rows for package or quantity printing. Finally it fills a text
' template per row and hands the result to the report as a single table. Every step works on the
' first table of the returned data set, and any service error stops construction early with the
' designer data left in place.
Imports DevExpress.XtraReports.UI

Public Class RMLabeleReportA4HTML

    Sub New(ByVal RMZ_ID As Integer, VS As Short, Sort As String,
            isKolicinske As Boolean,
            isPaketi As Boolean,
            Optional DT As DataTable = Nothing,
            Optional Sklad As Short = 0,
            Optional PozivIzPomDok As Boolean = False,
            Optional TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.",
            Optional VD As Short = 0,
            Optional KaoMPC As Boolean = False,
            Optional ZebraMarginLeft As Integer = 0,
            Optional ZebraMarginRight As Integer = 0,
            Optional ZebraMarginTop As Integer = 0,
            Optional ZebraMarginBottom As Integer = 0,
            Optional ZebraWidth As Integer = 450,
            Optional ZebraHeight As Integer = 450,
            Optional ZebraFontName As String = "Tahoma",
            Optional ZebraFontSize As Integer = 6,
            Optional ZebraTemp As String = "",
            Optional PrikaziEAN13 As Boolean = True,
            Optional PrikaziCode128 As Boolean = True,
            Optional DuzinaNaziva As Integer = 0,
            Optional EAN13LocationVelicina As String = "",
            Optional Code128LocationVelicina As String = "",
            Optional Horizontalno As Integer = 3,
            Optional Vertikalno As Integer = 5)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Ubacuje dodatni artikl ako je Pakovanje zbrojeno s ulazom i izlazom manja vrijednost od pakovanja
        '-----------------------------------------------------------------------------------------
        Dim _i As Integer = 0
        Dim _j As Integer = 0
        '-----------------------------------------------------------------------------------------

        Me.Margins = New Printing.Margins(ZebraMarginLeft, ZebraMarginRight, ZebraMarginTop, ZebraMarginBottom)

        ' Each label is one column of a multi-column detail band: ZebraWidth wide, ZebraHeight
        ' tall, with Horizontalno labels across a row.
        Me.Detail.MultiColumn.ColumnWidth = ZebraWidth
        Me.Detail.HeightF = ZebraHeight
        Me.Detail.MultiColumn.ColumnCount = Horizontalno

        ' Controls span the label width minus the left and right margins, e.g. 450 - 10 - 10 =
        ' 430. The text field takes the height that remains after both barcode fields, so it fits
        ' between them.
        Me.fldEAN13.SizeF = New Drawing.SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, Me.fldEAN13.SizeF.Height)
        Me.fldCode128.SizeF = New Drawing.SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, Me.fldCode128.SizeF.Height)
        Me.fldHTMLText.SizeF = New Drawing.SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, (ZebraHeight - ZebraMarginTop - ZebraMarginBottom) - Me.fldEAN13.SizeF.Height - Me.fldCode128.SizeF.Height)

        ' Stacks the Code128 field under the EAN13 field and the text, so its Y equals the two
        ' heights above it added together.
        Me.fldCode128.LocationF = New Drawing.PointF(0, Me.fldEAN13.SizeF.Height + Me.fldHTMLText.SizeF.Height)
        If PrikaziEAN13 = False Then Me.fldEAN13.Visible = False
        If PrikaziCode128 = False Then Me.fldCode128.Visible = False

        ' Without the EAN13, the text starts at the top and takes the EAN13 height, plus the
        ' Code128 height when that is hidden too, for example 358 + 46 + 46 = 450.
        If PrikaziEAN13 = False Then
            Me.fldHTMLText.LocationF = New Drawing.Point(0, 0)
            Me.fldHTMLText.HeightF = Me.fldHTMLText.HeightF + Me.fldEAN13.HeightF
            If PrikaziCode128 = False Then Me.fldHTMLText.HeightF = Me.fldHTMLText.HeightF + Me.fldCode128.HeightF
        End If

        ' A custom placement is four comma-separated numbers, "x,y,width,height", parsed with the
        ' current culture. Too few parts or a non-number is silently ignored, which leaves the
        ' default layout or whatever was already set before the failure.
        If PrikaziEAN13 = True AndAlso EAN13LocationVelicina <> "" Then
            Try
                Dim s As String() = EAN13LocationVelicina.Split(",")
                Me.fldEAN13.LocationF = New Drawing.PointF(CType(s(0).ToString, Single), CType(s(1).ToString, Single))
                Me.fldEAN13.SizeF = New Drawing.SizeF(CType(s(2).ToString, Single), CType(s(3).ToString, Single))
                ' Bringing the barcode to the front keeps it visible over the text, which is moved
                ' to the top and may overlap it.
                Me.fldEAN13.BringToFront()
                Me.fldHTMLText.LocationF = New Drawing.Point(0, 0)
            Catch : End Try
        End If
        ' Same "x,y,width,height" format as the EAN13 placement, and the same silent fallback on
        ' bad input.
        If PrikaziCode128 = True AndAlso Code128LocationVelicina <> "" Then
            Try
                Dim s As String() = Code128LocationVelicina.Split(",")
                Me.fldCode128.LocationF = New Drawing.PointF(CType(s(0).ToString, Single), CType(s(1).ToString, Single))
                Me.fldCode128.SizeF = New Drawing.SizeF(CType(s(2).ToString, Single), CType(s(3).ToString, Single))
                Me.fldCode128.BringToFront()
            Catch : End Try
        End If

        'punjenje podataka sa servisa
        Dim ds As New DataSet("Izvjestaji1")

        '------------------------------------------------------------------------------------------
        Dim srv As New CloudRMServisi.CloudRMServisiClient()
        ' This name is only used to label errors reported from the document-load path.
        Const cFunctionName As String = "RMLabeleReport12x5"
        Dim Poruka As String = String.Empty
        ' Uses the global auto-login credentials, and an endpoint address looked up by service
        ' name, so the client reaches the configured host rather than its built-in default.
        srv.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        srv.ClientCredentials.UserName.Password = gAutoLoginPassword
        srv.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))

        ' Two data sources: with no DT the labels come from the stored document RMZ_ID, and with
        ' DT they come from the price-list rows, priced by warehouse Sklad.
        If DT Is Nothing Then
            Try

                Dim EncryptedSort As String = ""
                Dim SifraSort As String = ""
                EncryptedSort = EncryptString(Sort, SifraSort)
                ' What is sent is SifraSort followed by the encrypted sort text, in that order.
                EncryptedSort = SifraSort & EncryptedSort

                ds = srv.PrintLabele(gFirmaGUID, RMZ_ID, EncryptedSort, Poruka)
                srv.Close()
                ' The service returns errors in Poruka rather than throwing; any non-empty message
                ' is shown and construction stops before the report data is replaced.
                If Not String.IsNullOrEmpty(Poruka) Then
                    WarningMessage(Poruka)
                    Exit Sub
                End If
            Catch ex As Exception
                ' After a failed call the channel is aborted rather than closed, and the error is
                ' reported under cFunctionName.
                srv.Abort()
                GlobalServiceMessage(cFunctionName, ex.ToString)
                Exit Sub
            End Try
        Else
            Try
                Dim _dsSend As New DataSet("DS")
                Dim _dt As New DataTable
                ' A copy is sent so the caller's table is neither renamed nor attached to another
                ' DataSet, since a DataTable can belong to only one.
                _dt = DT.Copy
                _dt.TableName = "DT"
                _dsSend.Tables.Add(_dt)

                ds = srv.PrintLabele_Cjenovnik(gFirmaGUID, _dsSend, Sklad, VS, Poruka)
                srv.Close()
                _dsSend.Dispose()
                If Not String.IsNullOrEmpty(Poruka) Then
                    WarningMessage(Poruka)
                    Exit Sub
                End If

                ' For the price list, service prices are replaced by the caller's prices, matched
                ' on code: SKC_CIJENA goes to VPC and SKC_CIJENADRUGA to MPC. Only the first
                ' matching DT row is used. This is skipped when VS is 2 or the call comes from an
                ' auxiliary document.
                If VS <> 2 Then
                    If PozivIzPomDok = False Then
                        '-----------------------------------------------------------------------------------------
                        For _i = 0 To ds.Tables(0).Rows.Count - 1
                            For _j = 0 To DT.Rows.Count - 1
                                If ds.Tables(0).Rows(_i)("RMS_SIFRA") = DT.Rows(_j)("SKC_SIFRA") Then
                                    ds.Tables(0).Rows(_i)("RMS_VPC") = DT.Rows(_j)("SKC_CIJENA")
                                    ds.Tables(0).Rows(_i)("RMS_MPC") = DT.Rows(_j)("SKC_CIJENADRUGA")
                                    Exit For
                                End If
                            Next
                        Next
                        '-----------------------------------------------------------------------------------------
                    End If
                End If
            Catch ex As Exception
                srv.Abort()
                GlobalServiceMessage("RMLabeleReportA4HTML", ex.ToString)
                Exit Sub
            End Try

        End If

        ' The entered barcode is taken from DT's UNESENIBARKOD column, so this path reads DT and
        ' expects a table to have been passed.
        If PozivIzPomDok = True Then
            For _i = 0 To ds.Tables(0).Rows.Count - 1
                For _j = 0 To DT.Rows.Count - 1
                    If ds.Tables(0).Rows(_i)("RMS_SIFRA") = DT.Rows(_j)("SKC_SIFRA") Then
                        ds.Tables(0).Rows(_i)("RMS_UNESENIBARKOD") = DT.Rows(_j)("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            ' Otherwise each row gets its article's first barcode. Any failure there ends
            ' construction without a message, and the helper is disposed on both paths.
            For _i = 0 To ds.Tables(0).Rows.Count - 1
                Dim _artikalBarkodovi As classArtikalBarkodovi
                _artikalBarkodovi = New classArtikalBarkodovi(ds.Tables(0).Rows(_i)("RMS_SIFRA"))
                Try
                    ds.Tables(0).Rows(_i)("RMS_UNESENIBARKOD") = _artikalBarkodovi.DajPrviBarKod_LINQ
                Catch ex As Exception
                    _artikalBarkodovi.Dispose()
                    Exit Sub
                End Try
                _artikalBarkodovi.Dispose()
            Next
        End If
        ' Accepting changes marks all the edits as current before later passes read and import
        ' rows.
        ds.AcceptChanges()

        'ovi IF-ovi s obzirom na VS
        If VS <> 2 Then
            ' The wholesale and retail prices are swapped per row, so the template's [VPC] and
            ' [MPC] trade places. For example, VPC 10 and MPC 12.5 become VPC 12.5 and MPC 10.
            If KaoMPC = True Then
                Dim _VPC As Decimal = 0
                For _i = 0 To ds.Tables(0).Rows.Count - 1
                    _VPC = CType(ds.Tables(0).Rows(_i)("RMS_MPC"), Decimal)
                    ds.Tables(0).Rows(_i)("RMS_MPC") = ds.Tables(0).Rows(_i)("RMS_VPC")
                    ds.Tables(0).Rows(_i)("RMS_VPC") = _VPC
                Next
                ds.AcceptChanges()
            End If
        End If

        ' Price-list items that matched no service row by code are added from the warehouse price
        ' cache, keyed by (Sklad, code). Items missing from the cache are skipped.
        If DT IsNot Nothing Then
            Dim _vecPostoji As Boolean = False
            Dim _keys(1) As Object
            For _i = 0 To DT.Rows.Count - 1
                _vecPostoji = False
                For _j = 0 To ds.Tables(0).Rows.Count - 1
                    If DT.Rows(_i)("SKC_SIFRA") = ds.Tables(0).Rows(_j)("RMS_SIFRA") Then
                        _vecPostoji = True
                        Exit For
                    End If
                Next
                If _vecPostoji = False Then
                    _keys(0) = Sklad
                    _keys(1) = DT.Rows(_i)("SKC_SIFRA")
                    ' The cache is searched by its two-part key, (warehouse, code).
                    Dim _drCijena As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(_keys)
                    If _drCijena IsNot Nothing Then
                        Dim dr As DataRow
                        dr = ds.Tables(0).NewRow
                        dr("RMS_SIFRA") = _drCijena("SKC_SIFRA")
                        ' Document fields that the cache does not hold are set to a single space.
                        ' These rows are added after the barcode pass, so their [BARKOD] is that
                        ' space.
                        dr("RMZ_DOK") = " "
                        dr("ART_NAZIV") = _drCijena("ART_NAZIV")
                        dr("RMZ_TKM") = " "
                        dr("RMS_UNESENIBARKOD") = " "
                        dr("ART_PAKOVANJE") = _drCijena("ART_PAKOVANJE")
                        dr("ART_JM") = _drCijena("ART_JM")
                        dr("RMS_VPC") = _drCijena("SKC_CIJENABEZ")
                        dr("RMS_MPC") = _drCijena("SKC_CIJENASA")
                        ds.Tables(0).Rows.Add(dr)
                    End If
                End If
            Next
        End If

        ' Ubacuje dodatni artikl ako je Pakovanje zbrojeno s ulazom i izlazom manja vrijednost od pakovanja
        '-----------------------------------------------------------------------------------------
        If isPaketi Then
            ' A VB For bound is read once, so rows appended by ImportRow inside these loops are
            ' not revisited by the same loop.
            If DT Is Nothing Then
                For _i = 0 To ds.Tables(0).Rows.Count - 1
                    If ds.Tables(0).Rows(_i)("RMS_ULAZ") + ds.Tables(0).Rows(_i)("RMS_IZLAZ") <> 0D Then
                        ' A zero package size is stored as 1, which avoids division by zero.
                        ' Imported copies carry that 1 as well.
                        If ds.Tables(0).Rows(_i)("ART_PAKOVANJE") = 0D Then
                            ds.Tables(0).Rows(_i)("ART_PAKOVANJE") = 1
                        End If
                        ' The row itself is one label, so copies start at 2. The division is
                        ' floating point and the bound is rounded up. For example, in 12 +
                        ' out 0 with a package of 5 gives 2.4, so 3 labels.
                        For _j = 2 To CInt(Math.Ceiling(CInt(ds.Tables(0).Rows(_i)("RMS_ULAZ") + ds.Tables(0).Rows(_i)("RMS_IZLAZ")) / ds.Tables(0).Rows(_i)("ART_PAKOVANJE")))
                            ds.Tables(0).ImportRow(ds.Tables(0).Rows(_i))
                        Next
                    End If
                Next
            Else
                ' For a price list the label count comes from DT's KOL column, not from document
                ' in/out quantities.
                For _i = 0 To ds.Tables(0).Rows.Count - 1
                    For _j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(_i)("RMS_SIFRA") = DT.Rows(_j)("SKC_SIFRA") Then
                            If ds.Tables(0).Rows(_i)("ART_PAKOVANJE") = 0D Then
                                ds.Tables(0).Rows(_i)("ART_PAKOVANJE") = 1
                            End If
                            ' The quotient is rounded up: KOL 10 with a package of 4
                            ' gives 2.5, so 3 labels. Duplicate codes in DT each add their own
                            ' copies.
                            Dim _brPak As Integer = CInt(Math.Ceiling(DT.Rows(_j)("KOL") / ds.Tables(0).Rows(_i)("ART_PAKOVANJE")))
                            For _k = 2 To _brPak
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(_i))
                            Next
                        End If
                    Next
                Next
            End If
        End If
        '-----------------------------------------------------------------------------------------
        ' QuantityPrint
        '-----------------------------------------------------------------------------------------
        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            ' For a document the copy count depends on the document type VD. Type 72 uses
            ' RMS_ZAVISNI_NIV, and any other type uses in plus out. For example, in 3 and out 0
            ' imports 2 copies, giving 3 labels.
            If DT Is Nothing Then
                For _i = 0 To ds.Tables(0).Rows.Count - 1
                    If VD = 72 Then
                        If CInt(ds.Tables(0).Rows(_i)("RMS_ZAVISNI_NIV")) > 0 Then
                            For _j = 2 To ds.Tables(0).Rows(_i)("RMS_ZAVISNI_NIV")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(_i))
                            Next
                        End If
                    Else
                        If ds.Tables(0).Rows(_i)("RMS_ULAZ") + ds.Tables(0).Rows(_i)("RMS_IZLAZ") <> 0D Then
                            ' A sum of 1 or below, including a negative one, runs the loop zero
                            ' times, so the row prints once.
                            For _j = 2 To ds.Tables(0).Rows(_i)("RMS_ULAZ") + ds.Tables(0).Rows(_i)("RMS_IZLAZ")
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(_i))
                            Next
                        End If
                    End If

                Next
            Else
                ' With a price list this pass runs even after the package pass. Its bound is taken
                ' after those imports, so rows already copied by the package pass are multiplied
                ' here too.
                For _i = 0 To ds.Tables(0).Rows.Count - 1
                    For _j = 0 To DT.Rows.Count - 1
                        If ds.Tables(0).Rows(_i)("RMS_SIFRA") = DT.Rows(_j)("SKC_SIFRA") Then
                            ' KOL copies per matching DT row. A KOL of 0 or 1 leaves the single
                            ' original row.
                            For _k = 2 To DT.Rows(_j)("KOL") Step 1
                                ds.Tables(0).ImportRow(ds.Tables(0).Rows(_i))
                            Next
                        End If
                    Next
                Next
            End If

        End If

        ' RMS_SERBR is overwritten with the year of the document date, which feeds [GODINA]. Rows
        ' with no date get an empty string.
        For _i = 0 To ds.Tables(0).Rows.Count - 1
            If NullToPrazno(ds.Tables(0).Rows(_i)("RMZ_DATDOK")) = "" Then
                ds.Tables(0).Rows(_i)("RMS_SERBR") = ""
            Else
                ds.Tables(0).Rows(_i)("RMS_SERBR") = Year(ds.Tables(0).Rows(_i)("RMZ_DATDOK"))
            End If
        Next
        ds.AcceptChanges()

        ' The report receives only this table, one row per label: the finished HTML, the barcode
        ' value and the code.
        Dim _dtHTML As DataTable
        _dtHTML = New DataTable("DT")
        _dtHTML.Columns.Add("HTMLText", GetType(System.String))
        _dtHTML.Columns.Add("BARKOD", GetType(System.String))
        _dtHTML.Columns.Add("SIFRA", GetType(System.String))
        Dim _htmlTekst As String = ""
        Dim _sadrzaj As String = ""
        Dim _dr As DataRow

        ''dodano za prikaz kategorije, prodajnog mjesta i unosa
        For _i = 0 To ds.Tables(0).Rows.Count - 1
            ' Every row gets the same category text, TipProizvoda. Addresses gain the email in
            ' parentheses, so address A with email E becomes "A (E)", and the phone gains the
            ' website after a space.
            ds.Tables(0).Rows(_i)("AGP_KATEGORIJA") = TipProizvoda
            ds.Tables(0).Rows(_i)("PR_ADRESA") = ds.Tables(0).Rows(_i)("PR_ADRESA") & " (" & ds.Tables(0).Rows(_i)("PR_EMAIL") & ")"
            ds.Tables(0).Rows(_i)("UV_ADRESA") = ds.Tables(0).Rows(_i)("UV_ADRESA") & " (" & ds.Tables(0).Rows(_i)("UV_EMAIL") & ")"
            ds.Tables(0).Rows(_i)("UV_TEL") = ds.Tables(0).Rows(_i)("UV_TEL") & " " & NullToPrazno(ds.Tables(0).Rows(_i)("UV_WEB"))
        Next
        ds.AcceptChanges()

        ' Each row starts from a fresh copy of the template, and every [TAG] is replaced by a
        ' string Replace, so a tag missing from the template is simply ignored.
        For _i = 0 To ds.Tables(0).Rows.Count - 1
            _htmlTekst = ZebraTemp
            _htmlTekst = _htmlTekst.Replace("[SIFRA]", ds.Tables(0).Rows(_i)("RMS_SIFRA"))
            ' A DuzinaNaziva of 0 means no limit. Otherwise longer names are cut to that many
            ' characters in the row itself, e.g. a 30-character name with a limit of 20 keeps the
            ' first 20.
            If DuzinaNaziva <> 0 Then
                If NullToPrazno(ds.Tables(0).Rows(_i)("ART_NAZIV")).Length > DuzinaNaziva Then
                    ds.Tables(0).Rows(_i)("ART_NAZIV") = ds.Tables(0).Rows(_i)("ART_NAZIV").ToString.Substring(0, DuzinaNaziva)
                End If
            End If
            _htmlTekst = _htmlTekst.Replace("[NAZIV]", ds.Tables(0).Rows(_i)("ART_NAZIV"))
            _htmlTekst = _htmlTekst.Replace("[JM]", ds.Tables(0).Rows(_i)("ART_JM"))
            _htmlTekst = _htmlTekst.Replace("[DOK]", ds.Tables(0).Rows(_i)("RMZ_DOK"))
            ' VPC uses gZ decimal places, while MPC is always shown with 2.
            _htmlTekst = _htmlTekst.Replace("[VPC]", FormatNumber(ds.Tables(0).Rows(_i)("RMS_VPC"), gZ))
            _htmlTekst = _htmlTekst.Replace("[MPC]", FormatNumber(ds.Tables(0).Rows(_i)("RMS_MPC"), 2))
            _htmlTekst = _htmlTekst.Replace("[BARKOD]", NullToPrazno(ds.Tables(0).Rows(_i)("RMS_UNESENIBARKOD")))
            _htmlTekst = _htmlTekst.Replace("[KATBR]", NullToPrazno(ds.Tables(0).Rows(_i)("ART_KATBR")))
            _htmlTekst = _htmlTekst.Replace("[MARKA]", NullToPrazno(ds.Tables(0).Rows(_i)("ART_MARKA")))
            _htmlTekst = _htmlTekst.Replace("[BREND]", NullToPrazno(ds.Tables(0).Rows(_i)("ART_BREND")))
            _htmlTekst = _htmlTekst.Replace("[TK]", NullToPrazno(ds.Tables(0).Rows(_i)("RMZ_TKM")))
            ' The currency is the firm's domestic currency and is the same on every label.
            _htmlTekst = _htmlTekst.Replace("[VAL]", GetFirma.DomVal)
            _htmlTekst = _htmlTekst.Replace("[GRUPA]", NullToPrazno(ds.Tables(0).Rows(_i)("AGP_NAZIV")))
            _htmlTekst = _htmlTekst.Replace("[KATEGORIJA]", NullToPrazno(ds.Tables(0).Rows(_i)("AGP_KATEGORIJA")))

            _htmlTekst = _htmlTekst.Replace("[DRZAVA]", NullToPrazno(ds.Tables(0).Rows(_i)("DRZAVA_PORJEKLA")))
            _htmlTekst = _htmlTekst.Replace("[GODINA]", NullToPrazno(ds.Tables(0).Rows(_i)("RMS_SERBR")))

            _htmlTekst = _htmlTekst.Replace("[PR_NAZIV]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_NAZIV")))
            _htmlTekst = _htmlTekst.Replace("[PR_ADRESA]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_ADRESA")))
            _htmlTekst = _htmlTekst.Replace("[PR_ZIP]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_ZIP")))
            _htmlTekst = _htmlTekst.Replace("[PR_GRAD]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_GRAD")))
            _htmlTekst = _htmlTekst.Replace("[PR_TEL]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_TEL")))
            _htmlTekst = _htmlTekst.Replace("[PR_FAX]", NullToPrazno(ds.Tables(0).Rows(_i)("PR_FAX")))

            _htmlTekst = _htmlTekst.Replace("[UV_NAZIV]", NullToPrazno(ds.Tables(0).Rows(_i)("UV_NAZIV")))
            _htmlTekst = _htmlTekst.Replace("[UV_ADRESA]", NullToPrazno(ds.Tables(0).Rows(_i)("UV_ADRESA")))
            _htmlTekst = _htmlTekst.Replace("[UV_ZIP]", NullToPrazno(ds.Tables(0).Rows(_i)("UV_ZIP")))
            _htmlTekst = _htmlTekst.Replace("[UV_GRAD]", NullToPrazno(ds.Tables(0).Rows(_i)("UV_GRAD")))
            _htmlTekst = _htmlTekst.Replace("[UV_TEL]", NullToPrazno(ds.Tables(0).Rows(_i)("UV_TEL")))

            ' With a warehouse set but no cache row, [LOKACIJA] is removed.
            If Sklad > 0 Then
                Dim _keys(1) As Object
                _keys(0) = Sklad
                _keys(1) = ds.Tables(0).Rows(_i)("RMS_SIFRA")
                ' Looked up per row, so the location text can differ between articles of the same
                ' warehouse.
                _dr = classCjenovnik.cacheSkladCijene.Rows.Find(_keys)
                If _dr IsNot Nothing Then
                    _htmlTekst = _htmlTekst.Replace("[LOKACIJA]", NullToPrazno(_dr("SKC_OPIS")))
                Else
                    _htmlTekst = _htmlTekst.Replace("[LOKACIJA]", "")
                End If
            Else
                _htmlTekst = _htmlTekst.Replace("[LOKACIJA]", "")
            End If
            ' The template is wrapped in a font tag with the configured face and size. The control
            ' font is set to the same size so both agree; this repeats each row with the same
            ' value.
            _sadrzaj = "<font face='" & ZebraFontName & "' size='" & ZebraFontSize & "'>"
            _sadrzaj = _sadrzaj & _htmlTekst & "</font>"
            Me.fldHTMLText.Font = New Drawing.Font(Me.fldHTMLText.Font.Name, CSng(ZebraFontSize), Me.fldHTMLText.Font.Style, Me.fldHTMLText.Font.Unit)

            _dr = _dtHTML.NewRow
            _dr("HTMLText") = _sadrzaj
            ' The barcode is also kept as plain text, apart from the HTML, for the barcode fields
            ' to use.
            _dr("BARKOD") = ds.Tables(0).Rows(_i)("RMS_UNESENIBARKOD")
            _dr("SIFRA") = ds.Tables(0).Rows(_i)("RMS_SIFRA")
            _dtHTML.Rows.Add(_dr)
        Next

        ' Any tables RmIzvjestaji1 held are dropped, so the report shows only the labels built
        ' here.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(_dtHTML)
        ' Everything needed is now copied into the HTML table, so the source data set is disposed.
        ds.Dispose()

    End Sub

End Class
