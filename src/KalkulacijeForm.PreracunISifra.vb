' Handles the article-code field of a calculation line and the recalculation of that line's
' prices. Typed codes are resolved in txtSifra_Validating, either directly through
' classCjenovnik.GetArtikalNameEx or through a price-list picker or the FEFO3 dialog, whose
' callbacks write the chosen code back into txtSifraA. txtSifra_Validated then loads the article
' and calls PreracunStavki when the code changed. PreracunStavki copies the editors into the
' shared clSta object, recalculates it and copies the results back into the unit and line-total
' fields. myOldSifra, set on focus, is what both validation handlers compare against to detect a
' real change.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.Utils.Menu
Imports DevExpress.Data
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Partial Public Class KalkulacijeForm
    Inherits XtraForm

    ''' <summary>
    ''' sender's Name is passed on to PreracunKalkSta, so the name of the editor that triggered the
    ''' call tells the calculation which value was entered; txtSifra_Validated passes ceFCA. Every
    ''' input editor is written into clSta first, so the calculation always starts from what is on
    ''' screen.
    ''' </summary>
    Private Sub PreracunStavki(sender As Object)
        With clSta
            .P03_RMS_SIFRA = myArtikalStruktura.Sifra
            .P04_RMS_ULAZ = ceKolicinaA.EditValue
            .P07_RMS_FC = ceFCA.EditValue
            .P25_RMS_IZLAZNV = ceNetoFCA.EditValue
            .P26_RMS_IZLAZMARZAV = ceNetoFCKMA.EditValue
            .P27_RMS_IZLAZVPV = NetoFCStavka.EditValue
            ' The exchange-rate textbox text is stored in this field as it stands.
            .P28_RMS_IZLAZPOREZV = txtKursValutaA.Text
            .P09_RMS_NC = ceNCA.EditValue
            .F10_RMS_MARZAPOS = ceMarzaPosA.EditValue
            .P10_RMS_MARZA = ceMarzaA.EditValue
            .P11_RMS_VPC = ceVPCA.EditValue
            .P12_RMS_MPC = ceMPCA.EditValue
            .P13_RMS_POPUSTPOS = cePopustPosA.EditValue
            .P14_RMS_POPUSTV = cePopustA.EditValue
            .P18_RMS_POREZPOS = txtPorezPosA.EditValue
            .P20_RMS_ULAZNV = NCStavka.EditValue
            .P08_RMS_ZAVISNI_NIV = ceZavisniA.EditValue

            ' First pass: recalculates every dependent value from the one identified by the sender
            ' name.
            .PreracunKalkSta(sender.name, VrstaSkladista)

            ' The margin floor is applied only once both wholesale and retail prices are non-zero.
            ' For example, a computed margin of 10 with a floor of 15 is raised to 15, and the
            ' line is recalculated as if ceMarzaPosA had been edited.
            If .P11_RMS_VPC <> 0 AndAlso .P12_RMS_MPC <> 0 Then
                ' With the licence, a non-zero price-list minimum margin takes precedence. The
                ' group margin is used only when that minimum is zero. Without the licence, only
                ' the group margin applies.
                If ImaLicencuMABO() Then
                    If _TrenutnaMinMarzaCjenovnika <> 0 Then
                        If .F10_RMS_MARZAPOS < _TrenutnaMinMarzaCjenovnika Then
                            .F10_RMS_MARZAPOS = _TrenutnaMinMarzaCjenovnika
                            ' Passing "ceMarzaPosA" makes the second pass treat the margin percent
                            ' as the entered value, so the prices follow the raised margin.
                            .PreracunKalkSta("ceMarzaPosA", VrstaSkladista)
                        Else
                            'Nista
                        End If
                    Else
                        If _TrenutnaGrupnaMarza <> 0 Then
                            If .F10_RMS_MARZAPOS < _TrenutnaGrupnaMarza Then
                                .F10_RMS_MARZAPOS = _TrenutnaGrupnaMarza
                                .PreracunKalkSta("ceMarzaPosA", VrstaSkladista)
                            Else
                                'Nista
                            End If
                        End If
                    End If
                Else
                    If _TrenutnaGrupnaMarza <> 0 Then
                        If .F10_RMS_MARZAPOS < _TrenutnaGrupnaMarza Then
                            .F10_RMS_MARZAPOS = _TrenutnaGrupnaMarza
                            .PreracunKalkSta("ceMarzaPosA", VrstaSkladista)
                        Else
                            'Nista
                        End If
                    End If
                End If
            End If

            ' Writes the recalculated unit values back to the editors; the quantity and
            ' exchange-rate fields are not written back.
            ceFCA.EditValue = .P07_RMS_FC
            ceNetoFCA.EditValue = .P25_RMS_IZLAZNV
            ceNetoFCKMA.EditValue = .P26_RMS_IZLAZMARZAV
            ceNCA.EditValue = .P09_RMS_NC
            ceMarzaPosA.EditValue = .F10_RMS_MARZAPOS
            ceMarzaA.EditValue = .P10_RMS_MARZA
            ceVPCA.EditValue = .P11_RMS_VPC
            ceMPCA.EditValue = .P12_RMS_MPC
            cePopustPosA.EditValue = .P13_RMS_POPUSTPOS
            cePopustA.EditValue = .P14_RMS_POPUSTV
            txtPorezA.EditValue = FMDec(.P19_RMS_POREZ, 2)
            ' Tag keeps the tax at 10 decimal places, while the visible value is passed through
            ' FMDec with 2.
            txtPorezA.Tag = FormatNumber(.P19_RMS_POREZ, 10)
            txtPorezA.Properties.AccessibleDescription = FormatNumber(.P23_RMS_ULAZPOREZV, 2)

            ' Line totals are the unit values times the quantity P04_RMS_ULAZ; for example, FC
            ' 2.50 with quantity 4 gives 10.00. Values such as P20, P22, P23 and P24 already come
            ' as line values from the calculation.
            FCStavka.EditValue = FMDec(.P07_RMS_FC * .P04_RMS_ULAZ, 2)
            NetoFCStavka.EditValue = FMDec(.P27_RMS_IZLAZVPV, 2)
            PopustStavka.EditValue = FMDec(.P14_RMS_POPUSTV * .P04_RMS_ULAZ, 2)
            NetoFCKMStavka.EditValue = FMDec(.P26_RMS_IZLAZMARZAV * .P04_RMS_ULAZ, 2)
            NCStavka.EditValue = FMDec(.P20_RMS_ULAZNV, 2)
            ' The dependent-cost total uses the editor value rather than the clSta field, since
            ' ceZavisniA is not written back above.
            ZavisniStavka.EditValue = FMDec(ceZavisniA.EditValue * .P04_RMS_ULAZ, 2)
            VPCStavka.EditValue = FMDec(.P22_RMS_ULAZVPV, 2)
            MarzaStavka.EditValue = FMDec(.P21_RMS_ULAZMARZAV, 2)
            PorezStavka.EditValue = FMDec(.P23_RMS_ULAZPOREZV, 2)
            MPCStavka.EditValue = FMDec(.P24_RMS_ULAZMPV, 2)
        End With
        ' Refreshes the line display after the editors are updated.
        PrikazKalkulacijeUStavci(isNew)
    End Sub

    'Populate serijske brojeve na stavci
    Private Sub PopulateSerijskeBrojeveNaStavci(ByVal ZaSifru As String)
        ' Runs only in online mode; otherwise nothing is requested.
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            ' The request carries the line id, the article code, the header id, the warehouse
            ' konto in the print-order field and the document date of the focused header row.
            Dim rmSta As New classRMSta(Me, "SerijskiBrojevi", Name)
            rmSta.P01_RMS_ID = staid
            rmSta.P03_RMS_SIFRA = ZaSifru
            rmSta.P02_RMZ_ID = zagid
            rmSta.P34_RMS_POS_PRINTORDER = _Konto
            rmSta.P40_RMS_DATUM_VRIJEME = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
            ' Runs the serial-number query on a background thread so the form does not block; the
            ' field keeps only the latest thread started.
            stanjeArtiklaThread = New Thread(AddressOf rmSta.SerijskiBrojeviPoStavciAsync)
            stanjeArtiklaThread.IsBackground = True
            stanjeArtiklaThread.Name = "SerBr"
            stanjeArtiklaThread.Start()
        End If
    End Sub
    Friend Sub PopulateSerijskeBrojeveNaStavciCallBack(xDS As DataSet, msg As String)
    End Sub

    Private Sub PravaKorisnika_VidljivostPolja()

        Dim Prodaja As Boolean = GetUser().UserRights(gFirmaGUID).Profit
        Dim Nabavka As Boolean = GetUser().UserRights(gFirmaGUID).Rabat_Kolicina
        Dim JeAdmin As Boolean = GetUser().UserRights(gFirmaGUID).Sistemski

    End Sub

    Private Sub txtSifra_GotFocus(sender As Object, e As EventArgs) Handles txtSifraA.GotFocus
        ' Remembers the code present when the field gains focus; the validation handlers compare
        ' against it to decide whether the article changed.
        myOldSifra = NullToPrazno(CType(sender, TextEdit).EditValue)
        sender.SelectAll()
    End Sub

    Private Sub txtSifra_EditValueChanged(sender As Object, e As EventArgs) Handles txtSifraA.EditValueChanged
        ' Only the first typed character picks the label, so the prefix decides the search mode
        ' for the rest of the entry.
        If txtSifraA.Text.Length = 1 Then
            'Postavi labelu
            Select Case txtSifraA.Text.Substring(0, 1)
                ' The meaning of "/" flips with bUnosPoKataloskom: it selects code search in
                ' catalog-number mode and catalog-number search otherwise. Validation uses the
                ' same rule.
                Case "/"
                    If bUnosPoKataloskom Then
                        laySifra.Text = LR(181) 'Kat.Broj:
                    Else
                        laySifra.Text = LR(340) 'Sifra:
                    End If
                Case "*"
                    laySifra.Text = LR(339) 'Barkod
                    ' A "*" barcode prefix raises the limit to 14, presumably allowing the prefix
                    ' plus a 13-character barcode; the limit is reset to 13 when the field is
                    ' cleared or validated.
                    txtSifraA.Properties.MaxLength = 14
                Case "-"
                    laySifra.Text = LR(1118) 'Naziv:
                Case "."
                    laySifra.Text = LR(2636) 'Zamjenski kat broj:
                ' Without a prefix the default search is the opposite of what "/" selects.
                Case Else
                    If bUnosPoKataloskom Then
                        laySifra.Text = LR(340)  'Šifra
                    Else
                        laySifra.Text = LR(181) 'Kat.Broj:
                    End If
            End Select
        ElseIf txtSifraA.Text.Length = 0 Then
            'Postavi labelu na default
            If bUnosPoKataloskom Then
                laySifra.Text = LR(340)  'Šifra
            Else
                laySifra.Text = LR(181) 'Kat.Broj:
            End If
            'Ocisti labele
            lbnNaziv.Text = String.Empty
            lbnKataloski.Text = String.Empty
            lbnPakovanje.Text = String.Empty
            lbnGrupa.Text = String.Empty
            lbnLokacija.Text = String.Empty
            lblUneseniBarkod.Text = String.Empty
            ' Clearing the field also forgets the barcode that was last matched.
            myUneseniBarKod = String.Empty

            txtSifraA.Properties.MaxLength = 13
        End If
    End Sub

    Private Sub txtSifra_Validating(sender As Object, e As CancelEventArgs) Handles txtSifraA.Validating
        Dim Sifra As TextEdit = CType(sender, TextEdit)
        ' An empty code passes validation after the description labels are cleared.
        If Sifra.Text = "" Then
            lbnNaziv.Text = String.Empty
            lbnKataloski.Text = String.Empty
            lbnPakovanje.Text = String.Empty
            lbnGrupa.Text = String.Empty
            lbnLokacija.Text = String.Empty
            layCarinskaTarifaLbn.Text = String.Empty
            lblUneseniBarkod.Text = String.Empty
            Exit Sub
        End If
        ' An unchanged code skips the lookup, so leaving the field without editing keeps the
        ' current article.
        If myOldSifra = Sifra.EditValue Then Exit Sub


        'Fefo3
        If GetFirma().PracenjeFEFO = 3 Then
            ' In FEFO mode 3, a 5-character code whose cached article has a positive shelf life
            ' opens the FEFO3 dialog instead of the normal lookup. The dialog is modeless, so
            ' validation ends here and the result arrives later in LocalFefo3CallBack.
            If txtSifraA.Text.Length = 5 Then
                'Prvo naci artikal i provjeri da li ima danilitrajanja
                Dim row As DataRow = classArtikal.cacheArtikli.Rows.Find(txtSifraA.Text)
                If Not row Is Nothing Then
                    If row("ART_DANITRAJANJA") > 0 Then
                        Sifra_Validating_Fefo3()
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' "." and "," are replacement-number searches and are never looked up directly. Clearing
        ' NazivZaLablu on the current structure forces the picker branch below.
        If Sifra.Text.StartsWith(".") Or Sifra.Text.StartsWith(",") Then
            myArtikalStruktura.NazivZaLablu = ""
        Else
            'Ako je unos PO KATALOSKOM, dodajemo "/" PA PRETRAZUJEMO
            If bUnosPoKataloskom Then
                If Sifra.Text.StartsWith("/") Then
                    myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra.Text.Substring(1), _Konto, True)
                Else
                    If Sifra.Text.StartsWith("-") Or Sifra.Text.StartsWith("*") Then
                        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra.Text, _Konto, True)
                    Else
                        ' In catalog-number mode plain input is prefixed with "/" before lookup,
                        ' and a typed "/" is stripped, so the meaning of "/" is inverted. For
                        ' example, typing A123 searches "/A123", and typing /A123 searches "A123".
                        myArtikalStruktura = classCjenovnik.GetArtikalNameEx("/" + Sifra.Text, _Konto, True)
                    End If
                End If

            Else
                myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra.Text, _Konto, True)
            End If
        End If

        ' An empty display name means no unique match, so the price-list picker is opened with the
        ' warehouse filter, any code found and the found-by-barcode flag.
        If String.IsNullOrWhiteSpace(myArtikalStruktura.NazivZaLablu) Then
            'Ako je u Cjenovniku pod istom sifrom 
            Dim frm As New CjenovnikForm
            frm.FilterSkladista = _Konto
            frm.VrstaSkladista = VrstaSkladista
            frm.SifraAkoJeIma = myArtikalStruktura.Sifra
            frm.JeNeaktivnaUCjenovniku = myArtikalStruktura.NadjenPoBarKodu

            If bUnosPoKataloskom Then
                ' Builds the search value the same way as the lookup above, so the picker receives
                ' the same transformed text.
                Select Case Sifra.Text.Substring(0, 1)
                    Case "/"
                        frm.PosiljalacVrijednost = Sifra.Text.Substring(1)
                    Case "-", "*"
                        frm.PosiljalacVrijednost = Sifra.Text
                    Case Else
                        frm.PosiljalacVrijednost = "/" + Sifra.Text
                End Select
            Else
                frm.PosiljalacVrijednost = Sifra.Text
            End If

            Select Case Sifra.Text.Substring(0, 1)
                Case "/"
                    If bUnosPoKataloskom Then
                        frm.VrstaPoziva = VrstaPozivaEnum.Sifra
                    Else
                        frm.VrstaPoziva = VrstaPozivaEnum.KatBr
                    End If

                Case "*"
                    frm.VrstaPoziva = VrstaPozivaEnum.BarKod
                Case "-"
                    frm.VrstaPoziva = VrstaPozivaEnum.Naziv
                Case "."
                    frm.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case ","
                    frm.VrstaPoziva = VrstaPozivaEnum.Zamjenski
                Case Else
                    If bUnosPoKataloskom Then
                        frm.VrstaPoziva = VrstaPozivaEnum.KatBr
                    Else
                        frm.VrstaPoziva = VrstaPozivaEnum.Sifra
                    End If
            End Select

            ' The picker is given ArtikalPuniCallBack so it can write the chosen article into this
            ' form.
            frm.SetArtikalPuniCallBack = AddressOf ArtikalPuniCallBack

            ' If the picker is closed without OK, the field and labels are reset and e.Cancel
            ' keeps focus in the code field.
            If frm.ShowDialog <> Windows.Forms.DialogResult.OK Then
                txtSifraA.Text = String.Empty
                If bUnosPoKataloskom Then
                    laySifra.Text = LR(340)  'Šifra
                Else
                    laySifra.Text = LR(181) 'Kat.Broj:
                End If
                txtSifraA.Properties.MaxLength = 13
                lbnNaziv.Text = String.Empty
                lbnKataloski.Text = String.Empty
                lbnPakovanje.Text = String.Empty
                lbnGrupa.Text = String.Empty
                lbnLokacija.Text = String.Empty
                txtCarinskaTarifaA.Text = String.Empty

                layCarinskaTarifaLbn.Text = String.Empty

                lblUneseniBarkod.Text = String.Empty
                e.Cancel = True
            End If

            frm.Close()
            frm.Dispose()
        Else
            'Nadjena je sifra
            Dim NadjenaStavka As Boolean = False
            Dim StvarRMS_ID As Integer = 0
            'Provjera da li je sifra u postojecoj stavci. Ako da, pitaj da li hoce da se prepravlja postojeca stavka u ovu sa ovom sifrom.
            'Ako odgovori sa Da, nastavi. Ako odgovori sa No, obrisi sifru i barkod iz liste i vrati kursor na sifru.
            Dim view = CType(GCSta.FocusedView, ColumnView)
            ' Searches the existing lines for the same article code inside BeginUpdate/EndUpdate;
            ' lookup errors are ignored and treated as not found.
            view.BeginUpdate()
            Dim rowHandlePrimary As Integer = -1
            Dim PrimaryCol As GridColumn = view.Columns("RMS_SIFRA")
            Try
                rowHandlePrimary = view.LocateByValue(rowHandlePrimary, PrimaryCol, myArtikalStruktura.Sifra)

                ' Integer.MinValue is the grid's invalid row handle, meaning no line has this
                ' code; it is normalized to -1.
                If rowHandlePrimary = Integer.MinValue Then
                    rowHandlePrimary = -1
                Else
                    StvarRMS_ID = view.GetRowCellValue(rowHandlePrimary, colRMS_ID)
                End If
            Catch ex As Exception
            End Try
            view.EndUpdate()

            If rowHandlePrimary <> -1 Then
                ' A match is a conflict for a new line, or for an edited line only when the match
                ' is a different line id. The line being edited matching itself is not a conflict.
                If isNew Then
                    NadjenaStavka = True
                Else
                    If staid <> StvarRMS_ID Then
                        NadjenaStavka = True
                    End If
                End If

                If NadjenaStavka Then
                    ShowYesNo(LR(1502), LR(1503), LR(21), False) ' Takva sifra postoji stavka vec , ('Ažuriraj', 'Ponovo'):

                    ' Answering No clears the entry and cancels validation so the user types
                    ' another code. Any other answer keeps the code and continues.
                    If gYesNo = ENUM_YES_NO.NO Then
                        CType(sender, TextEdit).EditValue = String.Empty
                        lbnNaziv.Text = String.Empty
                        lbnKataloski.Text = String.Empty
                        lbnPakovanje.Text = String.Empty
                        lbnGrupa.Text = String.Empty
                        lbnLokacija.Text = String.Empty
                        lblUneseniBarkod.Text = String.Empty
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If

            If bUnosPoKataloskom Then
                laySifra.Text = LR(340) 'Sifra:
            Else
                laySifra.Text = LR(181) 'Kat.Broj:
            End If
            ' A successful match resets the length limit to 13, undoing the 14 allowed for a
            ' barcode prefix.
            txtSifraA.Properties.MaxLength = 13

            'Ako je vec popunjena sifra u stavci, zapamti je, zatim napuni
            'Umjesto sifre koju je user unio
            CType(sender, TextEdit).EditValue = myArtikalStruktura.Sifra


            'Postavljanje multiplikatora
            myBarKodMultiplikator = Convert.ToInt32(myArtikalStruktura.Multiplikator)

            ' Kept for the later handling of the entered barcode and its multiplier.
            myUneseniBarKod = myArtikalStruktura.BarKodPronadjeni

            'Labele sa opisima
            lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
            lbnKataloski.Text = myArtikalStruktura.KatBr
            lbnPakovanje.Text = myArtikalStruktura.Pakovanje
            lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
            lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
            txtCarinskaTarifaA.Text = myArtikalStruktura.CarinskaTarifa


            lblUneseniBarkod.Text = myArtikalStruktura.BarKodPronadjeni
            ' Runs the customs-tariff validation directly with the article's tariff so its
            ' dependent display is filled; the result of its CancelEventArgs is not checked.
            txtCarinskaTarifa_Validating(myArtikalStruktura.CarinskaTarifa, New CancelEventArgs())

        End If
    End Sub

    Private Sub txtSifra_Validated(sender As Object, e As EventArgs) Handles txtSifraA.Validated
        Dim tSifra As TextEdit = CType(sender, TextEdit)

        ' By now Validating has replaced the typed text with the article code, or cleared it.
        If tSifra.EditValue = String.Empty Then Exit Sub

        ' A new line, or a changed code, loads the article with both flags set. An unchanged code
        ' on an existing line loads it with both flags cleared.
        If isNew Then
            PostaviStvariZaArtikal(tSifra.EditValue, True, True)
        Else
            If myOldSifra <> tSifra.EditValue Then
                PostaviStvariZaArtikal(tSifra.EditValue, True, True)
            Else
                PostaviStvariZaArtikal(tSifra.EditValue, False, False)
            End If
        End If

        ' Prices are recalculated only when the code really changed, with ceFCA named as the
        ' entered value.
        If myOldSifra <> tSifra.EditValue Then PreracunStavki(ceFCA)


        'Fefo3
        If GetFirma().PracenjeFEFO = 3 Then
            ' In FEFO mode 3, an 11-character code carries an expiry date that is parsed into the
            ' expiry field; parse errors leave the field as it was.
            If txtSifraA.Text.Length = 11 Then
                Try
                    deRokTrajanjaA.EditValue = clsFEFO3.GetDateFromString(txtSifraA.Text)
                Catch ex As Exception
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Receives the article chosen in the price-list picker. Only Sifra is used here; the remaining
    ''' details are looked up again.
    ''' </summary>
    Private Sub ArtikalPuniCallBack(Sifra As String, KatBr As String, Naziv As String, JM As String, Vrsta As Short, NazivZaLablu As String, LokacijaOpis As String)

        If bUnosPoKataloskom Then
            laySifra.Text = LR(340) 'Sifra:
        Else
            laySifra.Text = LR(181) 'Kat.Broj:
        End If
        ' Setting the text does not mark a barcode match, so the barcode fields are cleared at the
        ' end.
        Me.txtSifraA.Text = Sifra

        'Fefo3
        If GetFirma().PracenjeFEFO = 3 Then
            ' Same FEFO mode 3 check as in validation, so a picked short code with a shelf life
            ' also goes through the FEFO3 dialog.
            If txtSifraA.Text.Length = 5 Then
                'Prvo naci artikal i provjeri da li ima danilitrajanja
                Dim row As DataRow = classArtikal.cacheArtikli.Rows.Find(txtSifraA.Text)
                If Not row Is Nothing Then
                    If row("ART_DANITRAJANJA") > 0 Then
                        Sifra_Validating_Fefo3()
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' The picked code is looked up as given, without the catalog-number prefix handling used
        ' for typed input.
        myArtikalStruktura = classCjenovnik.GetArtikalNameEx(Sifra, _Konto, True)

        'Txt polja
        'Labele sa opisima
        lbnNaziv.Text = myArtikalStruktura.Naziv & " (" & myArtikalStruktura.JM & ")"
        lbnKataloski.Text = myArtikalStruktura.KatBr
        lbnPakovanje.Text = myArtikalStruktura.Pakovanje
        lbnGrupa.Text = myArtikalStruktura.GrupaNaziv
        lbnLokacija.Text = myArtikalStruktura.LokacijaOpis
        txtCarinskaTarifaA.Text = myArtikalStruktura.CarinskaTarifa

        txtCarinskaTarifa_Validating(myArtikalStruktura.CarinskaTarifa, New CancelEventArgs())

        'Postavljanje multiplikatora
        myBarKodMultiplikator = Convert.ToInt32(myArtikalStruktura.Multiplikator)

        myUneseniBarKod = String.Empty
        lblUneseniBarkod.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Opens the FEFO3 dialog owned by this form, passing the typed code, the document and
    ''' accompanying-document dates of the focused header row and the warehouse. Its result comes
    ''' back through LocalFefo3CallBack.
    ''' </summary>
    Private Sub Sifra_Validating_Fefo3()
        Dim F3 As New FEFO3NoviArtikal
        F3.mySifra = txtSifraA.Text
        F3.MyDatDok = GVZag.GetFocusedRowCellValue(colRMZ_DATDOK)
        F3.MyDatFakt = GVZag.GetFocusedRowCellValue(colRMZ_DATDOKPRATECI)
        F3.mySklad = _Konto
        F3.myCallBack = AddressOf LocalFefo3CallBack
        F3.Owner = Me
        F3.Show()
    End Sub
    Private Sub LocalFefo3CallBack(Sifra As String, BarKod As String, Lot As String, isNew As Boolean)
        ' A non-empty code means the dialog produced an article. The code, the expiry date derived
        ' from it and the lot are filled in, and focus moves to quantity.
        If Sifra <> "" Then
            'Sifra
            txtSifraA.Focus()
            txtSifraA.Text = Sifra
            txtSifraA.SelectAll()
            deRokTrajanjaA.EditValue = clsFEFO3.GetDateFromString(txtSifraA.Text)
            txtDodatniTekstA.Text = Lot

            ceKolicinaA.Focus()
            ceKolicinaA.SelectAll()
        Else
            ' An empty code means nothing was chosen, so the code field is cleared and focused
            ' again.
            txtSifraA.Focus()
            txtSifraA.Text = ""
        End If
    End Sub

    Private Sub txtCarinskaTarifa_GotFocus(sender As Object, e As EventArgs) Handles txtCarinskaTarifaA.GotFocus
        ' Selects the whole tariff on focus so typing replaces it.
        sender.SelectAll()
    End Sub

End Class
