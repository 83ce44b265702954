' Posts a single general-ledger line from this form and keeps the Galrania fields in step with the
' chosen account. Knjizenje checks the editors and stops on any message. Otherwise it fills a new
' or existing DataRow in the DataTable behind fGKDnevni.GCC and passes it to
' SnimiStavkuThreadStart. KnjizenjeZavrsneStvari then informs the journal through a callback and
' either closes the form or prepares the next new line. When a counter-account was entered, that
' next line uses the counter-account, re-reads its Galrania values with ParseGalrania and swaps
' debit and credit. DaLiPostojiOvaUlaznaFaktura runs a classGKSingle check on a background thread,
' and DaLiJeVecKnjizenDokumentCallback shows any non-empty message it receives as a warning.
Imports DevExpress.XtraEditors
Imports DevExpress.Office.Utils
Imports System.Threading
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls

Partial Public Class GKSingleGalrania
    Inherits XtraForm

#Region "Galrania"
    ''' <summary>
    ''' Empties the thirteen Galrania boxes and the two Excel boxes. ParseGalrania calls this first,
    ''' so positions missing from the stored string come out blank instead of keeping earlier
    ''' values.
    ''' </summary>
    Friend Sub ClearGalrania()
        txt03.Text = ""
        txt04.Text = ""
        txt05.Text = ""
        txt06.Text = ""
        txt07.Text = ""
        txt08.Text = ""
        txt09.Text = ""
        txt10.Text = ""
        txt11.Text = ""
        txt12.Text = ""
        txt13.Text = ""
        txt14.Text = ""
        txt15.Text = ""
        txtExcelEMP.Text = ""
        txtExcelJOU.Text = ""


    End Sub

    Friend Sub ParseGalrania()
        ' With no account, nothing is cleared or read, so the boxes keep what they held.
        If txtKonto.Text = "" Then Return

        ClearGalrania()


        ' The account's Naziv2Konta holds the comma-separated Galrania values that Knjizenje
        ' builds from these boxes; the classKonta object is disposed as soon as the value is read.
        Dim classKonto As New classKonta(txtKonto.Text)
        Dim sa As String
        Dim sap() As String

        sa = NullToPrazno(classKonto.Naziv2Konta)
        classKonto.Dispose()
        ' An account with no stored string leaves every box empty, because ClearGalrania has
        ' already run.
        If sa = "" Then Return

        Try
            ' Example: "A, B ,C" splits into three parts, and after trimming txt03 gets "A", txt04
            ' "B" and txt05 "C".
            sap = sa.Split(","c)
        Catch
            Return
        End Try

        Try
            ' Each position has its own Try, so a short string fills only the leading boxes. With
            ' five parts, sap(5) and later indexes throw, the error is swallowed, and txt08–txt15
            ' stay empty. Parts after the thirteenth are ignored.
            txt03.Text = sap(0).ToString().Trim()
        Catch
        End Try

        Try
            txt04.Text = sap(1).ToString().Trim()
        Catch
        End Try

        Try
            txt05.Text = sap(2).ToString().Trim()
        Catch
        End Try

        Try
            txt06.Text = sap(3).ToString().Trim()
        Catch
        End Try

        Try
            txt07.Text = sap(4).ToString().Trim()
        Catch
        End Try

        Try
            txt08.Text = sap(5).ToString().Trim()
        Catch
        End Try

        Try
            txt09.Text = sap(6).ToString().Trim()
        Catch
        End Try

        Try
            txt10.Text = sap(7).ToString().Trim()
        Catch
        End Try

        Try
            txt11.Text = sap(8).ToString().Trim()
        Catch
        End Try

        Try
            txt12.Text = sap(9).ToString().Trim()
        Catch
        End Try

        Try
            txt13.Text = sap(10).ToString().Trim()
        Catch
        End Try

        Try
            txt14.Text = sap(11).ToString().Trim()
        Catch
        End Try

        Try
            txt15.Text = sap(12).ToString().Trim()
        Catch
        End Try


    End Sub


#End Region


#Region "Knjiženje"

    ''' <summary>
    ''' Returns True once the row has been handed to the save thread. It returns False when
    ''' validation produces any message, when the order year is locked, or when the user refuses the
    ''' order-date change. SaPunomObradom is only passed on to KnjizenjeZavrsneStvari.
    ''' </summary>
    Private Function Knjizenje(SaPunomObradom As Boolean) As Boolean
        ' Default entry type; the 0.01 notice branches below replace it with 42 or 43.
        Dim intVrstaUnosa As Byte = 4 'Knjižen dokument
        Dim s As String = ""
        Dim ss As String = ""
        Dim msgControl As Control = Nothing
        Dim data As Boolean = True
        Dim newRow As DataRow


        ' Defaults are filled before validation so the later CDec calls on these editors get a
        ' number instead of empty text.
        If txtObrJed.Text = "" Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        If deDPODatum.Text = "" Then deDPODatum.EditValue = deDatumDok.EditValue
        If ceOsnovicaIzlaz.Text = "" Then ceOsnovicaIzlaz.EditValue = 0D
        If ceOsnovicaUlaz.Text = "" Then ceOsnovicaUlaz.EditValue = 0D
        If cePDVIznos.Text = "" Then cePDVIznos.EditValue = 0D

        '********************Nešto ne valja****************************************
        If LookUpVN.EditValue Is Nothing Then
            ' Required-field block: the LR(176) header is added only before the first missing
            ' field, and msgControl keeps that first field so it gets focus.
            s = LR(176) & vbNewLine
            s = s & " - " & lblVN.Text & vbNewLine
            msgControl = LookUpVN
        End If

        If txtBrojNaloga.Text = "" Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = txtBrojNaloga
            End If
            s = s & " - " & lblBrojNaloga.Text & vbNewLine
        End If

        If deDatumNaloga.EditValue Is Nothing Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = deDatumNaloga
            End If
            s = s & " - " & lblDatumNaloga.Text & vbNewLine
        End If

        If txtKonto.Text = "" Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = txtKonto
            End If
            s = s & " - " & lblKonto.Text & vbNewLine
        End If

        If txtDokument.Text = "" Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = txtDokument
            End If
            s = s & " - " & lblDok.Text & vbNewLine
        End If

        If deDatumDok.EditValue Is Nothing Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = deDatumDok
            End If
            s = s & " - " & lblDatumDok.Text & vbNewLine
        End If

        ' A partner is required only for account types 152, 153 and 154.
        If (_TipKonta = "152" Or _TipKonta = "153" Or _TipKonta = "154") And txtPartner.Text = "" Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = txtPartner
            End If
            s = s & " - " & LR(446) & vbNewLine
        End If

        If MruOpisKnjizenja.Text = "" Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = MruOpisKnjizenja
            End If
            s = s & " - " & lblOpisKnjizenja.Text & vbNewLine
        End If

        ' A PDV book is required only for types 152 and 153 with a nonzero VAT amount; cePDVIznos
        ' was already defaulted to 0 above.
        If (_TipKonta = "152" Or _TipKonta = "153") And CDec(cePDVIznos.Text) <> 0 And LookUpPDVKnjiga.EditValue Is Nothing Then
            If s = "" Then
                s = LR(176) & vbNewLine
                msgControl = LookUpPDVKnjiga
            End If
            s = s & " - " & LR(1980) & vbNewLine
        End If

        '********************Nekorektni, ali ovi NIJE FATALNO (data)************************
        If lbnKonto.Text = "" And txtKonto.Text <> "" Then
            ' Codes that were typed but have no resolved name (empty label) get their own LR(177)
            ' header, added once through ss. Any text added here also makes Knjizenje return False
            ' below.
            ss = LR(177) & vbNewLine
            s = s & ss & " - " & lblKonto.Text & vbNewLine
            If msgControl Is Nothing Then msgControl = txtKonto
        End If

        If lbnPartner.Text = "" And txtPartner.Text <> "" Then
            If ss = "" Then
                ss = LR(177) & vbNewLine
                s = s & ss
            End If
            s = s & " - " & lblPartner.Text & vbNewLine
            If msgControl Is Nothing Then msgControl = txtPartner
        End If


        If lbnObrJed.Text = "" And txtObrJed.Text <> "" Then
            If ss = "" Then
                ss = LR(177) & vbNewLine
                s = s & ss
            End If
            s = s & " - " & lblObrJed.Text & vbNewLine
            If msgControl Is Nothing Then msgControl = txtObrJed
        End If

        If _IsNew Then
            ' The counter-account is checked only on new entries.
            If lbnProtukonto.Text = "" And txtProtukonto.Text <> "" Then
                If ss = "" Then
                    ss = LR(177) & vbNewLine
                    s = s & ss
                End If
                s = s & " - " & lblProtukonto.Text & vbNewLine
                If msgControl Is Nothing Then msgControl = txtProtukonto
            End If
        End If

        ' For type 152 with both VAT and debit nonzero, an output base larger in absolute value
        ' than the debit is reported. For example, debit 100 with base 120 adds LR(1984).
        If _TipKonta = "152" And CDec(cePDVIznos.EditValue) <> 0 And CDec(ceDuguje.EditValue) <> 0 Then
            If Math.Abs(CDec(ceOsnovicaIzlaz.EditValue)) > Math.Abs(CDec(ceDuguje.EditValue)) Then
                If ss = "" Then
                    ss = LR(177) & vbNewLine
                    s = s & ss
                End If
                s = s & " - " & LR(1984) & vbNewLine
                If msgControl Is Nothing Then msgControl = ceOsnovicaIzlaz
            End If
        End If


        If s <> "" Then
            ' Every branch that adds text also sets msgControl when it is still Nothing, so a
            ' non-empty s always has a control to focus. A new entry with no lines yet sets
            ' _BrojStavki to -1.
            If _IsNew And _BrojStavki = 0 Then _BrojStavki = -1
            WarningMessage(s & vbNewLine & LR(352))
            msgControl.Focus()
            data = False
            Return data
        ElseIf GetFirma().FirmaGodine.IsZakljucana(Year(CDate(deDatumNaloga.EditValue))) Then
            ErrorMessage(LR(3380))
            Return False
        End If


        ' lblVezni.AccessibleDescription holds the partner of the linked item. If the partner has
        ' changed since then, the link id is reset to 0, so GKM_VEZNIID is written as 0.
        If CInt(lblVezni.Tag) <> 0 Then
            If lblVezni.AccessibleDescription <> txtPartner.Text Then
                lblVezni.Tag = 0
            End If
        End If


        '' Pravilna rabota OBJAVNICE
        If _TipKonta = "152" And ceDuguje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            ' When no PDV book is chosen, a 152 line with a debit gets 2008 and a 153 line with a
            ' credit gets 2009.
            LookUpPDVKnjiga.EditValue = 2008S
        End If
        If _TipKonta = "153" And cePotrazuje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            LookUpPDVKnjiga.EditValue = 2009S
        End If


        ' The order key is VN, number and order year joined by hyphens; for example, VN 10 and
        ' number 5 give "10-5-" followed by the year.
        Dim BrojNaloga As String = LookUpVN.EditValue.ToString & "-" & txtBrojNaloga.Text & "-" & Year(CDate(deDatumNaloga.EditValue)).ToString


        ' If the fGKDnevni check returns True, the user is asked. No aborts and focuses the order
        ' date. Yes moves the stored order date through PromjeniDatumNaloga before this line is
        ' saved.
        If fGKDnevni.ProvjeraDatumaNalogaIzSingle(BrojNaloga, CDate(deDatumNaloga.EditValue)) Then
            ShowYesNo(LR(448), LR(449), LR(21))
            If gYesNo = ENUM_YES_NO.NO Then
                deDatumNaloga.Focus()
                data = False
                Return data
            End If
            classGKSingle.PromjeniDatumNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, Year(CDate(deDatumNaloga.EditValue)), CDate(deDatumNaloga.EditValue))
        End If

        'Da se pokrene update
        If _IsNew = False Then
            ' When an edited 152 debit line or 153 credit line now has a different partner than
            ' the linked one, the stored link is cleared with UpdateVezni(_mojID, 0).
            If (_TipKonta = "152" And ceDuguje.EditValue <> 0D) Or (_TipKonta = "153" And cePotrazuje.EditValue <> 0D) Then
                If lblVezni.AccessibleDescription <> txtPartner.Text Then
                    Call clsZatvaranjeStavki.UpdateVezni(_mojID, 0)
                End If
            End If
        End If

        ' Objavnica 10 %
        If _TipKonta = "152" Then
            ' A 152 debit of exactly 0.01 with PDV book 1977 prompts the user. Any answer except
            ' No sets the debit to 0 and the entry type to 42. The 153 branch does the same with
            ' the credit, book 1973 and type 43.
            If CDec(ceDuguje.EditValue) = 0.01 Then
                If NullToNula(LookUpPDVKnjiga.EditValue) = 1977 Then
                    ShowYesNo(LR(3357), LR(1229), LR(21))
                    If gYesNo <> ENUM_YES_NO.NO Then
                        ceDuguje.EditValue = FMDec(0, 2)
                        intVrstaUnosa = 42
                    End If
                End If
            End If
        ElseIf (_TipKonta = "153") Then
            If CDec(cePotrazuje.EditValue) = 0.01 Then
                If NullToNula(LookUpPDVKnjiga.EditValue) = 1973 Then
                    ShowYesNo(LR(3359), LR(1229), LR(21))
                    If gYesNo <> ENUM_YES_NO.NO Then
                        cePotrazuje.EditValue = FMDec(0, 2)
                        intVrstaUnosa = 43
                    End If
                End If
            End If
        End If

        Dim strGalrania As String = ""
        Dim strGalrania2 As String = ""

        ' Empty fields keep their commas, so positions stay aligned with ParseGalrania. For
        ' example, "A,,C,..." leaves txt04 empty on re-read. A comma typed inside a field would
        ' shift every later field.
        strGalrania = ""
        strGalrania = txt03.Text.Trim()
        strGalrania = strGalrania & "," & txt04.Text.Trim()
        strGalrania = strGalrania & "," & txt05.Text.Trim()
        strGalrania = strGalrania & "," & txt06.Text.Trim()
        strGalrania = strGalrania & "," & txt07.Text.Trim()
        strGalrania = strGalrania & "," & txt08.Text.Trim()
        strGalrania = strGalrania & "," & txt09.Text.Trim()
        strGalrania = strGalrania & "," & txt10.Text.Trim()
        strGalrania = strGalrania & "," & txt11.Text.Trim()
        strGalrania = strGalrania & "," & txt12.Text.Trim()
        strGalrania = strGalrania & "," & txt13.Text.Trim()
        strGalrania = strGalrania & "," & txt14.Text.Trim()
        strGalrania = strGalrania & "," & txt15.Text.Trim()


        ''------------ druga galrania
        strGalrania2 = ""
        ' The second string has two positions, EMP then JOU, joined by one comma; ParseGalrania
        ' does not read it back.
        strGalrania2 = txtExcelEMP.Text.Trim()
        strGalrania2 = strGalrania2 & "," & txtExcelJOU.Text.Trim()

        '----------------

        SetHourGlass(True)

        If _IsNew Then
            ' New entries get a detached row. Edits look up the existing row by primary key
            ' _mojID. AcceptChanges marks that row Unchanged, so the writes below leave it
            ' Modified.
            newRow = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow()
        Else
            newRow = CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID)
            newRow.AcceptChanges()

        End If

        newRow("GKM_ID") = _mojID
        newRow("GKM_KONTO") = txtKonto.Text
        newRow("GKM_PARTNER") = txtPartner.Text
        newRow("GKM_VN") = LookUpVN.EditValue
        newRow("GKM_NALOG") = txtBrojNaloga.Text
        newRow("GKM_DATNALOG") = deDatumNaloga.EditValue
        newRow("GKM_DOK") = txtDokument.Text
        newRow("GKM_DATDOK") = deDatumDok.EditValue
        newRow("GKM_DUGUJE") = ceDuguje.EditValue
        newRow("GKM_POTRAZUJE") = cePotrazuje.EditValue
        newRow("GKM_OPIS") = MruOpisKnjizenja.Text
        newRow("GKM_DPO") = deDPODatum.EditValue
        newRow("GKM_OBRJED") = txtObrJed.Text
        newRow("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
        newRow("GKM_PDVOsnovicaUlaz") = ceOsnovicaUlaz.EditValue
        newRow("GKM_PDVIznos") = cePDVIznos.EditValue
        newRow("GKM_PDVKnjiga") = NullToNula(LookUpPDVKnjiga.EditValue)
        newRow("GKM_PROTUKONTO") = txtProtukonto.Text
        newRow("GKM_VEZNIID") = lblVezni.Tag
        If LookUpGrad.EditValue Is Nothing Then
            newRow("GKM_GRADID") = 0
        Else
            newRow("GKM_GRADID") = LookUpGrad.EditValue
        End If
        newRow("GKM_Knjizeno") = 0
        newRow("GKM_VRSTAUNOSA") = intVrstaUnosa
        newRow("GKM_GALRANIA") = strGalrania.Trim()
        newRow("GKM_GALRANIA2") = strGalrania2.Trim()

        ' The display columns are copied from the labels so the grid can show names without
        ' reloading.
        newRow("K_OPISKONTA") = lbnKonto.Text
        newRow("ObrJedNaziv") = lbnObrJed.Text
        newRow("PARTNER") = lbnPartner.Text
        newRow("PROTUKONTO") = lbnProtukonto.Text
        newRow("K_TIPKONTA") = _TipKonta

        ' The balance is the debit when it is nonzero, otherwise minus the credit. For example,
        ' debit 0 and credit 50 give -50.
        If ceDuguje.EditValue <> 0D Then
            newRow("GKM_SALDO") = ceDuguje.EditValue
        Else
            newRow("GKM_SALDO") = -Me.cePotrazuje.EditValue
        End If

        'Prije nego snimimo TEK NOVI dokument ažuriramo brojač
        If _IsNew Then
            ' If another row already uses _mojID, NewIntExt draws a new id from the table and
            ' writes it into the row before Add, so the primary key stays unique.
            If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID) IsNot Nothing Then
                _mojID = NewIntExt(CType(fGKDnevni.GCC.DataSource, DataTable))
                newRow("GKM_ID") = _mojID
            End If

            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(newRow)
        End If

        'uvijek nakon dodavanja novog dokumenta snimamo i pozivamo stavke dokumenta
        fGKDnevni.SnimiStavkuThreadStart(_IsNew, newRow)
        ' Edited rows are already in the table, so only new rows were added above. data is always
        ' True at this point, so the sound plays after every save.
        SetHourGlass(False)
        KnjizenjeZavrsneStvari(SaPunomObradom)
        If data = True Then
            Sviraj("STAVKA")
        End If
        Return data
    End Function

    ''' <summary>
    ''' First informs the journal through the callback. With SaPunomObradom it then either closes
    ''' the form after an edit or sets the form up for the next new line.
    ''' </summary>
    Private Sub KnjizenjeZavrsneStvari(SaPunomObradom As Boolean)

        If _PopulateGKDnevniCallback IsNot Nothing Then
            ' The callback gets the id plus the same VN-number-year key that Knjizenje builds.
            Dim msgAud As String = LookUpVN.EditValue.ToString() & "-" & txtBrojNaloga.Text & "-" & Year(CDate(deDatumNaloga.EditValue)).ToString

            _PopulateGKDnevniCallback.Invoke(_mojID, msgAud, LookUpVN.EditValue.ToString(), txtBrojNaloga.Text, CDate(deDatumNaloga.EditValue), Year(CDate(deDatumNaloga.EditValue)))
        End If


        If SaPunomObradom Then

            If _IsNew = False Then
                Me.Close()
                Exit Sub
            End If
            ' Without a counter-account, types other than 152 clear the account and partner. For
            ' type 152 both stay for the next line.
            If String.IsNullOrEmpty(txtProtukonto.Text) Then
                If _TipKonta <> "152" Then
                    txtKonto.Text = String.Empty
                    lbnKonto.Text = String.Empty
                    _TipKonta = String.Empty

                    txtPartner.Text = String.Empty
                    lbnPartner.Text = String.Empty
                End If
                OtvoriPDV(True)
            Else


                ' The next line books the opposite side. The counter-account becomes the account,
                ' its Galrania values are loaded, and debit and credit swap, so debit 100 / credit
                ' 0 becomes debit 0 / credit 100. The counter-account fields are then emptied, so
                ' the second line does not chain again.
                txtKonto.Text = txtProtukonto.Text
                lbnKonto.Text = lbnProtukonto.Text
                _TipKonta = _TipProtukonta

                ParseGalrania()

                Dim Privremeni As Decimal = CDec(ceDuguje.EditValue)
                ceDuguje.EditValue = cePotrazuje.EditValue
                cePotrazuje.EditValue = FMDec(Privremeni, 2)

                txtProtukonto.Text = ""
                lbnProtukonto.Text = ""
                _TipProtukonta = ""


                ''moram za puniti lookup kuf Kif
                If _TipKonta = "152" Then
                    ' Type 152 reloads the lookup with True, and types 153 and 151 with False;
                    ' other types keep the current list.
                    Call PopulateLookUpKufKIF(True)
                ElseIf _TipKonta = "153" Or _TipKonta = "151" Then
                    Call PopulateLookUpKufKIF(False)
                End If

                Call OtvoriPDV(True)


                'ponovo u nulu
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                LookUpPDVKnjiga.EditValue = Nothing

            End If

            ' Every path that keeps the form open starts a fresh entry with a new id and no link.
            ' If this id is already taken, Knjizenje replaces it when saving.
            _mojID = NewInt()

            _IsNew = True
            lblVezni.Tag = 0
            lblVezni.Text = String.Empty
            lblVezni.AccessibleDescription = String.Empty
            txtKonto.Focus()
        End If


    End Sub

#End Region

#Region "Vrati id stavke gkdnevog dok koji predstavlja ulazni racun"


    ''' <summary>
    ''' Runs the classGKSingle check on a named background thread so the form is not blocked.
    ''' IsBackground lets the process exit while the thread still runs, and each call overwrites
    ''' ProvjeraThread.
    ''' </summary>
    Private Sub DaLiPostojiOvaUlaznaFaktura()
        Dim oClass As New classGKSingle(Me, Name)
        ProvjeraThread = New Thread(AddressOf oClass.DaLiPostojiOvaUlaznaFakturaThredStart)
        ProvjeraThread.Name = "ProvjeraKalk"
        ProvjeraThread.IsBackground = True
        ProvjeraThread.Start()
    End Sub

    Public Sub DaLiJeVecKnjizenDokumentCallback(ByVal msg As String)
        ' Null or empty messages show nothing; otherwise LR(3286) is shown followed by the
        ' message.
        If Not String.IsNullOrEmpty(msg) Then WarningMessage(LR(3286) & ": " & msg)
    End Sub

#End Region

End Class
