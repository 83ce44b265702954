' Builds a DevExpress label report: the text field and two barcode fields are laid out from the
' page size and margins, the label rows are fetched from a WCF service, and each row becomes one
' HTML text. The rows come either from a document (PrintLabele, sent with an encrypted sort
' string) or from a supplied price-list table (PrintLabele_Cjenovnik). The rows then go through
' fixed steps in this order: barcode fill, price choice, adding price-list items the service did
' not return, copying rows per package or quantity, and text fixes. Each final row fills the
' ZebraTemp template by replacing its bracketed tags. The results, sorted by item code, replace
' the tables of RmIzvjestaji1. A service or barcode error shows a message and ends the constructor
' before that data is replaced.
Imports DevExpress.XtraReports.UI
Imports System.Drawing
Imports DevExpress.XtraPrinting
Public Class RMLabeleReportZebra1
    ''' <summary>
    ''' EAN13LocationVelicina and Code128LocationVelicina take four comma-separated numbers: x, y,
    ''' width and height. DT, when given, needs SKC_SIFRA and KOL columns, and also UNESENIBARKOD
    ''' when PozivIzPomDok is set.
    ''' </summary>
    Public Sub New(
                   ByVal RMZ_ID As Integer,
                   ByVal VS As Short,
                   ByVal Sort As String,
                   ByVal isKolicinske As Boolean,
                   ByVal isPaketi As Boolean,
                   Optional ByVal DT As DataTable = Nothing,
                   Optional ByVal Sklad As Short = 0,
                   Optional ByVal PozivIzPomDok As Boolean = False,
                   Optional ByVal TipProizvoda As String = "Tip proizvoda: Sadržan u nazivu.",
                   Optional ByVal VD As Short = 0,
                   Optional ByVal KaoMPC As Boolean = False,
                   Optional ByVal ZebraMarginLeft As Integer = 0,
                   Optional ByVal ZebraMarginRight As Integer = 0,
                   Optional ByVal ZebraMarginTop As Integer = 0,
                   Optional ByVal ZebraMarginBottom As Integer = 0,
                   Optional ByVal ZebraWidth As Integer = 450,
                   Optional ByVal ZebraHeight As Integer = 450,
                   Optional ByVal ZebraFontName As String = "Tahoma",
                   Optional ByVal ZebraFontSize As Integer = 6,
                   Optional ByVal ZebraTemp As String = "",
                   Optional ByVal PrikaziEAN13 As Boolean = True,
                   Optional ByVal PrikaziCode128 As Boolean = True,
                   Optional ByVal DuzinaNaziva As Integer = 0,
                   Optional ByVal EAN13LocationVelicina As String = "",
                   Optional ByVal Code128LocationVelicina As String = "")

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Margins = New Printing.Margins(ZebraMarginLeft, ZebraMarginRight, ZebraMarginTop, ZebraMarginBottom)
        Me.PageWidth = ZebraWidth
        Me.PageHeight = ZebraHeight
        ' Both barcodes span the full printable width and keep their designed heights.
        fldEAN13.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, fldEAN13.SizeF.Height)
        fldCode128.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, fldCode128.SizeF.Height)
        ' The text fills what is left of the page. With the defaults, 450 - 0 - 0 - 48.2448 - 48.2448 =
        ' 353.51 tenths of a millimetre.
        fldHTMLText.SizeF = New SizeF(ZebraWidth - ZebraMarginLeft - ZebraMarginRight, ZebraHeight - ZebraMarginTop - ZebraMarginBottom - fldEAN13.SizeF.Height - fldCode128.SizeF.Height)
        ' Code128's top is set to EAN13's height plus the text height, which puts it below the
        ' other two fields.
        fldCode128.LocationF = New PointF(0, fldEAN13.SizeF.Height + fldHTMLText.SizeF.Height)

        If PrikaziEAN13 = False Then
            fldEAN13.Visible = False
        End If

        If PrikaziCode128 = False Then
            fldCode128.Visible = False
        End If


        ' When EAN13 is hidden, the text moves to the top and takes over EAN13's height. Code128
        ' keeps the position computed above.
        If PrikaziEAN13 = False Then
            fldHTMLText.LocationF = New PointF(0, 0)
            fldHTMLText.HeightF = fldHTMLText.HeightF + fldEAN13.HeightF
        End If


        ' Custom placement replaces the computed layout, for example "10,5,200,60" puts the field
        ' at 10,5 with size 200 by 60. Any parse or index failure is swallowed. Values assigned
        ' before the failure remain, so a bad string can leave the field partly changed. The text
        ' is moved to the top in this case.
        If PrikaziEAN13 AndAlso EAN13LocationVelicina <> "" Then
            Try
                Dim EAN13LocationVelicinaArr As String() = EAN13LocationVelicina.Split(","c)
                fldEAN13.LocationF = New PointF(EAN13LocationVelicinaArr(0).ToString, EAN13LocationVelicinaArr(1).ToString)
                fldEAN13.SizeF = New SizeF(EAN13LocationVelicinaArr(2).ToString, EAN13LocationVelicinaArr(3).ToString)
                fldEAN13.BringToFront()
                fldHTMLText.LocationF = New PointF(0, 0)
            Catch

            End Try
        End If

        ' Works like the EAN13 placement above, except that the text field is not moved here.
        If PrikaziCode128 AndAlso Code128LocationVelicina <> "" Then
            Try
                Dim Code128LocationVelicinaArr As String() = Code128LocationVelicina.Split(","c)
                fldCode128.LocationF = New PointF(Code128LocationVelicinaArr(0).ToString, Code128LocationVelicinaArr(1).ToString)
                fldCode128.SizeF = New SizeF(Code128LocationVelicinaArr(2).ToString, Code128LocationVelicinaArr(3).ToString)
                fldCode128.BringToFront()
            Catch

            End Try
        End If
        ' DS is replaced by the result of whichever service call below runs.
        Dim DS As New DataSet("Izvjestaji1")

        'CloudRM servis
        Dim cloudRM_WCF As New CloudRMServisi.CloudRMServisiClient
        Dim Error_Renamed As String = String.Empty
        ' Credentials come from the global auto-login values, and the endpoint is looked up by
        ' service name.
        cloudRM_WCF.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cloudRM_WCF.ClientCredentials.UserName.Password = gAutoLoginPassword
        cloudRM_WCF.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi"))
        'CloudRM servis

        If DT Is Nothing Then
            Try
                Dim TorV As String = ""
                Dim EncrSort As String = ""
                ' The sort string is sent in encrypted form: EncrSort is put in front of the
                ' EncryptString result.
                TorV = EncryptString(Sort, EncrSort)
                TorV = EncrSort & TorV
                ' A non-empty Error_Renamed means the service reported a failure without throwing.
                ' The client is closed before that check, so it is closed in both cases. Abort is
                ' used in the Catch because a failed channel may not close cleanly.
                DS = cloudRM_WCF.PrintLabele(gFirmaGUID, RMZ_ID, TorV, Error_Renamed)
                cloudRM_WCF.Close()
                If String.IsNullOrEmpty(Error_Renamed) = False Then
                    WarningMessage(Error_Renamed)
                    Exit Sub
                End If
            Catch ex As Exception
                cloudRM_WCF.Abort()
                GlobalServiceMessage("RMLabeleReport12x5", ex.ToString())
                Exit Sub
            End Try
        Else
            Try
                ' The caller's table is copied and sent as table "DT" inside a new DataSet. The
                ' caller's DT is therefore not renamed, and it is not added to a second DataSet,
                ' which a DataTable cannot belong to.
                Dim DS1 As New DataSet("DS")
                Dim DTKopija As New DataTable
                DTKopija = DT.Copy
                DTKopija.TableName = "DT"
                DS1.Tables.Add(DTKopija)

                DS = cloudRM_WCF.PrintLabele_Cjenovnik(gFirmaGUID, DS1, Sklad, VS, Error_Renamed)
                cloudRM_WCF.Close()

                DS1.Dispose()
                If String.IsNullOrEmpty(Error_Renamed) = False Then
                    WarningMessage(Error_Renamed)
                    Exit Sub
                End If


            Catch ex As Exception
                cloudRM_WCF.Abort()
                GlobalServiceMessage("RMLabeleReport3x7", ex.ToString())
                Exit Sub
            End Try

        End If

        Dim i, j As Integer
        ' With PozivIzPomDok, the barcode comes from the first DT row with the same code, so DT
        ' must be supplied. Rows with no match keep the service's value.
        If PozivIzPomDok = True Then
            For i = 0 To DS.Tables(0).Rows.Count - 1
                For j = 0 To DT.Rows.Count - 1
                    If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                        DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = DT.Rows(j).Item("UNESENIBARKOD")
                        Exit For
                    End If
                Next
            Next
        Else
            For i = 0 To DS.Tables(0).Rows.Count - 1
                ' If reading any barcode fails, a message is shown, construction ends here and the
                ' report's data is not replaced.
                Dim clsBark As New classArtikalBarkodovi(DS.Tables(0).Rows(i).Item("RMS_SIFRA"))
                Try
                    ' The barcode comes from a per-row classArtikalBarkodovi object, which is
                    ' disposed on both the success and the failure path.
                    DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD") = clsBark.DajPrviBarKod_LINQ()
                Catch ex As Exception
                    clsBark.Dispose()
                    WarningMessage(ex.Message)
                    Exit Sub

                End Try
                clsBark.Dispose()
            Next
        End If

        DS.AcceptChanges()
        ' Only VS 2 keeps the service's MPC. For any other VS, unless KaoMPC is set, VPC is copied
        ' into MPC, so [MPC] and the discount below use VPC. For example, VPC 10 with MPC 11.70
        ' prints 10.00.
        Select Case VS
            Case 2
            Case Else
                If KaoMPC Then
                Else
                    For i = 0 To DS.Tables(0).Rows.Count - 1
                        DS.Tables(0).Rows(i).Item("RMS_MPC") = DS.Tables(0).Rows(i).Item("RMS_VPC")
                    Next
                    DS.AcceptChanges()
                End If

        End Select

        ' Price list items whose code is not among the returned rows are
        ' rebuilt from the warehouse price cache. Items missing from the cache get no label. This
        ' runs after the price step, so these rows take the same MPC here.
        If DT IsNot Nothing Then
            Dim Postoji As Boolean
            Dim r As DataRow
            Dim Key(1) As Object
            Dim cr As DataRow

            Postoji = False

            For i = 0 To DT.Rows.Count - 1

                Postoji = False

                For j = 0 To DS.Tables(0).Rows.Count - 1
                    If DT.Rows(i).Item("SKC_SIFRA") = DS.Tables(0).Rows(j).Item("RMS_SIFRA") Then
                        Postoji = True
                        Exit For
                    End If
                Next

                If Postoji = False Then

                    Key(0) = Sklad
                    Key(1) = DT.Rows(i).Item("SKC_SIFRA")

                    ' Find needs the cache's primary key to be warehouse then code, in that order.
                    ' The same Key array is reused for each item.
                    cr = classCjenovnik.cacheSkladCijene.Rows.Find(Key)

                    If cr IsNot Nothing Then

                        ' These rows have no ULAZ or IZLAZ, so the package pass and the document
                        ' quantity pass skip them. In price-list quantity mode they still get KOL
                        ' labels.
                        r = DS.Tables(0).NewRow
                        r.Item("RMS_SIFRA") = cr.Item("SKC_SIFRA")
                        r.Item("RMZ_DOK") = " "
                        r.Item("ART_NAZIV") = cr.Item("ART_NAZIV")
                        r.Item("RMZ_TKM") = " "
                        r.Item("RMS_UNESENIBARKOD") = " "
                        r.Item("ART_PAKOVANJE") = 1
                        r.Item("ART_JM") = cr.Item("ART_JM")
                        r.Item("RMS_VPC") = cr.Item("SKC_CIJENABEZ")
                        r.Item("RMS_MPC") = If(VS <> 2 AndAlso Not KaoMPC, cr.Item("SKC_CIJENABEZ"), cr.Item("SKC_CIJENASA"))

                        DS.Tables(0).Rows.Add(r)

                    End If

                End If

            Next

        End If

        If isPaketi Then
            ' The For bound is evaluated once, so copies appended by ImportRow are not visited
            ' again in this pass.
            For i = 0 To DS.Tables(0).Rows.Count - 1
                If NullToNula(DS.Tables(0).Rows(i).Item("RMS_ULAZ")) + NullToNula(DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) <> 0D Then
                    If DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 0D Then DS.Tables(0).Rows(i).Item("ART_PAKOVANJE") = 1
                    ' The label count is the number of packages, rounded up: ULAZ+IZLAZ, rounded
                    ' to a whole number by CInt, divided by ART_PAKOVANJE. For example, 10 pieces
                    ' in packages of 4 give Ceiling(2.5) = 3, so j runs from 2 to 3 and two copies
                    ' are added next to the original.
                    For j = 2 To CInt(Math.Ceiling(CInt(DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")) / DS.Tables(0).Rows(i).Item("ART_PAKOVANJE")))
                        DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                    Next
                End If

            Next
        End If

        ' When both flags are set for a document, the package pass alone decides the number of labels.
        If isKolicinske AndAlso Not (isPaketi AndAlso DT Is Nothing) Then
            If DT Is Nothing Then
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    ' Document type 72 counts labels by RMS_ZAVISNI_NIV, and other types count by
                    ' ULAZ+IZLAZ. A count of N adds N-1 copies, so a count below 2 adds none.
                    If VD = 72 Then
                        If CInt(DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")) > 0 Then
                            For j = 2 To DS.Tables(0).Rows(i).Item("RMS_ZAVISNI_NIV")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    Else
                        If DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ") <> 0D Then
                            For j = 2 To DS.Tables(0).Rows(i).Item("RMS_ULAZ") + DS.Tables(0).Rows(i).Item("RMS_IZLAZ")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next
                        End If
                    End If

                Next

            Else
                ' With a price list, every DT row whose code matches adds KOL-1 copies, so a code
                ' listed twice in DT is multiplied by both rows. The loop range also includes rows
                ' that the package pass appended.
                For i = 0 To DS.Tables(0).Rows.Count - 1
                    For j = 0 To DT.Rows.Count - 1
                        If DS.Tables(0).Rows(i).Item("RMS_SIFRA") = DT.Rows(j).Item("SKC_SIFRA") Then
                            For k = 2 To DT.Rows(j).Item("KOL")
                                DS.Tables(0).ImportRow(DS.Tables(0).Rows(i))
                            Next

                        End If
                    Next

                Next

            End If
        End If
        ' For VD 72, the old price in RMS_POS_DOKTOR becomes text with two decimals followed by
        ' DomVal; for example, 12.5 becomes "12.50" plus the currency. Unreadable values become 0.
        ' [STARA_C] prints this text.
        If VD = 72 Then
            Dim Staro As Decimal
            For i = 0 To DS.Tables(0).Rows.Count - 1
                Try
                    Staro = StrToDec(DS.Tables(0).Rows(i).Item("RMS_POS_DOKTOR"))
                Catch ex As Exception
                    Staro = 0
                End Try
                DS.Tables(0).Rows(i).Item("RMS_POS_DOKTOR") = FormatNumber(Staro, 2) & " " & GetFirma.DomVal
            Next
            DS.Tables(0).AcceptChanges()
            DS.AcceptChanges()

        End If
        ' RMS_SERBR is reused to hold the document date's year for [GODINA], or an empty string
        ' when the row has no date.
        For i = 0 To DS.Tables(0).Rows.Count - 1
            If NullToPrazno(DS.Tables(0).Rows(i).Item("RMZ_DATDOK")) = "" Then
                DS.Tables(0).Rows(i).Item("RMS_SERBR") = ""
            Else
                DS.Tables(0).Rows(i).Item("RMS_SERBR") = Year(DS.Tables(0).Rows(i).Item("RMZ_DATDOK"))
            End If
        Next
        DS.AcceptChanges()
        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' Email is appended in parentheses to both addresses, and the web address is appended
            ' after the phone. This is done once per row, copies included.
            DS.Tables(0).Rows(i).Item("AGP_KATEGORIJA") = TipProizvoda
            DS.Tables(0).Rows(i).Item("PR_ADRESA") = DS.Tables(0).Rows(i).Item("PR_ADRESA") & " (" & DS.Tables(0).Rows(i).Item("PR_EMAIL") & ")"
            DS.Tables(0).Rows(i).Item("UV_ADRESA") = DS.Tables(0).Rows(i).Item("UV_ADRESA") & " (" & DS.Tables(0).Rows(i).Item("UV_EMAIL") & ")"
            DS.Tables(0).Rows(i).Item("UV_TEL") = DS.Tables(0).Rows(i).Item("UV_TEL") & " " & NullToPrazno(DS.Tables(0).Rows(i).Item("UV_WEB"))

        Next
        DS.AcceptChanges()
        ' One output row per label: the filled HTML, the barcode value, and the item code used for
        ' sorting.
        Dim DT1 As DataTable
        DT1 = New DataTable("DT")
        DT1.Columns.Add("HTMLText", GetType(System.String))
        DT1.Columns.Add("BARKOD", GetType(System.String))
        DT1.Columns.Add("SIFRA", GetType(System.String))
        Dim RSTR As String = ""
        Dim Rek As String = ""
        Dim r1 As DataRow
        For i = 0 To DS.Tables(0).Rows.Count - 1
            ' Tags missing from ZebraTemp are simply not found. An empty template gives labels
            ' that hold only the font tags.
            RSTR = ZebraTemp

            RSTR = RSTR.Replace("[SIFRA]", DS.Tables(0).Rows(i).Item("RMS_SIFRA"))
            ' Truncating the name also overwrites ART_NAZIV in DS.
            If DuzinaNaziva > 0 Then
                If NullToPrazno(DS.Tables(0).Rows(i).Item("ART_NAZIV")).Length > DuzinaNaziva Then

                    DS.Tables(0).Rows(i).Item("ART_NAZIV") = DS.Tables(0).Rows(i).Item("ART_NAZIV").ToString.Substring(0, DuzinaNaziva)
                End If
            End If

            RSTR = RSTR.Replace("[NAZIV]", DS.Tables(0).Rows(i).Item("ART_NAZIV"))
            RSTR = RSTR.Replace("[JM]", DS.Tables(0).Rows(i).Item("ART_JM"))
            RSTR = RSTR.Replace("[DOK]", DS.Tables(0).Rows(i).Item("RMZ_DOK"))
            ' VPC uses gZ decimal places, while MPC always uses two.
            RSTR = RSTR.Replace("[VPC]", FormatNumber(DS.Tables(0).Rows(i).Item("RMS_VPC"), gZ))
            RSTR = RSTR.Replace("[MPC]", FormatNumber(DS.Tables(0).Rows(i).Item("RMS_MPC"), 2))
            RSTR = RSTR.Replace("[BARKOD]", NullToPrazno(DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")))
            RSTR = RSTR.Replace("[KATBR]", NullToPrazno(DS.Tables(0).Rows(i).Item("ART_KATBR")))
            RSTR = RSTR.Replace("[MARKA]", NullToPrazno(DS.Tables(0).Rows(i).Item("ART_MARKA")))
            RSTR = RSTR.Replace("[BREND]", NullToPrazno(DS.Tables(0).Rows(i).Item("ART_BREND")))
            RSTR = RSTR.Replace("[TK]", NullToPrazno(DS.Tables(0).Rows(i).Item("RMZ_TKM")))
            RSTR = RSTR.Replace("[VAL]", GetFirma.DomVal)
            RSTR = RSTR.Replace("[GRUPA]", NullToPrazno(DS.Tables(0).Rows(i).Item("AGP_NAZIV")))
            RSTR = RSTR.Replace("[KATEGORIJA]", NullToPrazno(DS.Tables(0).Rows(i).Item("AGP_KATEGORIJA")))
            RSTR = RSTR.Replace("[DRZAVA]", NullToPrazno(DS.Tables(0).Rows(i).Item("DRZAVA_PORJEKLA")))
            RSTR = RSTR.Replace("[GODINA]", NullToPrazno(DS.Tables(0).Rows(i).Item("RMS_SERBR")))
            RSTR = RSTR.Replace("[PR_NAZIV]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_NAZIV")))
            RSTR = RSTR.Replace("[PR_ADRESA]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_ADRESA")))
            RSTR = RSTR.Replace("[PR_ZIP]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_ZIP")))
            RSTR = RSTR.Replace("[PR_GRAD]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_GRAD")))
            RSTR = RSTR.Replace("[PR_TEL]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_TEL")))
            RSTR = RSTR.Replace("[PR_FAX]", NullToPrazno(DS.Tables(0).Rows(i).Item("PR_FAX")))
            RSTR = RSTR.Replace("[UV_NAZIV]", NullToPrazno(DS.Tables(0).Rows(i).Item("UV_NAZIV")))
            RSTR = RSTR.Replace("[UV_ADRESA]", NullToPrazno(DS.Tables(0).Rows(i).Item("UV_ADRESA")))
            RSTR = RSTR.Replace("[UV_ZIP]", NullToPrazno(DS.Tables(0).Rows(i).Item("UV_ZIP")))
            RSTR = RSTR.Replace("[UV_GRAD]", NullToPrazno(DS.Tables(0).Rows(i).Item("UV_GRAD")))
            RSTR = RSTR.Replace("[UV_TEL]", NullToPrazno(DS.Tables(0).Rows(i).Item("UV_TEL")))
            RSTR = RSTR.Replace("[STARA_C]", NullToPrazno(DS.Tables(0).Rows(i).Item("RMS_POS_DOKTOR")))
            Dim RabatoProcent1 As Decimal = 0
            Dim Staro1 As Decimal = 0
            ' The discount reverses the VD 72 formatting: DomVal is stripped and the rest is
            ' converted back to Decimal, with failure giving 0. With MPC 80 and an old price of
            ' 100, the tag shows 20.00; an old price of 0 leaves the discount at 0.
            Try
                Staro1 = NullToPrazno(DS.Tables(0).Rows(i).Item("RMS_POS_DOKTOR")).ToString.Replace(GetFirma.DomVal, "").Trim
            Catch ex As Exception
                Staro1 = 0
            End Try
            If Staro1 <> 0 Then
                RabatoProcent1 = (1 - (DS.Tables(0).Rows(i).Item("RMS_MPC") / Staro1)) * 100
            End If
            RabatoProcent1 = FMDec(RabatoProcent1, 2)
            RSTR = RSTR.Replace("[POPUST_POS]", FormatNumber(RabatoProcent1, 2))
            ' If Sklad is set but the item is not in the cache, the [LOKACIJA] tag is removed.
            If Sklad > 0 Then
                Dim Key(1) As Object
                Key(0) = Sklad
                Key(1) = DS.Tables(0).Rows(i).Item("RMS_SIFRA")
                ' Uses the same warehouse-then-code key as the cache lookup for missing price-list
                ' items; SKC_OPIS fills [LOKACIJA].
                Dim cr As DataRow = classCjenovnik.cacheSkladCijene.Rows.Find(Key)
                If cr IsNot Nothing Then
                    RSTR = RSTR.Replace("[LOKACIJA]", NullToPrazno(cr.Item("SKC_OPIS")))
                Else
                    RSTR = RSTR.Replace("[LOKACIJA]", "")
                End If
            Else
                RSTR = RSTR.Replace("[LOKACIJA]", "")
            End If


            ' The face and size go only into the font tag around the filled template.
            Rek = "<font face='" & ZebraFontName & "' size='" & ZebraFontSize & "'>"
            Rek &= RSTR
            Rek &= "</font>"

            ' The field's own font gets the same size as the tag. The name, style and unit stay as
            ' designed.
            fldHTMLText.Font = New Font(fldHTMLText.Font.Name, CSng(ZebraFontSize), fldHTMLText.Font.Style, fldHTMLText.Font.Unit)


            r1 = DT1.NewRow
            r1.Item("HTMLText") = Rek
            ' BARKOD and SIFRA are taken from the row as they are, without the NullToPrazno
            ' conversion used for the tags.
            r1.Item("BARKOD") = DS.Tables(0).Rows(i).Item("RMS_UNESENIBARKOD")
            r1.Item("SIFRA") = DS.Tables(0).Rows(i).Item("RMS_SIFRA")
            DT1.Rows.Add(r1)

        Next
        DT1.AcceptChanges()

        ' Sorting by SIFRA groups all copies of an item together. It is a text sort, so "10" comes
        ' before "9". ToTable returns a new table that keeps the name "DT".
        Dim dv As New DataView(DT1)
        dv.Sort = "SIFRA"
        DT1.Dispose()
        DT1 = dv.ToTable
        dv.Dispose()
        DT1.AcceptChanges()
        ' After this, the report's data set holds only this table; anything it held before is
        ' removed.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(DT1)
        DS.Dispose()

    End Sub


End Class
