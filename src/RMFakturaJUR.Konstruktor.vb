' Builds a printable invoice report, taking its data either from the caller or from the CloudRM
' service. The constructor first normalises every Faktura row in place: currency conversion, net
' or gross price modes, the extra description text and the delivery text. It then copies that
' table into the report's own RmIzvjestaji1 data source and fills the localized captions. Its
' string flags then decide which columns, bands and totals are shown. ParMemo picks how the header
' and footer are drawn: logo images, predefined company text, reserved blank space or RTF. A
' fixed-width tax recap can be added at the end.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.IO
Imports System.ServiceModel
Partial Public Class RMFakturaJUR
    Inherits XtraReport

    ''' <summary>
    ''' Five captions, each a digit prefix from "0." to "4." joined to the localized text LR
    ''' returns.
    ''' </summary>
    Dim nizIsporukeStatus() As String = {"0." + LR(1152), "1." + LR(1153), "2." + LR(1154), "3." + LR(2343), "4." + LR(1155)}

    ''' <summary>
    ''' Most Par flags are string switches compared with "0", "1", "2" and so on, rather than
    ''' Booleans. A value the code does not test for gets the same result as the default branch.
    ''' </summary>
    Sub New(ByVal sourceDS As DataSet, ByVal isFU As Boolean, ByVal PodVD As String, ByVal DokNaslov As String, ByVal FazID As Integer, Optional ByVal ParDok As String = "1", Optional ByVal ParMemo As String = "0", Optional ByVal ParBarKod As String = "0",
                   Optional ByVal ParPrimalac As String = "0", Optional ByVal ParRok As String = "0", Optional ByVal ParMasaZapremina As String = "0", Optional ByVal ParDodatniOpis As String = "0", Optional ByVal ParSerijski As String = "0",
                   Optional ByVal ParSortBy As String = "dbo.tblRMSta.RMS_ID ASC", Optional ByVal ParPoGrupama As String = "0", Optional ByVal ParNeto As String = "0", Optional ByVal Oznaka As Short = 2, Optional ByVal ParPopustInfo As String = "0", Optional ByVal ParPorezInfo As String = "0")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Quantity decimals follow gK but are capped at three. For example, gK 5 gives myGK 3, so
        ' quantities are formatted with "{0:n3}" further down.
        If gK > 3 Then
            myGK = 3
        Else
            myGK = gK
        End If

        Dim RMIzvDS As New DataSet("RMIzvjestaji1")

        Dim I As Integer

        Dim mySklad As classSklad

        ' With no dataset from the caller, the data is loaded through the CloudRM client, logged
        ' in with the auto-login account at the URI Get_BL_Service_URI returns.
        If sourceDS Is Nothing = True Then
            Dim CloudClient As CloudRM.CloudRMClient

            CloudClient = New CloudRM.CloudRMClient()
            CloudClient.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            CloudClient.ClientCredentials.UserName.Password = gAutoLoginPassword
            CloudClient.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM"))

            Dim PassPhrase As String = String.Empty
            ' The sort clause is not sent as plain text. EncryptString gets it together with
            ' PassPhrase, and the value sent is PassPhrase followed by the ciphertext.
            Dim myEncrypted_Wrapped_SortBy As String = EncryptString(ParSortBy, PassPhrase)
            myEncrypted_Wrapped_SortBy = PassPhrase & myEncrypted_Wrapped_SortBy

            Try
                ' isFU picks which of the two service print calls supplies the invoice data. Both
                ' take the same firm GUID, document ID and wrapped sort clause.
                If isFU = True Then
                    RMIzvDS = CloudClient.PrintFaktura_FU(gFirmaGUID, FazID, myEncrypted_Wrapped_SortBy)
                Else
                    RMIzvDS = CloudClient.PrintFaktura(gFirmaGUID, FazID, myEncrypted_Wrapped_SortBy)
                End If

                ' On success the channel is closed normally. On failure it is aborted, because a
                ' faulted WCF channel cannot be closed cleanly.
                CloudClient.Close()
            Catch ex As System.Net.WebException
                ' A network failure and any other exception both show a message and return from
                ' the constructor. None of the captions, bindings or layout below is then set.
                CloudClient.Abort()
                GlobalWebServiceMessage()
                Return
            Catch ex As Exception
                CloudClient.Abort()
                GlobalServiceMessage("RMFaktura", ex.ToString)
                Return
            End Try

        Else
            RMIzvDS = sourceDS
        End If

        I = 0

        Dim PodaciOKupcu As String = String.Empty

        Dim myDodatniOpis As String = String.Empty
        Dim myKUP As Short = -1    'Kupac konto
        Dim myOdjeljak As String = ""
        Dim JeLiPDV_OR As Boolean = False

        Dim DecimalniDio As Decimal = 0

        Dim KOE_VAL As Decimal = 1

        ' The currency and document date come from the first row only. The rate found here is used
        ' for every row.
        If RMIzvDS.Tables("Faktura").Rows.Count > 0 Then
            Dim myValuta As String = RMIzvDS.Tables("Faktura").Rows(0).Item("VALUTA")
            Dim TrenutniDatumDok As Date = CDate(RMIzvDS.Tables("Faktura").Rows(I).Item("DATDOK"))

            KOE_VAL = classKursnaLista.GetKursNaDatumLINQ(myValuta, TrenutniDatumDok)

            ' A rate of zero is replaced by 1, so the divisions below can never divide by zero.
            ' For example, no rate found for the date prints the amounts unchanged.
            If Double.IsNaN(KOE_VAL) = True Or Double.IsInfinity(KOE_VAL) = True Then
                KOE_VAL = 1
            ElseIf KOE_VAL = 0 Then
                KOE_VAL = 1
            End If
        End If


        ' Each row of the Faktura table is rewritten in place before the table is copied into the
        ' report.
        For I = 0 To RMIzvDS.Tables("Faktura").Rows.Count - 1
            myDodatniOpis = String.Empty

            ' The account (KONTO) is read from the first row only. It then selects the delivery
            ' location and, later, the warehouse headers, logos and RTF.
            If I = 0 Then
                myKUP = RMIzvDS.Tables("Faktura").Rows(I).Item("KONTO")
            End If

            If NullToPrazno(RMIzvDS.Tables("Faktura").Rows(I).Item("KO")) <> "" Then
                RMIzvDS.Tables("Faktura").Rows(I).Item("NAPOMENA") = RMIzvDS.Tables("Faktura").Rows(I).Item("NAPOMENA")
            End If

            ' The discount fields are converted from their stored form to the form shown on the
            ' printed document.
            RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA") = classPolitike.BazaToDisplay_Broj(RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA"))
            RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTOPIS") = classPolitike.BazaToDisplay_Naziv(RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTOPIS"))

            ' Document kind "3" converts all money fields into the document currency by dividing
            ' by KOE_VAL. The discounted net price is rounded to gZ places and the gross price to
            ' 2. Line amounts are rebuilt as KOL times those rounded prices so the line totals
            ' agree with the printed unit price. For example, KOL 3 at 33.333 gives IZNOSBEZ
            ' 100.00.
            If ParDok = "3" Then
                Dim myCijenaPopustBezKOL As Decimal = 0
                Dim myCijenaPopustSaKOL As Decimal = 0

                myCijenaPopustBezKOL = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTBEZ") / KOE_VAL, gZ)
                myCijenaPopustSaKOL = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTSA") / KOE_VAL, 2)

                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENABEZ") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENABEZ") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTBEZ") = myCijenaPopustBezKOL
                RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") = RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ_PRECIZNI") = RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ_PRECIZNI") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENASA") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENASA") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTSA") = myCijenaPopustSaKOL

                RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSBEZ") = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("KOL") * myCijenaPopustBezKOL, 2)     'diferencija u cijeni zbog kol??
                RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSSA") = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("KOL") * myCijenaPopustSaKOL, 2)     'diferencija u cijeni zbog kol??

                RMIzvDS.Tables("Faktura").Rows(I).Item("UPLATA") = RMIzvDS.Tables("Faktura").Rows(I).Item("UPLATA") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("OSNOVICA") = RMIzvDS.Tables("Faktura").Rows(I).Item("OSNOVICA") / KOE_VAL
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUST_IZNOS") = RMIzvDS.Tables("Faktura").Rows(I).Item("POPUST_IZNOS") / KOE_VAL
            Else
                ' Any other document kind keeps domestic amounts, so the currency shown is forced
                ' to the firm's domestic currency.
                RMIzvDS.Tables("Faktura").Rows(I).Item("VALUTA") = GetFirma().DomVal
            End If

            ' Payment method and place of issue do not depend on the row. Every row gets the same
            ' value, built from the NP table and from the first row's account.
            RMIzvDS.Tables("Faktura").Rows(I).Item("NACINPLACANJA") = GetNacinPlacanja(RMIzvDS.Tables("NP"))
            RMIzvDS.Tables("Faktura").Rows(I).Item("MJESTOIZDAVANJA") = GetMjestoIzdavanja(isFU, myKUP)

            ' In mode "1" the discounted prices become the only prices, and every discount field
            ' is cleared. The amounts stay as they are, since they already include the discount.
            If ParNeto = "1" Then
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENABEZ") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTBEZ")
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENASA") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTSA")
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA") = String.Empty
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTOPIS") = String.Empty
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUST") = 0D
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOS") = 0D

            ElseIf ParNeto = "2" Then
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTBEZ") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENABEZ")
                RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENAPOPUSTSA") = RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENASA")
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA") = String.Empty
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTOPIS") = String.Empty
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUST") = 0D
                RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOS") = 0D
                RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSBEZ") = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENABEZ") * RMIzvDS.Tables("Faktura").Rows(I).Item("KOL"), 2)
                RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSSA") = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("CIJENASA") * RMIzvDS.Tables("Faktura").Rows(I).Item("KOL"), 2)

                ' Tax is taken out of the gross amount at the rate in POREZPOS. For example,
                ' IZNOSSA 117 at 17 gives 117 * 17 / 117 = 17. With KOL 3, the per-unit POREZ is
                ' 5.6666666667. A zero rate means no tax at all.
                If RMIzvDS.Tables("Faktura").Rows(I).Item("POREZPOS") <> 0D Then
                    DecimalniDio = FMDec(RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSSA") * RMIzvDS.Tables("Faktura").Rows(I).Item("POREZPOS") / (RMIzvDS.Tables("Faktura").Rows(I).Item("POREZPOS") + 100), 10)
                Else
                    DecimalniDio = 0
                End If

                ' A zero quantity would make the per-unit division fail, so POREZ is set to 0 for
                ' that case.
                If RMIzvDS.Tables("Faktura").Rows(I).Item("KOL") <> 0 Then
                    RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") = FMDec(DecimalniDio / RMIzvDS.Tables("Faktura").Rows(I).Item("KOL"), 10)
                Else
                    RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") = 0
                End If

                ' POREZ_PRECIZNI keeps the whole line tax, with up to ten decimals, next to the
                ' per-unit value.
                RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ_PRECIZNI") = DecimalniDio

                If RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") <> 0D Then
                    ' The base is the gross amount minus the per unit tax times quantity. For
                    ' example, 117 - 5.6666666667 * 3 is about 100. A zero POREZ leaves no tax to
                    ' take off, so the base is the gross amount.
                    RMIzvDS.Tables("Faktura").Rows(I).Item("OSNOVICA") = RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSSA") - (RMIzvDS.Tables("Faktura").Rows(I).Item("POREZ") * RMIzvDS.Tables("Faktura").Rows(I).Item("KOL"))
                Else
                    RMIzvDS.Tables("Faktura").Rows(I).Item("OSNOVICA") = RMIzvDS.Tables("Faktura").Rows(I).Item("IZNOSSA")
                End If

            End If

            ' The extra description is built as "label:value" parts joined by ", ". The band
            ' visibility is set again on every row, but always from the same flag.
            If ParDodatniOpis = "1" Then
                Me.DetailReport.Visible = True

                ' The discount part appears only when POPUSTPOSRACUNICA is not empty. Neto modes
                ' "1" and "2" have already emptied it above, so they never show it.
                If RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA") <> "" Then
                    myDodatniOpis = LR(1077) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("POPUSTPOSRACUNICA") & "%"

                End If

                ' Serial number and warranty are added only when their trimmed text is not empty.
                If ParSerijski = "1" Then
                    If NullToPrazno(RMIzvDS.Tables("Faktura").Rows(I).Item("SERBR").ToString.Trim) <> "" Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(1273) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("SERBR")
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(1273) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("SERBR")
                        End If

                    End If

                    If NullToPrazno(RMIzvDS.Tables("Faktura").Rows(I).Item("GARANCIJA").ToString.Trim) <> "" Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(345) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("GARANCIJA")
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(345) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("GARANCIJA")
                        End If

                    End If
                End If

                ' Unlike the parts above, the shelf-life part is added whenever the flag is on,
                ' even if ROKTRAJANJA is empty.
                If ParRok = "1" Then
                    If String.IsNullOrEmpty(myDodatniOpis) = True Then
                        myDodatniOpis = LR(1663) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("ROKTRAJANJA")
                    Else
                        myDodatniOpis = myDodatniOpis & ", " & LR(1663) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("ROKTRAJANJA")
                    End If

                End If

                ' Mass is shown as net/gross with two decimals in the current culture. For
                ' example, MASA 12.5 and MASABRUTO 13 give "12.50/13.00". Either value being
                ' non-zero is enough to add the part.
                If ParMasaZapremina = "1" Then
                    If RMIzvDS.Tables("Faktura").Rows(I).Item("MASA") <> 0 Or RMIzvDS.Tables("Faktura").Rows(I).Item("MASABRUTO") <> 0 Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(342) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("MASA"), 2) & "/" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("MASABRUTO"), 2)
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(342) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("MASA"), 2) & "/" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("MASABRUTO"), 2)
                        End If

                    End If

                    If RMIzvDS.Tables("Faktura").Rows(I).Item("ZAPREMINA") <> 0 Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(1779) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("ZAPREMINA"), 2)
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(1779) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("ZAPREMINA"), 2)
                        End If

                    End If
                End If

                ' Mode "1" adds the row's stored barcode when there is one. Mode "2" always adds
                ' whatever GetBarKodNiz returns for the article code.
                If ParBarKod = "1" Then
                    If NullToPrazno(RMIzvDS.Tables("Faktura").Rows(I).Item("ARTIKAL_BARKOD")) <> "" Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(339) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("ARTIKAL_BARKOD")
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(339) & ":" & RMIzvDS.Tables("Faktura").Rows(I).Item("ARTIKAL_BARKOD")
                        End If

                    End If
                ElseIf ParBarKod = "2" Then
                    If String.IsNullOrEmpty(myDodatniOpis) = True Then
                        myDodatniOpis = LR(339) & ":" & GetBarKodNiz(RMIzvDS.Tables("Faktura").Rows(I).Item("ARTIKAL_SIFRA"))
                    Else
                        myDodatniOpis = myDodatniOpis & ", " & LR(339) & ":" & GetBarKodNiz(RMIzvDS.Tables("Faktura").Rows(I).Item("ARTIKAL_SIFRA"))
                    End If
                End If

                ' The excise amount is listed only for document kind "5", and only when it is not
                ' zero.
                If ParDok = "5" Then
                    If RMIzvDS.Tables("Faktura").Rows(I).Item("TROSARINA") <> 0 Then
                        If String.IsNullOrEmpty(myDodatniOpis) = True Then
                            myDodatniOpis = LR(1932) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("TROSARINA"), 2)
                        Else
                            myDodatniOpis = myDodatniOpis & ", " & LR(1932) & ":" & FormatNumber(RMIzvDS.Tables("Faktura").Rows(I).Item("TROSARINA"), 2)
                        End If
                    End If
                End If

                ' The collected text goes in front of any DODATNIOPIS already in the row. With
                ' nothing collected, the result starts with a single space.
                RMIzvDS.Tables("Faktura").Rows(I).Item("DODATNIOPIS") = myDodatniOpis & " " & RMIzvDS.Tables("Faktura").Rows(I).Item("DODATNIOPIS")

            Else
                Me.DetailReport.Visible = False
            End If

            ' The delivery text is the delivery method's name. When RMZ_ISPORUKA_BESPLATNA is
            ' non-zero, a localized remark in parentheses is added to it.
            myOdjeljak = Isporuke_GetNacinaIsporuke_Naziv(RMIzvDS.Tables("Faktura").Rows(I).Item("RMZ_ISPORUKA_NACIN"))

            If RMIzvDS.Tables("Faktura").Rows(I).Item("RMZ_ISPORUKA_BESPLATNA") <> 0 Then
                myOdjeljak = myOdjeljak & " (" & LR(947) & ")"
            End If

            RMIzvDS.Tables("Faktura").Rows(I).Item("ISPORUKA") = myOdjeljak
        Next

        ' PodVD decides the date caption and the fiscal line. Only the last branch sets
        ' JeLiPDV_OR, and that hides the tax recap and changes where the note is placed below.
        If PodVD = "Normalna faktura" Then
            lblDPO.Text = LR(933) & ":"
            If RMIzvDS.Tables("Faktura").Rows.Count > 0 Then lblFiskalni.Text = "BF:" & RMIzvDS.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        ElseIf PodVD = "Avansna faktura" Then
            lblDPO.Text = LR(933) & ":"
            lblFiskalni.Text = String.Empty
        ElseIf PodVD = "Reklamirana faktura" Then
            lblDPO.Text = LR(933) & ":"
            ' For this invoice type the fiscal line shows two numbers from the first row. KO is
            ' prefixed "BF:" and FISKLANI_ISJECAK is prefixed "RF:".
            If RMIzvDS.Tables("Faktura").Rows.Count > 0 Then lblFiskalni.Text = "BF:" & RMIzvDS.Tables("Faktura").Rows(0).Item("KO") & "  RF:" & RMIzvDS.Tables("Faktura").Rows(0).Item("FISKLANI_ISJECAK")
        Else
            lblDPO.Text = LR(2899) & ":"
            lblFiskalni.Text = String.Empty

            JeLiPDV_OR = True
        End If

        ' The report's fields read from RmIzvjestaji1. A copy of the table is added because a
        ' DataTable can belong to only one DataSet.
        RmIzvjestaji1.Tables.Clear()
        RmIzvjestaji1.Tables.Add(RMIzvDS.Tables("Faktura").Copy)

        RMIzvDS.Dispose()

        ' These company captions come from the firm settings. ParMemo "1" may overwrite them with
        ' warehouse data further down.
        lblFirmaNaziv.Text = GetFirma().FirmaIme
        lblFirmaAdresa.Text = GetFirma().Adresa
        lblFirmaZipGrad.Text = GetFirma().ZIP & " " & GetFirma().GradIme
        lblFirmaTel.Text = "Tel:" & GetFirma().Tel
        lblFirmaEMail.Text = GetFirma().Email
        lblFirmaWWW.Text = GetFirma().WWWW
        lblFirmaJIB.Text = GetFirma().JIB
        lblFirmaPIB.Text = GetFirma().PIB
        lblFirmaSud.Text = GetFirma().SUD
        lblRacun1.Text = GetFirma().BankaPlate & " " & GetFirma().RacunPlate

        ' Markers that must not appear in the printed title are removed from the caption.
        DokNaslov = DokNaslov.Replace(LR(673), "")
        DokNaslov = DokNaslov.Replace("(Compact)", "")

        lblFaktura.Text = DokNaslov

        lblKupac.Text = LR(495) & ":"
        lblPrimalac.Text = LR(686) & ":"
        lblDatum.Text = LR(261) & ":"
        lblNacinPlacanja.Text = LR(1271) & ":"
        lblMjestoIzdavanja.Text = LR(2160) & ":"
        lblKomercijalist.Text = LR(932) & ":"

        lblOtpremnica.Text = LR(1250) & ":"
        lblDatumOtpremnice.Text = LR(2027) & ":"

        lblValuta.Text = LR(710) & ":"
        lblRBr.Text = LR(2734)
        lblARTIKAL.Text = LR(346)
        lblSIFRA.Text = LR(181)
        lblNAZIV.Text = LR(336)
        lblJM.Text = LR(1073)
        lblKOL.Text = LR(929)

        lblCIJENABEZ.Text = LR(1995)
        ' This takes the first four characters of the localized word, so that text must be at
        ' least four characters long or Substring throws.
        lblPOPUST.Text = LR(1077).Substring(0, 4) & ". " & "%"
        lblCIJENAPOPUSTBEZ.Text = LR(922) & " - " & LR(1077)
        lblCijenaBezCijena.Text = LR(922)
        lblPOREZ.Text = LR(1970)
        lblPorezIznos.Text = LR(709)

        lblIZNOSBEZ.Text = LR(2031)

        lbsZaokruzenje.Text = LR(2735) & ":"
        lbsIZNOSBEZ.Text = LR(2031) & ":"
        lbsPOREZ.Text = LR(1970) & ":"
        lbsIZNOSSA.Text = LR(2032) & ":"
        lbsPopust.Text = LR(557) & " " & LR(1077) & ":"
        lbsUplata.Text = LR(1430) & ":"
        lbsZaPlatiti.Text = LR(1431) & ":"

        lblKatBr.Text = LR(340)
        lblFakturirao.Text = LR(1533)
        lblOvlastena.Text = LR(2238)

        ' Document kinds "1", "3" and "5" share one caption for the receiving signature. Every
        ' other kind uses a second one.
        If ParDok = "1" Or ParDok = "3" Or ParDok = "5" Then
            lblPreuzeo.Text = LR(2033)
        Else
            lblPreuzeo.Text = LR(917)
        End If

        lblFakturirao2.Text = If(RMIzvDS.Tables("Faktura").Rows.Count > 0, NullToPrazno(RMIzvDS.Tables("Faktura").Rows(0).Item("JUZER")), String.Empty)
        lblOvlastena2.Text = GetFirma().Direktor
        lblKorisnik.Text = "lorneTra Cloud korisnik:" & GetFirma().FirmaIme
        lblPNB.Text = LR(699) & ": "
        lblOsnovica.Text = LR(2036) & ": "
        lblZapremina.Text = LR(1779) & ":"
        lblMasa.Text = LR(342) & ":"

        lblTrosarina.Text = LR(1932) & ":"

        lblPrelevman.Text = LR(2026) & ":"

        ' The number formats are built at run time. For example, myGK 2 gives "{0:n2}" and gZ 4
        ' gives "{0:n4}". Each of these fields must already have a first data binding.
        fldKOL.DataBindings(0).FormatString = "{0:n" & myGK & "}"
        fldPopust.DataBindings(0).FormatString = "{0:n" & 2 & "}"
        fldPOREZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        fldCIJENABEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"
        fldCIJENAPOPUSTBEZ.DataBindings(0).FormatString = "{0:n" & gZ & "}"

        fldIZNOSBEZ.DataBindings(0).FormatString = "{0:n" & 2 & "}"

        If ParMasaZapremina = "0" Then
            lblZapremina.Visible = False
            sumZapremina.Visible = False
            lblMasa.Visible = False
            sumMasa.Visible = False
            sumMasaBruto.Visible = False
        End If

        ' This reads as "ParDok is not 5". The excise and levy totals are hidden, and the tax
        ' recap and note move up into the row those totals used.
        If ParDok = "5" = False Then
            lblTrosarina.Visible = False
            sumTrosarina.Visible = False
            lblPrelevman.Visible = False
            sumPrelevman.Visible = False

            lblRekapitulacijaPoreza.LocationF = New Point(0, lblTrosarina.LocationF.Y)

            ' JeLiPDV_OR = True = False means JeLiPDV_OR is False. When the recap will be printed,
            ' the note starts below it, with a 3-unit gap.
            If JeLiPDV_OR = True = False AndAlso ParPorezInfo = "1" Then
                fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y + lblRekapitulacijaPoreza.HeightF + 3)
            Else
                fldNapomena.LocationF = New Point(0, lblTrosarina.LocationF.Y)
            End If

            ' With mass and volume also hidden, the recap and note move up again, to the volume
            ' caption's row.
            If ParMasaZapremina = "0" Then
                lblRekapitulacijaPoreza.LocationF = New Point(0, lblZapremina.LocationF.Y)

                If JeLiPDV_OR = True = False AndAlso ParPorezInfo = "1" Then
                    fldNapomena.LocationF = New Point(0, lblZapremina.LocationF.Y + lblRekapitulacijaPoreza.HeightF + 3)
                Else
                    fldNapomena.LocationF = New Point(0, lblZapremina.LocationF.Y)
                End If

            End If

        End If

        ' Without grouping, both group bands are removed from the report completely, not just
        ' hidden.
        If ParPoGrupama = "0" Then
            Me.Bands.Remove(GHGrupa) 'ovo je izvedeno radi grupisanja u izvjestajima
            Me.Bands.Remove(GFGrupa) 'ovo je izvedeno radi grupisanja u izvjestajima
        Else
            GHGrupa.Visible = True
        End If

        If ParPrimalac = "0" Then
            lblPrimalac.Visible = False
        End If

        If ParPopustInfo = "0" Then
            lbsPopust.Visible = False
            sumPOPUST.Visible = False
        End If

        ' In mode "1" only one price column stays. Its header grows to cover the removed caption
        ' rows. The discounted price field moves to the left price column's place and takes both
        ' columns' width.
        If ParNeto = "1" Then
            lblCijenaBezCijena.Visible = False
            lblPOPUST.Visible = False
            lblCIJENAPOPUSTBEZ.Visible = False
            lblCIJENABEZ.HeightF = 46.48
            fldCIJENABEZ.Visible = False
            fldPopust.Visible = False

            fldCIJENAPOPUSTBEZ.LocationF = New PointF(488.69, 0)
            fldCIJENAPOPUSTBEZ.SizeF = New SizeF(141.48, 10)

            lbsPopust.Visible = False
            sumPOPUST.Visible = False
        End If

        ' Oznaka picks the text and colour of the stamp caption. The default 2, and any value
        ' other than 0, 1 or 3, leaves it empty.
        If Oznaka = 0 Then
            lblPecat.Text = LR(1528)
            lblPecat.ForeColor = System.Drawing.Color.Red
        ElseIf Oznaka = 1 Then
            lblPecat.Text = LR(1529)
            lblPecat.ForeColor = System.Drawing.Color.Blue
        ElseIf Oznaka = 3 Then
            lblPecat.Text = LR(1329)
            lblPecat.ForeColor = System.Drawing.Color.Green
        Else
            lblPecat.Text = String.Empty
        End If

        ' Mode "0" loads header and footer images from the user's Documents folder. Each file name
        ' starts with the first ten characters of gFirmaGUID, followed by "_H" or "_F" and the
        ' firm's image extension.
        If ParMemo = "0" Then 'osnovni info
            GHLogo.Visible = True
            GHPredefinisano.Visible = False
            GHRTF.Visible = False

            GFLogo.Visible = True

            Dim lModMS As New MemoryStream
            Dim lModMSFooter As New MemoryStream

            Dim myModPicture As System.Drawing.Image

            ' mySklad is created before the Try so the Finally block can always dispose it.
            mySklad = New classSklad(myKUP)

            Dim PutanjaLogo As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If Not PutanjaLogo.EndsWith(System.IO.Path.DirectorySeparatorChar) Then
                PutanjaLogo = PutanjaLogo & System.IO.Path.DirectorySeparatorChar
            End If

            Try
                If isFU = True Then
                    If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija) = True Then
                        lModMS = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija))
                        lModMS.Position = 0
                    End If

                    If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija) = True Then
                        lModMSFooter = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija))
                        lModMSFooter.Position = 0
                    End If

                Else
                    ' When the warehouse has its own header in use, the account number is added to
                    ' the file name. For example, account 5 looks for prefix + "_H_5_HQ" +
                    ' extension first, shown with zoom sizing, and then for prefix + "_H_5" +
                    ' extension.
                    If mySklad.SKH_InUse = True Then
                        If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H_" & myKUP & "_HQ" & GetFirma().ImageExtenzija) = True Then
                            PBTop.Sizing = ImageSizeMode.ZoomImage
                            lModMS = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H_" & myKUP & "_HQ" & GetFirma().ImageExtenzija))
                            lModMS.Position = 0
                        ElseIf IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H_" & myKUP & GetFirma().ImageExtenzija) = True Then
                            lModMS = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H_" & myKUP & GetFirma().ImageExtenzija))
                            lModMS.Position = 0
                        End If

                        If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F_" & myKUP & "_HQ" & GetFirma().ImageExtenzija) = True Then
                            PBBottom.Sizing = ImageSizeMode.ZoomImage
                            lModMSFooter = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F_" & myKUP & "_HQ" & GetFirma().ImageExtenzija))
                            lModMSFooter.Position = 0
                        ElseIf IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F_" & myKUP & GetFirma().ImageExtenzija) = True Then
                            lModMSFooter = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F_" & myKUP & GetFirma().ImageExtenzija))
                            lModMSFooter.Position = 0
                        End If
                    Else
                        If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija) = True Then
                            lModMS = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_H" & GetFirma().ImageExtenzija))
                            lModMS.Position = 0
                        End If

                        If IO.File.Exists(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija) = True Then
                            lModMSFooter = New MemoryStream(IO.File.ReadAllBytes(PutanjaLogo & gFirmaGUID.Substring(0, 10) & "_F" & GetFirma().ImageExtenzija))
                            lModMSFooter.Position = 0
                        End If
                    End If

                End If

                ' An empty stream means no file was found. The header band stays visible without a
                ' picture, but a missing footer image hides the footer band.
                If lModMS.Length > 0 Then
                    myModPicture = Image.FromStream(lModMS)
                    PBTop.Image = myModPicture
                End If

                If lModMSFooter.Length > 0 Then

                    myModPicture = Image.FromStream(lModMSFooter)
                    PBBottom.Image = myModPicture
                Else
                    GFLogo.Visible = False
                End If

            Catch ex As Exception

            Finally
                mySklad.Dispose()
            End Try


        ElseIf ParMemo = "1" Then 'predefinisani
            GHLogo.Visible = False
            GFLogo.Visible = False
            GHRTF.Visible = False

            GHPredefinisano.Visible = True

            ' For non-FU documents, a warehouse header that is in use replaces the company
            ' captions set above. lblFirmaPIB is not changed and keeps the firm's value.
            If isFU = False Then
                'nema ovdje FU nego vuce iz sklad.
                mySklad = New classSklad(myKUP)

                If mySklad.SKH_InUse = True Then
                    lblFirmaNaziv.Text = mySklad.SKH_Naziv

                    lblFirmaAdresa.Text = mySklad.SKH_Adresa

                    lblFirmaZipGrad.Text = mySklad.SKH_ZIP & " " & mySklad.SKH_GradIme

                    lblFirmaTel.Text = "Tel:" & mySklad.SKH_Telefon

                    lblFirmaEMail.Text = mySklad.SKH_Email

                    lblFirmaWWW.Text = mySklad.SKH_WWW

                    lblFirmaJIB.Text = mySklad.SKH_JIB

                    lblFirmaSud.Text = mySklad.SKH_SUD

                    lblRacun1.Text = mySklad.SKH_Banka & " " & mySklad.SKH_Racun
                End If

                mySklad.Dispose()
            End If

        ElseIf ParMemo = "2" Then
            Dim iVisina As Decimal = 0

            'Global Logo
            GHLogo.Visible = True
            GFLogo.Visible = True

            GHPredefinisano.Visible = False
            GHRTF.Visible = False

            ' Mode "2" leaves blank space in place of pictures. The picture boxes lose their
            ' borders and shrink to height 1 so only the band height counts.
            PBTop.Borders = BorderSide.None
            PBTop.HeightF = 1

            PBBottom.Borders = BorderSide.None
            PBBottom.HeightF = 1

            If isFU = True Then

                ' Band height is the stored height times KOEFREPORTS, minus 40, and never below 0.
                ' For example, a product of 30 gives 0, not -10.
                iVisina = ((CDec(GetFirma().VisinaHeader) * KOEFREPORTS) - 40)

                If iVisina < 0 Then iVisina = 0

                GHLogo.HeightF = iVisina

                iVisina = ((CDec(GetFirma().VisinaFooter) * KOEFREPORTS) - 40)

                If iVisina < 0 Then iVisina = 0

                PBBottom.HeightF = iVisina
                GFLogo.HeightF = iVisina

            Else
                'preuzetu SKH s ovog artikla
                mySklad = New classSklad(myKUP)

                If mySklad.SKH_InUse = True Then

                    iVisina = ((CDec(mySklad.SKH_VisinaHeadera) * KOEFREPORTS) - 40)

                    If iVisina < 0 Then iVisina = 0

                    GHLogo.HeightF = iVisina

                    iVisina = ((CDec(mySklad.SKH_VisinaFootera) * KOEFREPORTS) - 40)

                    If iVisina < 0 Then iVisina = 0

                    GFLogo.HeightF = iVisina

                    PBBottom.HeightF = iVisina
                Else
                    iVisina = ((CDec(GetFirma().VisinaHeader) * KOEFREPORTS) - 40)

                    If iVisina < 0 Then iVisina = 0

                    GHLogo.HeightF = iVisina

                    iVisina = ((CDec(GetFirma().VisinaFooter) * KOEFREPORTS) - 40)

                    If iVisina < 0 Then iVisina = 0

                    GFLogo.HeightF = iVisina

                    PBBottom.HeightF = iVisina
                End If

                mySklad.Dispose()
            End If
        ElseIf ParMemo = "3" Then 'RTF

            GHLogo.Visible = False
            GHPredefinisano.Visible = False
            GHRTF.Visible = True

            ' Mode "3" prints an RTF block. For non-FU documents it comes from the warehouse
            ' header when that is in use, and from the firm otherwise.
            If isFU = True Then
                fldRTF.Rtf = GetFirma().RTF
            Else

                mySklad = New classSklad(myKUP)

                If mySklad.SKH_InUse = True Then
                    fldRTF.Rtf = mySklad.SKH_RTF
                Else
                    fldRTF.Rtf = GetFirma().RTF
                End If

                mySklad.Dispose()
            End If

        End If

        ' The recap is plain fixed-width text, so it lines up only in a monospaced font. Each
        ' Porezi row gives tariff, rate, base and tax, then CRLF.
        If JeLiPDV_OR = True = False AndAlso ParPorezInfo = "1" Then
            Dim SaveStopa As String = ""
            Dim strRekapitulacija As String = "Rekapitulacija poreza" & Chr(13) & Chr(10)

            SaveStopa = ""

            strRekapitulacija = strRekapitulacija & "Stopa     %        Osnovica        PDV" & Chr(13) & Chr(10)

            For I = 0 To RMIzvDS.Tables("Porezi").Rows.Count - 1
                SaveStopa = RMIzvDS.Tables("Porezi").Rows(I).Item("RMS_TARIFA")
                strRekapitulacija = strRekapitulacija & SaveStopa

                SaveStopa = RMIzvDS.Tables("Porezi").Rows(I).Item("RMS_POREZPOS")
                ' The columns are right-aligned by PadLeft. For example, rate "17" padded to 10
                ' becomes eight spaces followed by "17". Base and tax are padded to 16 and 11 the
                ' same way.
                strRekapitulacija = strRekapitulacija & SaveStopa.PadLeft(10)

                SaveStopa = RMIzvDS.Tables("Porezi").Rows(I).Item("Osnovica")
                strRekapitulacija = strRekapitulacija & SaveStopa.PadLeft(16)

                SaveStopa = RMIzvDS.Tables("Porezi").Rows(I).Item("Porez")
                strRekapitulacija = strRekapitulacija & SaveStopa.PadLeft(11) & Chr(13) & Chr(10)

            Next

            lblRekapitulacijaPoreza.Text = strRekapitulacija
        Else
            ' When no recap is printed, the label is emptied and hidden. This matches the note
            ' placement chosen above, which then leaves no room for it.
            lblRekapitulacijaPoreza.Text = String.Empty
            lblRekapitulacijaPoreza.Visible = False
        End If

    End Sub

End Class
