' Builds the RMFaktura invoice report in its constructor. The data comes from the caller or from
' the CloudRM web service. Every row of its "Faktura" table is then rewritten according to the
' string flags passed in, and a copy of that table is bound to the report's RmIzvjestaji1 source.
' Row rewriting has to come first because the bands print the copy; label texts, column formats,
' band visibility and positions are set afterwards from the same flags and from values on the
' first row. ParMemo picks the header and footer content (logo files from the user's Documents
' folder, a predefined company block, blank spacers or RTF), with classSklad warehouse data
' replacing company data when SKH_InUse is set and the document is not FU. The tax recap is built
' from the "Porezi" table, and an optional electronic seal image is downloaded from the document
' manager service at the very end.
Imports System.ServiceModel
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Commands
Imports DevExpress.XtraPrinting
Imports LineWin.Library
Imports System.IO
Imports DevExpress.Export

Partial Public Class RMFaktura
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Most switches are strings compared with "0", "1", "2" and so on, not booleans, and any value
    ''' not tested falls to the default branch; for example ParNeto "0" leaves prices untouched.
    ''' ParSortBy is an ORDER BY fragment sent to the service and is ignored when sourceDS is
    ''' supplied. Oznaka picks the stamp text and _vrstaDokumenta is the numeric document type.
    ''' </summary>
    Sub New(ByVal sourceDS As DataSet, ByVal isFU As Boolean, ByVal PodVD As String, ByVal DokNaslov As String, ByVal FazID As Integer, Optional ByVal ParDok As String = "1", Optional ByVal ParMemo As String = "0", Optional ByVal ParBarKod As String = "0", Optional ByVal ParPrimalac As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParSerijski As String = "0", Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal ParPoGrupama As String = "0", Optional ByVal ParNeto As String = "0", Optional ByVal Oznaka As Int16 = 2, Optional ByVal ParPopustInfo As String = "0", Optional ByVal ParPorezInfo As String = "0", Optional ByVal PoGaranciji As String = "0", Optional ByVal _vrstaDokumenta As Int16 = 0, Optional ByVal isSmallFont As String = "0", Optional UgovorInfo As Boolean = True, Optional ElektronskiPecat As Boolean = False)
        ' NOTE : InitializeComponent() call is required for Windows Forms designer support.
        InitializeComponent()
        ' index starts at 0 so the first-row reads below use row 0, and it is reused as the
        ' counter for every later row loop.
        Dim index As Integer = 0
        ' Quantity decimals are capped at 3 for the KOL column format set further down: gK 4 gives
        ' myGK 3 and the format "{0:n3}".
        If gK > 3 Then myGK = 3 Else myGK = gK

        If ParNeto = "2" Then isBruto = True

        ' Grouping by warranty needs the group bands, so it forces ParPoGrupama on and the bands
        ' are kept further down instead of removed; the row loop fills ARTIKAL_GRUPA from the
        ' warranty value.
        If PoGaranciji = "1" Then
            ParPoGrupama = "1"
        End If

        ' Empty placeholder that is replaced either by the service result or by sourceDS.
        Dim DS As New DataSet("RMIzvjestaji1")
        Dim sklad As classSklad = Nothing
        Dim OpisPoreza As String = String.Empty
        Dim NoviRed As Boolean = False


        ' Without a caller-supplied DataSet the data is fetched from the CloudRM service, using
        ' the auto-login credentials and the business-layer address registered for "CloudRM".
        If sourceDS Is Nothing Then

            Dim FRM As New LineWin.CloudRM.CloudRMClient
            FRM.ClientCredentials.UserName.UserName = modConstants.gAutoLoginKorisnik
            FRM.ClientCredentials.UserName.Password = modConstants.gAutoLoginPassword
            FRM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))
            Dim Pass As String = String.Empty
            ' EncryptString gets Pass along with the sort text, and whatever Pass holds afterwards
            ' is put in front of the encrypted text, so the service receives both in a single
            ' argument.
            Dim strSortByEncrypted As String = modPomocneFunkcije.EncryptString(ParSortBy, Pass)
            strSortByEncrypted = Pass & strSortByEncrypted
            Try
                ' Service method choice: a return to supplier uses the Kalk variant, FU documents
                ' the FU variant and every other case the plain one; all three take the firm GUID,
                ' FazID and the encrypted sort.
                If PodVD = "PovratDobavljacu" Then
                    DS = FRM.PrintFaktura_Kalk(modConstants.gFirmaGUID, FazID, strSortByEncrypted)
                ElseIf isFU Then
                    DS = FRM.PrintFaktura_FU(modConstants.gFirmaGUID, FazID, strSortByEncrypted)
                Else

                    DS = FRM.PrintFaktura(modConstants.gFirmaGUID, FazID, strSortByEncrypted)
                End If
                ' Close runs only after a successful call; both catch branches call Abort instead,
                ' because Close on a faulted WCF channel throws.
                FRM.Close()
            Catch ex As System.Net.WebException
                FRM.Abort()
                ' Network failures get the generic web-service message, any other exception is
                ' reported with its full text under the report name.
                modPomocneFunkcije.GlobalWebServiceMessage()
                ' Exit Sub leaves the report as InitializeComponent built it, with no data bound
                ' and none of the label texts below set.
                Exit Sub
            Catch ex As System.Exception
                FRM.Abort()
                modPomocneFunkcije.GlobalServiceMessage("RMFaktura", ex.ToString)
                Exit Sub
            End Try
        Else
            ' A supplied DataSet is used as is and its rows are changed in place; DS refers to the
            ' same object, so the DS.Dispose call further down disposes the caller's DataSet as
            ' well.
            DS = sourceDS
        End If
        Dim strBarKod As String = String.Empty
        Dim strNapomena As String = String.Empty
        ' Konto keeps -1 only when the Faktura table is empty; otherwise row 0 sets it in the
        ' loop.
        Dim Konto As Int16 = -1
        Dim Pdv As Decimal = 0
        Dim PrikazRjesenja As Boolean = False
        Dim Vozac As String = ""
        Dim SkladID As String = ""
        ' Exchange rate used to convert amounts in the ParDok "3" branch; 1 means no conversion.
        Dim ValutnaStavka As Decimal = 1
        If DS.Tables("Faktura").Rows.Count > 0 Then
            ' The rate is looked up for row 0's currency on row 0's DATDOK, and every row is later
            ' divided by this single rate.
            ValutnaStavka = classKursnaLista.GetKursNaDatumLINQ(DS.Tables("Faktura").Rows(0).Item("VALUTA"), CDate(DS.Tables("Faktura").Rows(index).Item("DATDOK")))
            ' An unusable rate (NaN, infinity or 0) falls back to 1, so the divisions below leave
            ' amounts unchanged instead of failing or dividing by zero.
            If Double.IsNaN(ValutnaStavka) Or Double.IsInfinity(ValutnaStavka) Then ValutnaStavka = 1
            If ValutnaStavka = 0 Then ValutnaStavka = 1
            ' An OL-marked first row combined with the licence check switches several header
            ' labels and per-row partner and description fields to the MUP/registration layout
            ' applied later.
            If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("OZNAKA")) = "OL" AndAlso ImaLicencuPeltaVik() Then
                PrikazRjesenja = True
            End If
            ' Row 0's PARTNER_SIFRA is kept for the e-seal footer, where it is looked up as a
            ' partner so its e-mail can be printed.
            SkladID = NullToPrazno(DS.Tables("Faktura").Rows(0).Item("PARTNER_SIFRA"))
        End If

        ' Every change in this pass is written back into the Faktura rows, which are copied into
        ' the report source only after this loop and the note handling.
        For index = 0 To DS.Tables("Faktura").Rows.Count - 1
            strBarKod = String.Empty


            ' Only row 0 sets Konto, and it decides the place of issue for all rows and the
            ' classSklad used for headers, logos and directors.
            If index = 0 Then Konto = DS.Tables("Faktura").Rows(index).Item("KONTO")

            If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("KO")) <> "" Then
                DS.Tables("Faktura").Rows(index).Item("NAPOMENA") = DS.Tables("Faktura").Rows(index).Item("NAPOMENA")
            End If
            ' The discount percentage and description are converted from their stored form to
            ' display form through classPolitike before any later branch reads or clears them.
            DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA") = classPolitike.BazaToDisplay_Broj(DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA"))
            DS.Tables("Faktura").Rows(index).Item("POPUSTOPIS") = classPolitike.BazaToDisplay_Naziv(DS.Tables("Faktura").Rows(index).Item("POPUSTOPIS"))
            ' For two specific firm identifiers, the extra description is blanked on rows whose
            ' article code is B01.
            If gFirmaGUID = "c037aa54f4284b6cbfe53629b4dc7081" Or gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                If DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA") = "B01" Then
                    DS.Tables("Faktura").Rows(index).Item("DODATNIOPIS") = ""
                End If
            End If

            ' ParDok "3" divides prices by the exchange rate, and amounts are rebuilt from the
            ' rounded unit prices rather than divided themselves. Example with rate 1.95583:
            ' CIJENAPOPUSTBEZ 19.5583 becomes 10 and, with KOL 3, IZNOSBEZ becomes 30.00.
            If ParDok = "3" Then
                Dim CijenaPopustBez As Decimal = 0
                Dim CijenaPopustSa As Decimal = 0
                ' The untaxed discounted price keeps gZ decimals and the taxed one is rounded to
                ' 2, matching the column formats set further down.
                CijenaPopustBez = FMDec(DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTBEZ") / ValutnaStavka, gZ)
                CijenaPopustSa = FMDec(DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTSA") / ValutnaStavka, 2)
                DS.Tables("Faktura").Rows(index).Item("CIJENABEZ") = DS.Tables("Faktura").Rows(index).Item("CIJENABEZ") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTBEZ") = CijenaPopustBez
                DS.Tables("Faktura").Rows(index).Item("POREZ") = DS.Tables("Faktura").Rows(index).Item("POREZ") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("POREZ_PRECIZNI") = DS.Tables("Faktura").Rows(index).Item("POREZ_PRECIZNI") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("CIJENASA") = DS.Tables("Faktura").Rows(index).Item("CIJENASA") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTSA") = CijenaPopustSa
                DS.Tables("Faktura").Rows(index).Item("IZNOSBEZ") = FMDec(DS.Tables("Faktura").Rows(index).Item("KOL") * CijenaPopustBez, 2)
                DS.Tables("Faktura").Rows(index).Item("IZNOSSA") = FMDec(DS.Tables("Faktura").Rows(index).Item("KOL") * CijenaPopustSa, 2)
                DS.Tables("Faktura").Rows(index).Item("UPLATA") = DS.Tables("Faktura").Rows(index).Item("UPLATA") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("OSNOVICA") = DS.Tables("Faktura").Rows(index).Item("OSNOVICA") / ValutnaStavka
                DS.Tables("Faktura").Rows(index).Item("POPUST_IZNOS") = DS.Tables("Faktura").Rows(index).Item("POPUST_IZNOS") / ValutnaStavka
                ' For document types 21, 23, 31 and 33, a row with a 0 tax rate shows its taxed
                ' amount equal to its untaxed one, so no rounding gap appears between the two.
                If DS.Tables("Faktura").Rows(index).Item("POREZPOS") = 0 AndAlso (_vrstaDokumenta = 21 Or _vrstaDokumenta = 31 Or _vrstaDokumenta = 23 Or _vrstaDokumenta = 33) Then
                    DS.Tables("Faktura").Rows(index).Item("IZNOSSA") = DS.Tables("Faktura").Rows(index).Item("IZNOSBEZ")
                End If
            Else
                ' Outside ParDok "3" prices stay as stored and the row's currency is replaced by
                ' the firm's domestic one, so the printed currency matches the unconverted
                ' amounts.
                DS.Tables("Faktura").Rows(index).Item("VALUTA") = GetFirma.DomVal
            End If


            ' Both values are the same on every row: the payment method comes from the NP table,
            ' the place of issue from isFU and row 0's Konto.
            DS.Tables("Faktura").Rows(index).Item("NACINPLACANJA") = GetNacinPlacanja(DS.Tables("NP"))
            DS.Tables("Faktura").Rows(index).Item("MJESTOIZDAVANJA") = GetMjestoIzdavanja(isFU, Konto)

            ' ParNeto "1" prints net prices: the discounted prices move into the regular price
            ' columns and every discount field is cleared; the matching column layout is changed
            ' further down.
            If ParNeto = "1" Then
                DS.Tables("Faktura").Rows(index).Item("CIJENABEZ") = DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTBEZ")
                DS.Tables("Faktura").Rows(index).Item("CIJENASA") = DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTSA")
                DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA") = String.Empty
                DS.Tables("Faktura").Rows(index).Item("POPUSTOPIS") = String.Empty
                DS.Tables("Faktura").Rows(index).Item("POPUST") = 0
                DS.Tables("Faktura").Rows(index).Item("POPUSTPOS") = 0
            ElseIf ParNeto = "2" Then
                DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTBEZ") = DS.Tables("Faktura").Rows(index).Item("CIJENABEZ")
                DS.Tables("Faktura").Rows(index).Item("CIJENAPOPUSTSA") = DS.Tables("Faktura").Rows(index).Item("CIJENASA")
                DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA") = String.Empty
                DS.Tables("Faktura").Rows(index).Item("POPUSTOPIS") = String.Empty
                DS.Tables("Faktura").Rows(index).Item("POPUST") = 0
                DS.Tables("Faktura").Rows(index).Item("POPUSTPOS") = 0
                DS.Tables("Faktura").Rows(index).Item("IZNOSBEZ") = FMDec(DS.Tables("Faktura").Rows(index).Item("CIJENABEZ") * DS.Tables("Faktura").Rows(index).Item("KOL"), 2)
                DS.Tables("Faktura").Rows(index).Item("IZNOSSA") = FMDec(DS.Tables("Faktura").Rows(index).Item("CIJENASA") * DS.Tables("Faktura").Rows(index).Item("KOL"), 2)
                If DS.Tables("Faktura").Rows(index).Item("POREZPOS") <> 0 Then
                    ' Tax is taken out of the gross amount as rate/(100+rate) and kept at 10
                    ' decimals, so the unit tax below loses no precision.
                    Pdv = FMDec(DS.Tables("Faktura").Rows(index).Item("IZNOSSA") * DS.Tables("Faktura").Rows(index).Item("POREZPOS") / (DS.Tables("Faktura").Rows(index).Item("POREZPOS") + 100), 10)
                Else
                    Pdv = 0
                End If
                ' A zero quantity would divide by zero, so such a row gets a unit tax of 0
                ' instead.
                If DS.Tables("Faktura").Rows(index).Item("KOL") <> 0 Then
                    DS.Tables("Faktura").Rows(index).Item("POREZ") = FMDec(Pdv / DS.Tables("Faktura").Rows(index).Item("KOL"), 10)
                Else
                    DS.Tables("Faktura").Rows(index).Item("POREZ") = 0
                End If
                DS.Tables("Faktura").Rows(index).Item("POREZ_PRECIZNI") = Pdv
                ' Rows with no unit tax have none to take off: their base is their amount.
                If DS.Tables("Faktura").Rows(index).Item("POREZ") <> 0 Then
                    DS.Tables("Faktura").Rows(index).Item("OSNOVICA") = DS.Tables("Faktura").Rows(index).Item("IZNOSSA") - (DS.Tables("Faktura").Rows(index).Item("POREZ") * DS.Tables("Faktura").Rows(index).Item("KOL"))
                Else
                    DS.Tables("Faktura").Rows(index).Item("OSNOVICA") = DS.Tables("Faktura").Rows(index).Item("IZNOSSA")
                End If
            End If

            ' With ParDodatniOpis "1" a comma-separated prefix is built per row in a fixed order:
            ' discount, serial, warranty, expiry, mass/volume, barcode, excise, packs. Example:
            ' discount 10 and serial A1 give "LR(1077):10%, LR(1273):A1" before the old text.
            ' DetailReport visibility is set on every row, and because the flag is the same for
            ' all rows it applies to the whole report.
            If ParDodatniOpis = "1" Then
                DetailReport.Visible = True
                If DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA") <> "" Then
                    strBarKod = LR(1077) + ":" & DS.Tables("Faktura").Rows(index).Item("POPUSTPOSRACUNICA") & "%"
                End If

                ' Serial number and warranty are added only when ParSerijski is also "1" and the
                ' trimmed value is not empty.
                If ParSerijski = "1" Then
                    If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("SERBR").ToString.Trim) <> "" Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(1273) + ":" & DS.Tables("Faktura").Rows(index).Item("SERBR")
                        Else
                            strBarKod = strBarKod & ", " & LR(1273) + ":" & DS.Tables("Faktura").Rows(index).Item("SERBR")
                        End If

                    End If
                    If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("GARANCIJA").ToString.Trim) <> "" Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(345) & ":" & DS.Tables("Faktura").Rows(index).Item("GARANCIJA")
                        Else
                            strBarKod = strBarKod & ", " & LR(345) & ":" & DS.Tables("Faktura").Rows(index).Item("GARANCIJA")
                        End If

                    End If
                End If
                If ParRok = "1" Then
                    If String.IsNullOrEmpty(strBarKod) Then
                        ' A numeric PodVD picks the label LR(1664) for ROKTRAJANJA and a text
                        ' subtype picks LR(1663); the value itself is appended without formatting.
                        If IsNumeric(PodVD) Then
                            strBarKod = LR(1664) + ":" & DS.Tables("Faktura").Rows(index).Item("ROKTRAJANJA")
                        Else

                            strBarKod = LR(1663) + ":" & DS.Tables("Faktura").Rows(index).Item("ROKTRAJANJA")
                        End If

                    Else
                        If IsNumeric(PodVD) Then
                            strBarKod = strBarKod + ", " + LR(1664) + ":" & DS.Tables("Faktura").Rows(index).Item("ROKTRAJANJA")
                        Else
                            strBarKod = strBarKod + ", " + LR(1663) + ":" & DS.Tables("Faktura").Rows(index).Item("ROKTRAJANJA")
                        End If

                    End If
                End If
                ' Mass is added when either net or gross mass is non-zero and is printed as
                ' net/gross with 2 decimals; volume is added on its own when it is non-zero.
                If ParMasaZapremina = "1" Then
                    If DS.Tables("Faktura").Rows(index).Item("MASA") <> 0 Or DS.Tables("Faktura").Rows(index).Item("MASABRUTO") <> 0 Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(342) + ":" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("MASA"), 2) + "/" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("MASABRUTO"), 2)
                        Else
                            strBarKod = strBarKod + ", " + LR(342) + ":" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("MASA"), 2) + "/" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("MASABRUTO"), 2)
                        End If
                    End If
                    If DS.Tables("Faktura").Rows(index).Item("ZAPREMINA") <> 0 Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(1779) + ":" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("ZAPREMINA"), 2)
                        Else
                            strBarKod = strBarKod + ", " + LR(1779) + ":" + FormatNumber(DS.Tables("Faktura").Rows(index).Item("ZAPREMINA"), 2)
                        End If
                    End If
                End If
                ' ParBarKod "1" adds the row's own ARTIKAL_BARKOD when present; "2" always adds
                ' whatever GetBarKodNiz returns for the article code, even when that is empty.
                If ParBarKod = "1" Then
                    If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_BARKOD")) <> "" Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(339) & ":" & DS.Tables("Faktura").Rows(index).Item("ARTIKAL_BARKOD")
                        Else
                            strBarKod = strBarKod & ", " & LR(339) & ":" & DS.Tables("Faktura").Rows(index).Item("ARTIKAL_BARKOD")
                        End If

                    End If

                ElseIf ParBarKod = "2" Then
                    If String.IsNullOrEmpty(strBarKod) Then
                        strBarKod = LR(339) & ":" & GetBarKodNiz(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA"))
                    Else
                        strBarKod = strBarKod & ", " & LR(339) & ":" & GetBarKodNiz(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA"))
                    End If
                End If

                ' Per-row excise is listed only for ParDok "5", the same mode that keeps the
                ' excise and levy totals visible.
                If ParDok = "5" Then
                    If DS.Tables("Faktura").Rows(index).Item("TROSARINA") <> 0 Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = LR(1932) & ":" & FormatNumber(DS.Tables("Faktura").Rows(index).Item("TROSARINA"), 2)
                        Else
                            strBarKod = strBarKod & ", " & LR(1932) & ":" & FormatNumber(DS.Tables("Faktura").Rows(index).Item("TROSARINA"), 2)
                        End If
                    End If
                End If

                ' PAKOVANJE is optional in the table. When it is above 1, the pack count is KOL
                ' divided by it; for example KOL 24 with PAKOVANJE 6 prints Pak:4.00 in the
                ' current number format.
                If DS.Tables("Faktura").Columns.Contains("PAKOVANJE") Then
                    If NullToNula(DS.Tables("Faktura").Rows(index).Item("PAKOVANJE")) > 1 Then
                        If String.IsNullOrEmpty(strBarKod) Then
                            strBarKod = "Pak:" & FormatNumber(DS.Tables("Faktura").Rows(index).Item("KOL") / DS.Tables("Faktura").Rows(index).Item("PAKOVANJE"), 2)
                        Else
                            strBarKod = strBarKod & ", " & "Pak:" & FormatNumber(DS.Tables("Faktura").Rows(index).Item("KOL") / DS.Tables("Faktura").Rows(index).Item("PAKOVANJE"), 2)
                        End If
                    End If
                End If
                ' The prefix is always followed by a space, so a row with nothing to add still
                ' gets a leading space before its description.
                DS.Tables("Faktura").Rows(index).Item("DODATNIOPIS") = strBarKod & " " & DS.Tables("Faktura").Rows(index).Item("DODATNIOPIS")
            Else
                DetailReport.Visible = False
            End If
            ' With the CyteRen licence the catalogue value is put on its own line above the
            ' article code, and the code column header is renamed after the loop. Otherwise OL
            ' mode rewrites the partner ZIP line and appends the article brand.
            If ImaLicencuCyteRen() Then
                DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA") = DS.Tables("Faktura").Rows(index).Item("ARTIKAL_KAT") & vbCrLf & DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA")
            ElseIf PrikazRjesenja Then
                DS.Tables("Faktura").Rows(index).Item("PARTNER_ZIP") = "MUP: " & DS.Tables("Faktura").Rows(index).Item("PARTNER_KANTON") & ", " & DS.Tables("Faktura").Rows(index).Item("PARTNER_GRAD")
                ' A classArtikal is created per row only to read Brend, and it is disposed right
                ' after.
                Dim art As New classArtikal(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA"))
                DS.Tables("Faktura").Rows(index).Item("DODATNIOPIS") = DS.Tables("Faktura").Rows(index).Item("DODATNIOPIS") & " " & art.Brend
                art.Dispose()
            Else
                ' For one specific firm JIB the catalogue column is blanked.
                If GetFirma.JIB = "4227339310008" Then
                    DS.Tables("Faktura").Rows(index).Item("ARTIKAL_KAT") = ""
                End If
            End If

            ' For warranty grouping, ARTIKAL_GRUPA becomes the row's GARANCIJA value followed by
            ' the name of the article looked up by that value; any failure in the lookup is
            ' swallowed and the value stays as set so far.
            If PoGaranciji = "1" Then
                Try
                    DS.Tables("Faktura").Rows(index).Item("ARTIKAL_GRUPA") = NullToPrazno(DS.Tables("Faktura").Rows(index).Item("GARANCIJA"))
                    If DS.Tables("Faktura").Rows(index).Item("ARTIKAL_GRUPA") <> "" Then
                        Dim nGrupa As New classArtikal(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_GRUPA"))
                        DS.Tables("Faktura").Rows(index).Item("ARTIKAL_GRUPA") = DS.Tables("Faktura").Rows(index).Item("ARTIKAL_GRUPA") & " " & nGrupa.Naziv
                        nGrupa.Dispose()
                    End If
                Catch ex As Exception

                End Try
            End If

            ' The raw order number is copied into OZNAKA before NARUDZBA_BROJ gets its label
            ' prefix; a non-empty OZNAKA on row 0 later makes barNaruzdba visible. When a date
            ' exists, the lowercased LR(701) word and the short date are appended.
            If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ")) <> "" Then
                DS.Tables("Faktura").Rows(index).Item("OZNAKA") = DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ")
                DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ") = LR(1172) & ": " & DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ")
                If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("NARUDZBA_DATUM")) <> "" Then
                    DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ") = DS.Tables("Faktura").Rows(index).Item("NARUDZBA_BROJ") & " " & LR(701).ToString.ToLower & " " & FormatDateTime(DS.Tables("Faktura").Rows(index).Item("NARUDZBA_DATUM"), DateFormat.ShortDate)
                End If
            End If
            ' Contract text is built the same way: the LR(2401) label and the number, plus the
            ' lowercased LR(701) word and the short date when UG_DATUMUGOVORA is present.
            If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("UGOVOR")) <> "" Then
                DS.Tables("Faktura").Rows(index).Item("UGOVOR") = LR(2401) & ": " & DS.Tables("Faktura").Rows(index).Item("UGOVOR")
                If NullToPrazno(DS.Tables("Faktura").Rows(index).Item("UG_DATUMUGOVORA")) <> "" Then
                    DS.Tables("Faktura").Rows(index).Item("UGOVOR") = DS.Tables("Faktura").Rows(index).Item("UGOVOR") & " " & LR(701).ToString.ToLower & " " & FormatDateTime(DS.Tables("Faktura").Rows(index).Item("UG_DATUMUGOVORA"), DateFormat.ShortDate)
                End If
            End If
        Next
        ' The driver comes only from row 0: its VOZAC value is looked up as a partner, and the
        ' name feeds the driver labels further down.
        If DS.Tables("Faktura").Rows.Count > 0 AndAlso NullToPrazno(DS.Tables("Faktura").Rows(0).Item("VOZAC")) <> "" Then
            Dim VOZ As New classPartneri(DS.Tables("Faktura").Rows(0).Item("VOZAC"))
            Vozac = NullToPrazno(VOZ.Naziv)
            VOZ.Dispose()
        End If

        ' ParDok "2" hides the delivery-note number and date labels together with two designer
        ' labels.
        If ParDok = "2" Then
            lblOtpremnica.Visible = False
            lblDatumOtpremnice.Visible = False
            XrLabel4.Visible = False
            XrLabel14.Visible = False
        End If

        ' PodVD selects the signatory labels and the fiscal line. Normal invoices print row 0's
        ' fiscal receipt as BF, and reclaimed invoices print KO as BF and the receipt as RF. Any
        ' subtype not listed sets NoviRed, which later suppresses the tax recap and fixes the note
        ' position.
        If PodVD = "Normalna faktura" Then
            lblFakturirao.Text = LR(1533)
            lblDPO.Text = LR(933) & ":"
            If DS.Tables("Faktura").Rows.Count > 0 Then lblFiskalni.Text = "BF:" & DS.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        ElseIf PodVD = "Avansna faktura" Then
            lblFakturirao.Text = LR(1533)
            lblDPO.Text = LR(933) & ":"
            lblFiskalni.Text = ""
        ElseIf PodVD = "Reklamirana faktura" Then
            lblFakturirao.Text = LR(1533)
            lblDPO.Text = LR(933) & ":"
            If DS.Tables("Faktura").Rows.Count > 0 Then lblFiskalni.Text = "BF:" & DS.Tables("Faktura").Rows(0).Item("KO") & "  RF:" & DS.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        ElseIf PodVD = "PovratDobavljacu" Then
            ' A return to supplier renames the buyer, delivery-note and date labels and hides the
            ' order and contract labels.
            lblKupac.Text = LR(497)
            lblOtpremnica.Text = LR(1276)
            lblDatumOtpremnice.Text = LR(939)
            lblFakturirao.Text = LR(1226)
            lblDPO.Text = LR(933) & ":"
            lblFiskalni.Text = " "
            lblNarudzba.Visible = False
            lblNarudzba.Visible = False
            lblUgovor.Visible = False
            lblUgovor.Visible = False
        Else
            lblFakturirao.Text = LR(1226)
            lblDPO.Text = LR(2899) & ":"
            lblFiskalni.Text = " "
            NoviRed = True

        End If
        If DS.Tables("Faktura").Rows.Count > 0 Then
            ' Only row 0's note decides the mode. Text containing "</" or "[" is treated as HTML,
            ' wrapped in a small Tahoma font tag and shown in the rich field instead of the plain
            ' one.
            If NullToPrazno(DS.Tables("Faktura").Rows(0).Item("NAPOMENA")).Contains("</") OrElse NullToPrazno(DS.Tables("Faktura").Rows(0).Item("NAPOMENA")).Contains("[") Then
                fldNapomena.Visible = False
                fldNapomenaRTF.Visible = True
                Dim text$ = ""
                text = "<font face='Tahoma' size='1'>"
                text &= DS.Tables("Faktura").Rows(0).Item("NAPOMENA")
                text += "</font>"
                Me.fldNapomenaRTF.Html = text
            ElseIf NullToPrazno(DS.Tables("Faktura").Rows(0).Item("NAPOMENA")).Contains("{") Then
                Dim tr_sa_pdv = 0D
                Dim ArtRowSmart As DataRow = Nothing
                For index = 0 To DS.Tables("Faktura").Rows.Count - 1
                    ArtRowSmart = classArtikal.cacheArtikli.Rows.Find(DS.Tables("Faktura").Rows(index).Item("ARTIKAL_SIFRA"))
                    If ArtRowSmart IsNot Nothing Then
                        tr_sa_pdv = tr_sa_pdv + (DS.Tables("Faktura").Rows(index).Item("KOL") * ArtRowSmart.Item("ART_TROSARINA"))
                    End If
                Next
                For index = 0 To DS.Tables("Faktura").Rows.Count - 1
                    DS.Tables("Faktura").Rows(index).Item("NAPOMENA") = DS.Tables("Faktura").Rows(index).Item("NAPOMENA").ToString.Replace("{TROSARINA}", FormatNumber(tr_sa_pdv, 2))
                Next
            End If
        End If
        ' Both bars start hidden. The delivery-note bar shows only when OTPREMNICE is set and
        ' differs from the document's own DOK; the order bar shows when OZNAKA is set, which may
        ' be the order number copied in the loop.
        barOtpremnica.Visible = False
        barNaruzdba.Visible = False
        If DS.Tables("Faktura").Rows.Count > 0 Then
            If NullToPrazno(DS.Tables("Faktura").Rows(0).Item("OTPREMNICE")) <> "" AndAlso Not DS.Tables("Faktura").Rows(0).Item("DOK") = DS.Tables("Faktura").Rows(0).Item("OTPREMNICE") Then
                barOtpremnica.Visible = True
            End If
            If NullToPrazno(DS.Tables("Faktura").Rows(0).Item("OZNAKA")) <> "" Then
                barNaruzdba.Visible = True
            End If
        End If
        ' The report binds to a copy of the modified Faktura table, so this step must come after
        ' every row change; any row edit made later would not be printed.
        Me.RmIzvjestaji1.Tables.Clear()
        Me.RmIzvjestaji1.Tables.Add(DS.Tables("Faktura").Copy)
        DS.Dispose()

        Me.lblFirmaNaziv.Text = GetFirma.FirmaIme
        Me.lblFirmaAdresa.Text = GetFirma.Adresa
        Me.lblFirmaZipGrad.Text = GetFirma.ZIP & " " & GetFirma.GradIme
        Me.lblFirmaTel.Text = "Tel:" & GetFirma.Tel & "  Fax:" & GetFirma.Fax
        Me.lblFirmaEMail.Text = GetFirma.Email

        Me.lblFirmaWWW.Text = GetFirma.WWWW
        Me.lblFirmaJIB.Text = GetFirma.JIB
        Me.lblFirmaPIB.Text = GetFirma.PIB
        Me.lblFirmaSud.Text = GetFirma.SUD
        Me.lblRacun1.Text = GetFirma.BankaPlate & " " & GetFirma.RacunPlate
        ' Removes the LR(673) text from the title wherever it occurs.
        DokNaslov = DokNaslov.Replace(LR(673), "")

        Me.lblFaktura.Text = DokNaslov
        Me.lblKupac.Text = LR(495) + ":"

        Me.lblPrimalac.Text = LR(686) + ":"

        Me.lblDatum.Text = LR(261) + ":"

        Me.lblNacinPlacanja.Text = LR(1271) + ":"

        Me.lblMjestoIzdavanja.Text = LR(2160) + ":"

        Me.lblKomercijalist.Text = LR(932) + ":"

        Me.lblNarudzba.Text = LR(1172) + ":"
        Me.lblUgovor.Text = LR(1270) + ":"


        Me.lblOtpremnica.Text = LR(1250) + ":"

        Me.lblDatumOtpremnice.Text = LR(2027) + ":"

        Me.lblValuta.Text = LR(710) + ":"
        Me.lblRBr.Text = LR(2734)
        Me.lblARTIKAL.Text = LR(346)
        Me.lblSIFRA.Text = LR(181)
        Me.lblNAZIV.Text = LR(336)
        Me.lblJM.Text = LR(1073)
        Me.lblKOL.Text = LR(929)
        Me.lblCIJENABEZ.Text = LR(1995)
        Me.lblCIJENASA.Text = LR(1998)
        ' Uses the first four characters of the LR(1077) text, so that text must be at least four
        ' characters long or Substring throws.
        Me.lblPOPUST.Text = LR(1077).Substring(0, 4) + ". %"
        Me.lblCIJENAPOPUSTBEZ.Text = LR(922) & " - " & LR(1077)
        Me.lblCijenaPopustSa.Text = LR(922) & " - " & LR(1077)
        Me.lblCijenaBezCijena.Text = LR(922)
        Me.lblCijenaSaCijena.Text = LR(922)
        Me.lblPOREZ.Text = LR(1970)
        Me.lblPorezIznos.Text = LR(709)
        Me.lblIZNOSBEZ.Text = LR(2031)
        Me.lblIZNOSSA.Text = LR(2032)

        Me.lbsZaokruzenje.Text = LR(2735) & ":"

        Me.lbsIZNOSBEZ.Text = LR(2031) & ":"
        Me.lbsPOREZ.Text = LR(1970) & ":"
        Me.lbsIZNOSSA.Text = LR(2032) & ":"
        ' Document type 22 uses its own label for the discount total.
        If _vrstaDokumenta = 22 Then
            Me.lbsPopust.Text = LR(3232) & ":"
        Else
            Me.lbsPopust.Text = LR(557) & " " & LR(1077) & ":"
        End If
        Me.lbsUplata.Text = LR(1430) & ":"
        Me.lbsZaPlatiti.Text = LR(1431) & ":"
        Me.lblOvlastena.Text = LR(2238)
        ' ParDok "1", "3" and "5" share one receiver label, and every other mode uses LR(917).
        If ParDok = "1" Or ParDok = "3" Or ParDok = "5" Then
            Me.lblPreuzeo.Text = LR(2033)
        Else
            Me.lblPreuzeo.Text = LR(917)
        End If

        ' The invoiced-by name comes from row 0's JUZER. The company director is the default
        ' authorised person and is replaced later by the warehouse director where classSklad is in
        ' use.
        If DS.Tables("Faktura").Rows.Count > 0 Then Me.lblFakturirao2.Text = NullToPrazno(DS.Tables("Faktura").Rows(0).Item("JUZER"))
        Me.lblOvlastena2.Text = GetFirma.Direktor

        Me.lblKorisnik.Text = "lorneTra Cloud korisnik:" & GetFirma.FirmaIme
        Me.lblPNB.Text = LR(699) & ": "
        Me.lblOsnovica.Text = LR(2036) & ": "
        Me.lblZapremina.Text = LR(1779) & ":"
        Me.lblMasa.Text = LR(342) & ":"
        Me.lblTrosarina.Text = LR(1932) & ":" '"Trošarina:"

        Me.lblPrelevman.Text = LR(2026) & ":" 'Prelevman:"

        ' Column formats follow the rounding done in the loop: quantity with myGK decimals,
        ' untaxed unit prices with gZ, everything else with 2.
        Me.fldKOL.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        Me.fldPopust.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Me.fldPOREZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Me.fldCIJENABEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        Me.fldCIJENAPOPUSTBEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        Me.fldIZNOSBEZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Me.fldCIJENASA.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Me.fldCIJENAPOPUSTSA.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        Me.fldIZNOSSA.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        If ParMasaZapremina = "0" Then
            Me.lblZapremina.Visible = False
            Me.sumZapremina.Visible = False
            Me.lblMasa.Visible = False
            Me.sumMasa.Visible = False
            Me.sumMasaBruto.Visible = False
        End If

        ' Without ParDok "5" the excise and levy rows are hidden and the tax recap moves up to
        ' where the excise label stood. The note goes below the recap (its height plus 3) only
        ' when the recap will be printed, that is when NoviRed is False and ParPorezInfo is "1".
        ' If mass/volume is hidden as well, both move further up to the mass label's position.
        If Not ParDok = "5" Then
            Me.lblTrosarina.Visible = False
            Me.sumTrosarina.Visible = False
            Me.lblPrelevman.Visible = False
            Me.sumPrelevman.Visible = False
            lblRekapitulacijaPoreza.LocationF = New Point(0, lblTrosarina.LocationF.Y)
            If Not NoviRed Then
                If ParPorezInfo = "1" Then
                    Me.fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y + lblRekapitulacijaPoreza.HeightF + 3)
                Else
                    Me.fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y)
                End If
            Else
                Me.fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y)
            End If

            If ParMasaZapremina = "0" Then
                lblRekapitulacijaPoreza.LocationF = New Point(0, lblMasa.LocationF.Y)

                If Not NoviRed Then
                    If ParPorezInfo = "1" Then
                        Me.fldNapomena.LocationF = New Point(0, lblMasa.LocationF.Y + lblRekapitulacijaPoreza.HeightF + 3)
                    Else
                        Me.fldNapomena.LocationF = New Point(0, lblMasa.LocationF.Y)
                    End If
                Else
                    Me.fldNapomena.LocationF = New Point(0, lblMasa.LocationF.Y)
                End If
            End If

        End If
        ' Without grouping, the group header and footer bands are removed from the report entirely
        ' rather than hidden.
        If ParPoGrupama = "0" Then
            Me.Bands.Remove(Me.GHGrupa)
            Me.Bands.Remove(Me.GFGrupa)
        Else
            Me.GHGrupa.Visible = True
        End If

        If ParPrimalac = "0" Then

            Me.pnlPrimalac.Visible = False
            Me.lblPrimalac.Visible = False
        End If
        If ParPopustInfo = "0" Then
            Me.lbsPopust.Visible = False
            Me.sumPOPUST.Visible = False
        End If
        ' For net prices, the remaining price fields are widened and moved into the space left by
        ' the hidden list-price and discount columns; the coordinates are report units fitted to
        ' the designer layout.
        If ParNeto = "1" Then
            Me.lblCIJENASA.HeightF = 46.48
            Me.fldCIJENAPOPUSTSA.LocationF = New PointF(536.56, 0)
            Me.fldCIJENAPOPUSTSA.WidthF = 100.21
            Me.lblCijenaSaCijena.Visible = False
            Me.lblCijenaPopustSa.Visible = False
            Me.fldCIJENASA.Visible = False
            Me.lblCijenaBezCijena.Visible = False
            Me.lblPOPUST.Visible = False
            Me.lblCIJENAPOPUSTBEZ.Visible = False
            Me.lblCIJENABEZ.HeightF = 46.48
            Me.fldCIJENABEZ.Visible = False
            Me.fldPopust.Visible = False
            Me.fldCIJENAPOPUSTBEZ.LocationF = New PointF(322.77, 0)
            Me.fldCIJENAPOPUSTBEZ.WidthF = 141.48
            Me.lbsPopust.Visible = False
            Me.sumPOPUST.Visible = False
        End If

        ' Stamp text by Oznaka: 0 is red LR(1528), 1 is blue LR(1529), 3 is green LR(1329); the
        ' default 2 and any other value leave it empty.
        If Oznaka = 0 Then
            lblPecat.Text = LR(1528)
            lblPecat.ForeColor = Color.Red

        ElseIf Oznaka = 1 Then
            lblPecat.Text = LR(1529)
            lblPecat.ForeColor = Color.Blue

        ElseIf Oznaka = 3 Then
            lblPecat.Text = LR(1329)
            lblPecat.ForeColor = Color.Green
        Else
            lblPecat.Text = String.Empty
        End If

        ' ParMemo "0" shows header and footer images. Files are searched in Documents by the first
        ' 10 characters of the firm GUID, then H or F, then the Konto when the warehouse is in
        ' use, then an optional _HQ suffix and the firm's image extension. An _HQ file wins and
        ' switches the picture to zoom sizing; for Konto 5 the order is <prefix>_H_5_HQ<ext>, then
        ' <prefix>_H_5<ext>.
        If ParMemo = "0" Then
            Me.GHLogo.Visible = True
            Me.GHPredefinisano.Visible = False
            Me.GHRTF.Visible = False
            Me.GFLogo.Visible = True

            Dim MemoryStream As New MemoryStream
            Dim MemoryStreamF As New MemoryStream




            sklad = New classSklad(Konto)

            ' A trailing separator is added so the file names can be appended directly.
            Dim mojiDokumenti = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If Not mojiDokumenti.EndsWith(IO.Path.DirectorySeparatorChar) Then
                mojiDokumenti &= IO.Path.DirectorySeparatorChar
            End If
            Try
                If isFU Then ' ***************************** FU
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_HQ" & GetFirma.ImageExtenzija) Then
                        Me.PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        MemoryStream = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_HQ" & GetFirma.ImageExtenzija))
                        MemoryStream.Position = 0
                    Else
                        If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                            MemoryStream = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
                            MemoryStream.Position = 0
                        End If
                    End If
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_HQ" & GetFirma.ImageExtenzija) Then
                        Me.PBBottom.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        MemoryStreamF = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_HQ" & GetFirma.ImageExtenzija))
                        MemoryStreamF.Position = 0
                    Else
                        If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija) Then
                            MemoryStreamF = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija))
                            MemoryStreamF.Position = 0
                        End If
                    End If

                ElseIf sklad.SKH_InUse Then ' ***************************** RM nije FU  
                    Me.lblOvlastena2.Text = sklad.SKH_Direktor
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_" & (CStr(Konto) & "_HQ" & GetFirma.ImageExtenzija)) Then
                        Me.PBTop.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        MemoryStream = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_" & (CStr(Konto) & "_HQ" & GetFirma.ImageExtenzija)))
                        MemoryStream.Position = 0
                    Else
                        If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_" & (CStr(Konto) & GetFirma.ImageExtenzija)) Then
                            MemoryStream = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H_" & (CStr(Konto) & GetFirma.ImageExtenzija)))
                            MemoryStream.Position = 0
                        End If
                    End If
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_" & (CStr(Konto) & "_HQ" & GetFirma.ImageExtenzija)) Then
                        Me.PBBottom.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
                        MemoryStreamF = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_" & (CStr(Konto) & "_HQ" & GetFirma.ImageExtenzija)))
                        MemoryStreamF.Position = 0
                    Else
                        If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_" & (CStr(Konto) & GetFirma.ImageExtenzija)) Then
                            MemoryStreamF = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F_" & (CStr(Konto) & GetFirma.ImageExtenzija)))
                            MemoryStreamF.Position = 0
                        End If
                    End If
                Else ' ***************************** Nije SKHou i FU
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija) Then
                        MemoryStream = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma.ImageExtenzija))
                        MemoryStream.Position = 0
                    End If
                    If File.Exists(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija) Then

                        MemoryStreamF = New MemoryStream(File.ReadAllBytes(mojiDokumenti & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma.ImageExtenzija))
                        MemoryStreamF.Position = 0
                    End If
                End If

                ' An empty stream means no file was found. A missing header image leaves its band
                ' visible, while a missing footer image hides GFLogo.
                If MemoryStream.Length > 0 Then
                    Me.PBTop.Image = Image.FromStream(MemoryStream)
                End If

                If MemoryStreamF.Length > 0 Then
                    Me.PBBottom.Image = Image.FromStream(MemoryStreamF)
                Else
                    Me.GFLogo.Visible = False

                End If

            Catch ex As Exception

            Finally
                ' Any error while reading or decoding the images is ignored, and sklad is disposed
                ' in every case.
                sklad.Dispose()

            End Try

        ElseIf ParMemo = "1" Then
            ' ParMemo "1" uses the predefined text header. Company data set earlier stays unless
            ' the document is not FU and the warehouse is in use, in which case the contact, bank
            ' and director fields are replaced by the warehouse's.
            GHLogo.Visible = False
            GFLogo.Visible = False
            GHRTF.Visible = False
            Me.GHPredefinisano.Visible = True

            If Not isFU Then
                sklad = New classSklad(Konto)
                If sklad.SKH_InUse Then
                    Me.lblFirmaNaziv.Text = sklad.SKH_Naziv
                    Me.lblFirmaAdresa.Text = sklad.SKH_Adresa
                    Me.lblFirmaZipGrad.Text = sklad.SKH_ZIP & " " & sklad.SKH_GradIme
                    Me.lblFirmaTel.Text = "Tel:" & sklad.SKH_Telefon
                    Me.lblFirmaEMail.Text = sklad.SKH_Email
                    Me.lblFirmaWWW.Text = sklad.SKH_WWW
                    Me.lblFirmaJIB.Text = sklad.SKH_JIB
                    Me.lblFirmaSud.Text = sklad.SKH_SUD
                    Me.lblRacun1.Text = sklad.SKH_Banka & " " & sklad.SKH_Racun
                    Me.lblOvlastena2.Text = sklad.SKH_Direktor
                End If
                sklad.Dispose()
            End If
        ElseIf ParMemo = "2" Then ' UGOSTTTELJSKASKALA
            ' ParMemo "2" suppresses logos (1-unit pictures without borders), so the header and
            ' footer bands only reserve space. Each height is the stored height × KOEFREPORTS
            ' minus 40, clamped at 0; a product of 120 gives 80 and a product of 30 gives 0.
            Dim VisinaHLF As Decimal = 0


            GHLogo.Visible = True
            GFLogo.Visible = True
            GHPredefinisano.Visible = False
            GHRTF.Visible = False

            Me.PBTop.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.PBTop.HeightF = 1
            Me.PBBottom.Borders = DevExpress.XtraPrinting.BorderSide.None
            Me.PBBottom.HeightF = 1
            If isFU Then
                VisinaHLF = (GetFirma.VisinaHeader * KOEFREPORTS) - 40
                If VisinaHLF < 0 Then VisinaHLF = 0
                GHLogo.HeightF = VisinaHLF
                VisinaHLF = (GetFirma.VisinaFooter * KOEFREPORTS) - 40
                If VisinaHLF < 0 Then VisinaHLF = 0
                PBBottom.HeightF = VisinaHLF
                GFLogo.HeightF = VisinaHLF

            Else
                sklad = New classSklad(Konto)
                If sklad.SKH_InUse Then
                    VisinaHLF = (sklad.SKH_VisinaHeadera * KOEFREPORTS) - 40
                    If VisinaHLF < 0 Then VisinaHLF = 0
                    GHLogo.HeightF = VisinaHLF

                    VisinaHLF = (sklad.SKH_VisinaFootera * KOEFREPORTS) - 40
                    If VisinaHLF < 0 Then VisinaHLF = 0

                    GFLogo.HeightF = VisinaHLF
                    PBBottom.HeightF = VisinaHLF
                    Me.lblOvlastena2.Text = sklad.SKH_Direktor
                Else
                    VisinaHLF = (GetFirma.VisinaHeader * KOEFREPORTS) - 40
                    If VisinaHLF < 0 Then VisinaHLF = 0
                    GHLogo.HeightF = VisinaHLF

                    VisinaHLF = (GetFirma.VisinaFooter * KOEFREPORTS) - 40
                    If VisinaHLF < 0 Then VisinaHLF = 0

                    GFLogo.HeightF = VisinaHLF
                    PBBottom.HeightF = VisinaHLF
                End If
                sklad.Dispose()
            End If
        ElseIf ParMemo = "3" Then ' RTF
            GHLogo.Visible = False
            GHPredefinisano.Visible = False
            GHRTF.Visible = True
            If isFU Then
                Me.fldRTF.Rtf = GetFirma.RTF
            Else
                sklad = New classSklad(Konto)
                If sklad.SKH_InUse Then
                    Me.fldRTF.Rtf = sklad.SKH_RTF
                Else
                    Me.fldRTF.Rtf = GetFirma.RTF
                End If
                sklad.Dispose()
            End If

        End If
        ' The tax recap is built only when NoviRed is False and ParPorezInfo is "1"; otherwise the
        ' label is emptied and hidden.
        If Not NoviRed Then
            If ParPorezInfo = "1" Then


                Dim TempRedak$ = ""

                ' Each recap line holds the tariff as stored, then the rate, base and tax padded
                ' left to widths 10, 16 and 11, so the values end at the same character column on
                ' every line; rate "17" becomes eight spaces followed by 17.
                OpisPoreza = "Rekapitulacija poreza" + vbCrLf
                TempRedak = ""

                OpisPoreza = OpisPoreza + "Stopa     %        Osnovica        PDV" + vbCrLf

                For index = 0 To DS.Tables("Porezi").Rows.Count - 1
                    TempRedak = DS.Tables("Porezi").Rows(index).Item("RMS_TARIFA")
                    OpisPoreza = OpisPoreza + TempRedak

                    TempRedak = DS.Tables("Porezi").Rows(index).Item("RMS_POREZPOS")
                    OpisPoreza = OpisPoreza + TempRedak.PadLeft(10)

                    TempRedak = DS.Tables("Porezi").Rows(index).Item("Osnovica")
                    OpisPoreza = OpisPoreza + TempRedak.PadLeft(16)

                    TempRedak = DS.Tables("Porezi").Rows(index).Item("Porez")
                    OpisPoreza = OpisPoreza + TempRedak.PadLeft(11) + vbCrLf

                Next
                Me.lblRekapitulacijaPoreza.Text = OpisPoreza
            Else
                Me.lblRekapitulacijaPoreza.Text = String.Empty
                Me.lblRekapitulacijaPoreza.Visible = False

            End If

        Else
            Me.lblRekapitulacijaPoreza.Text = String.Empty
            Me.lblRekapitulacijaPoreza.Visible = False
        End If
        ' Driver labels show only when row 0 named a driver, and for one specific firm GUID the
        ' caption is replaced.
        If Vozac <> "" Then
            Me.lblVozac.Visible = True
            Me.lbnVozac.Visible = True
            Me.lblVozac.Text = LR(367) & ":"
            Me.lbnVozac.Text = Vozac
            If gFirmaGUID = "9de37e6839414ec891de54d46149d0b7" Then
                Me.lblVozac.Text = "Prodavač:"
            End If


        Else
            Me.lblVozac.Visible = False
            Me.lbnVozac.Visible = False
        End If
        If ImaLicencuCyteRen() Then
            Me.lblSIFRA.Text = LR(340) & " " & LR(181)
        End If
        ' OL mode relabels the delivery note, its date and the order as decision, decision date
        ' and registration number.
        If PrikazRjesenja Then
            Me.lblOtpremnica.Text = "Rješenje:"
            Me.lblDatumOtpremnice.Text = "Datum rješenja:"
            Me.lblNarudzba.Text = "Reg.Broj:"
        End If
        ' Small-font mode sets 6-point Tahoma on every detail field listed here.
        If isSmallFont = "1" Then
            Me.fldRBr.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldSIFRA.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldNAZIV.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldJM.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldKOL.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldCIJENABEZ.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldPopust.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldCIJENAPOPUSTBEZ.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldPorezPos.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldPOREZ.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldCIJENASA.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldCIJENAPOPUSTSA.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldIZNOSBEZ.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldIZNOSSA.Font = CreateFont("Tahoma", 6, False, False, False)
            Me.fldKatBr.Font = CreateFont("Tahoma", 6, False, False, False)
        End If
        ' UgovorInfo False hides the contract label no matter what PodVD set.
        If Not UgovorInfo Then Me.lblUgovor.Visible = False

        ' The electronic seal image Secure\potpis_pecat.png is downloaded for the firm and used
        ' only when the result is not Nothing and Message is empty. On success the alternative
        ' footer GFFaktura2 replaces GFFaktura and shows the e-mail of the partner named by row
        ' 0's PARTNER_SIFRA. If anything inside the Try fails, the footer switch is skipped.
        If ElektronskiPecat Then
            Dim CDM As New CloudDocumentManager.CloudDocumentManagerClient
            CDM.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CDM.ClientCredentials.UserName.Password = gAutoLoginPassword
            CDM.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
            Dim Message As String = ""
            Dim Sadrzaj() As Byte = Nothing
            Sadrzaj = CDM.DownloadDocument(gFirmaGUID, "Secure\" & "potpis_pecat" & ".png", Message)
            CDM.Close()
            If Sadrzaj IsNot Nothing AndAlso Message = "" Then
                Dim MemoryStream As New MemoryStream(Sadrzaj)
                MemoryStream.Position = 0
                Try
                    PBFaktura2.Image = Image.FromStream(MemoryStream)
                    If SkladID <> "" Then
                        Dim PARTNER As New classPartneri(SkladID)
                        lblEmailEF.Text = LR(3310) & ": " & PARTNER.Email
                        PARTNER.Dispose()
                    End If
                    GFFaktura2.Visible = True
                    GFFaktura.Visible = False
                Catch ex As Exception

                End Try
            End If

        End If

    End Sub
End Class
