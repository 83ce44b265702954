' Validates the posting form, writes its values into the DataTable behind fGKDnevni's grid, and
' then prepares the form for the next entry. Knjizenje fills blank optional editors with defaults
' and gathers every missing or unknown field into one warning. It then checks the year lock and
' the order date, and builds either a new row or the row found by _mojID before handing it to
' fGKDnevni.SnimiStavkuThreadStart. KnjizenjeZavrsneStvari runs only after a save; it refreshes
' the grid through the callback and either closes the form or resets it, optionally carrying the
' counter-account over. Both rely on shared form state: _mojID, _IsNew, _TipKonta, _TipProtukonta
' and lblVezni's Tag and AccessibleDescription.
Imports LineWin
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing

Partial Public Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when validation fails, when the order year is locked, or when the user refuses
    ''' the date question; in those cases nothing is written. Once the row is handed over, Povratak
    ''' is still True, so it returns True. SaPunomObradom is only passed on to
    ''' KnjizenjeZavrsneStvari.
    ''' </summary>
    Private Function Knjizenje(SaPunomObradom As Boolean) As Boolean
        ' Stays 3 unless the user agrees to zero a 0.01 amount further down, which makes it 42 or
        ' 43; it is stored in GKM_VRSTAUNOSA.
        Dim VrstaUnosa As Byte = 3
        Dim PorukaPovratak As String = ""
        Dim PorukaDodatak As String = ""
        Dim KontrolaFokusa As Control = Nothing
        Dim Povratak As Boolean = True

        ' Blank optional editors get defaults before validation, so they never show up as missing
        ' and the later CDec conversions of the PDV amounts have a number to convert.
        If txtObrJed.Text = "" Then
            txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        End If

        If deDPODatum.Text = "" Then
            deDPODatum.EditValue = deDatumDok.EditValue
        End If

        If ceOsnovicaIzlaz.Text = "" Then
            ceOsnovicaIzlaz.EditValue = 0D
        End If

        If ceOsnovicaUlaz.Text = "" Then
            ceOsnovicaUlaz.EditValue = 0D
        End If

        If cePDVIznos.Text = "" Then
            cePDVIznos.EditValue = 0D
        End If

        ' The first check that finds a problem starts the message with the LR(176) header and
        ' chooses the control to focus; every later check only appends a " - label" line.
        If LookUpVN.EditValue Is Nothing Then
            PorukaPovratak = LR(176) + vbNewLine
            PorukaPovratak = PorukaPovratak + " - " + lblVN.Text + vbNewLine
            KontrolaFokusa = LookUpVN
        End If

        If txtBrojNaloga.Text = "" Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = txtBrojNaloga
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblBrojNaloga.Text + vbNewLine
        End If

        If deDatumNaloga.EditValue Is Nothing Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = deDatumNaloga
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblDatumNaloga.Text + vbNewLine
        End If
        If txtKonto.Text = "" Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = txtKonto
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblKonto.Text + vbNewLine
        End If
        If txtDokument.Text = "" Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = txtDokument
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblDok.Text + vbNewLine
        End If
        If deDatumDok.EditValue Is Nothing Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = deDatumDok
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblDatumDok.Text + vbNewLine
        End If

        ' Partner is required only for account types 152, 153 and 154.
        If (_TipKonta = "152" Or _TipKonta = "153" Or _TipKonta = "154") And txtPartner.Text = "" Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = txtPartner
            End If
            PorukaPovratak = PorukaPovratak + " - " + LR(446) + vbNewLine
        End If
        If MruOpisKnjizenja.Text = "" Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
                KontrolaFokusa = MruOpisKnjizenja
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblOpisKnjizenja.Text + vbNewLine
        End If

        ' A PDV book is required only for types 152 and 153, and only when the PDV amount is
        ' non-zero.
        If (_TipKonta = "152" Or _TipKonta = "153") And CDec(cePDVIznos.Text) <> 0 Then
            If (LookUpPDVKnjiga.EditValue Is Nothing) Then
                If PorukaPovratak = "" Then
                    PorukaPovratak = LR(176) + vbNewLine
                    KontrolaFokusa = LookUpPDVKnjiga
                End If
                PorukaPovratak = PorukaPovratak + " - " + LR(1980) + vbNewLine
            End If
        End If

        ' This second group covers codes that were typed but resolved to no name. Its LR(177)
        ' header is added once, tracked by PorukaDodatak, and focus moves here only if no earlier
        ' check set it.
        If lbnKonto.Text = "" And txtKonto.Text <> "" Then 'Naziv konta je prazan, nema u shemi, a konto je unesen.
            PorukaDodatak = LR(177) + vbNewLine
            PorukaPovratak = PorukaPovratak + PorukaDodatak + " - " + lblKonto.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = txtKonto
            End If
        End If
        If lbnPartner.Text = "" And txtPartner.Text <> "" Then 'Naziv partnera je prazan, nema u shemi, a šifra partnera je unesena.
            If PorukaDodatak = "" Then
                PorukaDodatak = LR(177) + vbNewLine
                PorukaPovratak = PorukaPovratak + PorukaDodatak
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblPartner.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = txtPartner
            End If
        End If

        If lbnObrJed.Text = "" And txtObrJed.Text <> "" Then 'Naziv obrj je prazan, nema u shemi, a šifra obrj je unesena.
            If PorukaDodatak = "" Then
                PorukaDodatak = LR(177) + vbNewLine
                PorukaPovratak = PorukaPovratak + PorukaDodatak
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblObrJed.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = txtObrJed
            End If
        End If
        'Protukonto ne smije biti nepoznat ako je unesen.
        If _IsNew AndAlso lbnProtukonto.Text = "" And txtProtukonto.Text <> "" Then 'Protukonto je prazan, nema u shemi, a protukonto je unesen.
            If PorukaDodatak = "" Then
                PorukaDodatak = LR(177) + vbNewLine
                PorukaPovratak = PorukaPovratak + PorukaDodatak
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblProtukonto.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = txtProtukonto
            End If
        End If

        ' Example: type 152, PDV 17, Duguje 100 and OsnovicaIzlaz 120 gives |120| > |100|, so the
        ' entry is flagged. A negative base is compared by its absolute value.
        If _TipKonta = "152" And CDec(cePDVIznos.EditValue) <> 0 And CDec(ceDuguje.EditValue) <> 0 _
        AndAlso Math.Abs(CDec(ceOsnovicaIzlaz.EditValue)) > Math.Abs(CDec(ceDuguje.EditValue)) Then
            If PorukaDodatak = "" Then
                PorukaDodatak = LR(177) + vbNewLine
                PorukaPovratak = PorukaPovratak + PorukaDodatak
            End If
            PorukaPovratak = PorukaPovratak + " - " + LR(1984) + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = ceOsnovicaIzlaz
            End If
        End If

        ' Usluga and Objekat are required for every account type, and their values open the two
        ' pipe-joined strings built later.
        If cboUsluga.EditValue Is Nothing Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblUsluga.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = cboUsluga
            End If
        End If
        If cboObjekat.EditValue Is Nothing Then
            If PorukaPovratak = "" Then
                PorukaPovratak = LR(176) + vbNewLine
            End If
            PorukaPovratak = PorukaPovratak + " - " + lblObjekat.Text + vbNewLine
            If KontrolaFokusa Is Nothing Then
                KontrolaFokusa = cboObjekat
            End If
        End If
        ' Every branch that adds to the message also makes sure KontrolaFokusa is set, so Focus
        ' here always has a control.
        If PorukaPovratak <> "" Then
            If _IsNew AndAlso _BrojStavki = 0 Then _BrojStavki = -1
            WarningMessage(PorukaPovratak + vbNewLine + LR(352))
            KontrolaFokusa.Focus()
            Povratak = False
            Return Povratak
        End If

        ' The year of the order date is checked as a string; if that year is locked, an error is
        ' shown and nothing is saved.
        If GetFirma.FirmaGodine.IsZakljucana(CStr(Year(deDatumNaloga.EditValue))) Then
            ErrorMessage(LR(3380)) 'GKnjiga za {godinu} je zaključena.
            Return False
        End If

        ' lblVezni.Tag holds a link ID, and AccessibleDescription holds the partner that link
        ' belongs to. If the partner changed, the link is dropped, so GKM_VEZNIID is saved as 0.
        If CInt(lblVezni.Tag) <> 0 AndAlso lblVezni.AccessibleDescription <> txtPartner.Text Then
            lblVezni.Tag = 0
        End If

        ' These defaults run after validation, so a type 152 entry with Duguje, or a type 153
        ' entry with Potrazuje, gets a PDV book even when none was chosen.
        If _TipKonta = "152" And ceDuguje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            LookUpPDVKnjiga.EditValue = CShort(2008)
        End If

        If _TipKonta = "153" And cePotrazuje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            LookUpPDVKnjiga.EditValue = CShort(2009)
        End If

        ' Key made of VN, order number and order year, e.g. VN 10 and order 5 give "10-5-"
        ' followed by the four-digit year.
        Dim NK_VG As String = LookUpVN.EditValue.ToString + "-" + txtBrojNaloga.Text + "-" + Year(deDatumNaloga.EditValue).ToString

        ' When the check returns True, the user decides: No aborts with focus on the order date,
        ' and Yes updates the order date before saving continues.
        If fGKDnevni.ProvjeraDatumaNalogaIzSingle(NK_VG, CDate(deDatumNaloga.EditValue)) Then
            ShowYesNo(LR(448), LR(449), LR(21), False)
            If gYesNo = ENUM_YES_NO.NO Then 'ne mijenjam ništa
                deDatumNaloga.Focus()
                Povratak = False
                Return Povratak
            Else
                'Ovo vrši promjenu datuma samo u GKDnevni za sve stavke koje imaju datum VnVg različit
                classGKSingle.PromjeniDatumNaloga(LookUpVN.EditValue, txtBrojNaloga.Text, Year(deDatumNaloga.EditValue), deDatumNaloga.EditValue)
            End If
        End If

        ' For an edited row of type 152 with Duguje, or type 153 with Potrazuje, a partner change
        ' clears the stored link through UpdateVezni with 0.
        If Not _IsNew Then 'I sad kad je promjenjen Dug treba promjeniti zatvaranje
            If (_TipKonta = "152" And ceDuguje.EditValue <> 0D) Or (_TipKonta = "153" And cePotrazuje.EditValue <> 0D) Then
                If lblVezni.AccessibleDescription <> txtPartner.Text Then
                    clsZatvaranjeStavki.UpdateVezni(_mojID, 0)
                End If
            End If
        End If

        ' A 0.01 amount with PDV book 1977 (type 152) or 1973 (type 153) prompts the user.
        ' Agreeing sets the amount to 0 and marks the entry with input type 42 or 43.
        If _TipKonta = "152" AndAlso CDec(ceDuguje.EditValue) = 0.01 AndAlso NullToNula(LookUpPDVKnjiga.EditValue) = 1977 Then
            ShowYesNo(LR(3357), LR(1229), LR(21), False)
            If gYesNo Then
                ceDuguje.EditValue = FMDec(0, 2)
                VrstaUnosa = 42
            End If
        ElseIf _TipKonta = "153" AndAlso CDec(cePotrazuje.EditValue) = 0.01 AndAlso NullToNula(LookUpPDVKnjiga.EditValue) = 1973 Then
            ShowYesNo(LR(3359), LR(1229), LR(21), False)
            If gYesNo Then
                cePotrazuje.EditValue = FMDec(0, 2)
                VrstaUnosa = 43
            End If
        End If

        ' The hourglass is reset right after the row is handed to fGKDnevni.
        SetHourGlass(True)

        Dim NoviRed As DataRow

        ' A new entry gets a fresh row from the grid's table. An edit finds its row by primary key
        ' and calls AcceptChanges first, so the row ends up Modified with only the values written
        ' below as changes.
        If _IsNew Then
            NoviRed = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow
        Else
            NoviRed = CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID)
            NoviRed.AcceptChanges()
        End If

        NoviRed.Item("GKM_ID") = _mojID
        NoviRed.Item("GKM_KONTO") = txtKonto.Text
        NoviRed.Item("GKM_PARTNER") = txtPartner.Text
        NoviRed.Item("GKM_VN") = LookUpVN.EditValue
        NoviRed.Item("GKM_NALOG") = txtBrojNaloga.Text
        NoviRed.Item("GKM_DATNALOG") = deDatumNaloga.EditValue
        NoviRed.Item("GKM_DOK") = txtDokument.Text
        NoviRed.Item("GKM_DATDOK") = deDatumDok.EditValue
        NoviRed.Item("GKM_DUGUJE") = ceDuguje.EditValue
        NoviRed.Item("GKM_POTRAZUJE") = cePotrazuje.EditValue
        NoviRed.Item("GKM_OPIS") = MruOpisKnjizenja.Text
        NoviRed.Item("GKM_DPO") = deDPODatum.EditValue

        NoviRed.Item("GKM_OBRJED") = txtObrJed.Text
        NoviRed.Item("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
        NoviRed.Item("GKM_PDVOsnovicaUlaz") = ceOsnovicaUlaz.EditValue
        NoviRed.Item("GKM_PDVIznos") = cePDVIznos.EditValue
        NoviRed.Item("GKM_PDVKnjiga") = NullToNula(LookUpPDVKnjiga.EditValue)
        NoviRed.Item("GKM_PROTUKONTO") = txtProtukonto.Text
        ' GKM_VEZNIID is 0 when the link was dropped above.
        NoviRed.Item("GKM_VEZNIID") = lblVezni.Tag
        ' No city selected is stored as 0.
        If LookUpGrad.EditValue Is Nothing Then
            NoviRed.Item("GKM_GRADID") = 0
        Else
            NoviRed.Item("GKM_GRADID") = LookUpGrad.EditValue
        End If

        ' GKM_Knjizeno is reset to 0 on every save, new or edited.
        NoviRed.Item("GKM_Knjizeno") = 0
        NoviRed.Item("GKM_VRSTAUNOSA") = VrstaUnosa
        ' Display columns are copied too, so the grid row shows names without reloading.
        NoviRed.Item("K_OPISKONTA") = lbnKonto.Text
        NoviRed.Item("ObrJedNaziv") = lbnObrJed.Text
        NoviRed.Item("PARTNER") = lbnPartner.Text
        NoviRed.Item("PROTUKONTO") = lbnProtukonto.Text
        NoviRed.Item("K_TIPKONTA") = _TipKonta
        ' The balance is Duguje when it is non-zero, otherwise the negated Potrazuje. Example:
        ' Duguje 0 and Potrazuje 50 give -50; if both are non-zero, only Duguje counts.
        If ceDuguje.EditValue <> 0D Then
            NoviRed.Item("GKM_SALDO") = ceDuguje.EditValue
        Else
            NoviRed.Item("GKM_SALDO") = -cePotrazuje.EditValue
        End If

        ' Each string packs eight editor values separated by "|". Their order is the stored
        ' layout, so reordering changes what gets saved.
        Dim mjg1 As String = cboUsluga.EditValue & "|" & ceKol1.EditValue & "|" & ceVr1.EditValue & "|" & ceKol2.EditValue & "|" & ceVr2.EditValue & "|" & ceKol3.EditValue & "|" & ceVr3.EditValue & "|" & txtGalrania1.Text
        Dim mjg2 As String = cboObjekat.EditValue & "|" & ceKol4.EditValue & "|" & ceVr4.EditValue & "|" & ceKol5.EditValue & "|" & ceVr5.EditValue & "|" & ceVrijednost1.EditValue & "|" & ceVrijednost2.EditValue & "|" & txtGalrania2.Text
        NoviRed.Item("GKM_GALRANIA") = mjg1
        NoviRed.Item("GKM_GALRANIA2") = mjg2
        NoviRed.Item("GKR_MJESEC") = seMjesec.EditValue
        NoviRed.Item("GKR_GODINA") = seGodina.EditValue

        ' The new row is added only after it is filled. If _mojID is already a key in the table,
        ' NewIntExt supplies another one, because adding a duplicate primary key to the DataTable
        ' would throw.
        If _IsNew Then
            If Not CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID) Is Nothing Then
                _mojID = NewIntExt(CType(fGKDnevni.GCC.DataSource, DataTable))
                NoviRed.Item("GKM_ID") = _mojID
            End If
            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(NoviRed)
        End If

        ' Both new and edited rows go through the same call, with _IsNew telling them apart.
        fGKDnevni.SnimiStavkuThreadStart(_IsNew, NoviRed)
        SetHourGlass(False)

        KnjizenjeZavrsneStvari(SaPunomObradom)
        ' Povratak cannot be False at this point, so the sound plays after every save.
        If Povratak Then Sviraj("STAVKA")
        Return Povratak
    End Function

    ''' <summary>
    ''' Runs after a successful save. It refreshes the grid row first, then, if SaPunomObradom is
    ''' set, closes the form for an edit or resets it for the next new entry.
    ''' </summary>
    Private Sub KnjizenjeZavrsneStvari(SaPunomObradom As Boolean)
        Dim Swap As Decimal
        ' The callback is optional; it receives the row ID and the same VN-order-year key format
        ' as NK_VG, plus the key's parts.
        If _PopulateGKDnevniCallback IsNot Nothing Then
            Dim mjg As String = LookUpVN.EditValue.ToString + "-" + txtBrojNaloga.Text + "-" + Year(deDatumNaloga.EditValue).ToString

            'Osvježi stavku u gridu GKDnevni.
            _PopulateGKDnevniCallback.Invoke(_mojID, mjg, LookUpVN.EditValue.ToString, txtBrojNaloga.Text, CDate(deDatumNaloga.EditValue), Year(deDatumNaloga.EditValue))
        End If

        ' Without full processing, the form is left as it is after saving.
        If SaPunomObradom Then
            If Not _IsNew Then
                Me.Close()
                Exit Sub
            End If

            ' With no counter-account, the account and partner are cleared, except for type 152,
            ' where they are kept for the next entry.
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

                ' The counter-account becomes the account and the amounts swap sides. Example:
                ' Duguje 100 and Potrazuje 0 become Duguje 0 and Potrazuje 100.00.
                txtKonto.Text = txtProtukonto.Text
                lbnKonto.Text = lbnProtukonto.Text
                _TipKonta = _TipProtukonta

                Swap = CDec(ceDuguje.EditValue)
                ceDuguje.EditValue = cePotrazuje.EditValue
                cePotrazuje.EditValue = FMDec(Swap, 2)

                txtProtukonto.Text = ""
                lbnProtukonto.Text = ""
                _TipProtukonta = ""
                ' The KufKIF lookup is reloaded with True for type 152 and False for types 153 or
                ' 151; for other types it is left unchanged.
                If _TipKonta = "152" Then
                    PopulateLookUpKufKIF(True)
                ElseIf _TipKonta = "153" Or _TipKonta = "151" Then
                    PopulateLookUpKufKIF(False)
                End If
                OtvoriPDV(True)
                ' PDV values are cleared after OtvoriPDV, so the carried-over entry starts without
                ' PDV data.
                ceOsnovicaIzlaz.EditValue = FMDec(0, 2)
                ceOsnovicaUlaz.EditValue = FMDec(0, 2)
                cePDVIznos.EditValue = FMDec(0, 2)
                LookUpPDVKnjiga.EditValue = Nothing
            End If
            ' A new ID, the new-entry flag and a cleared link make the next save add a separate
            ' row.
            _mojID = NewInt()
            _IsNew = True
            lblVezni.Tag = 0
            lblVezni.Text = String.Empty
            lblVezni.AccessibleDescription = String.Empty
            txtKonto.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Binds the city lookup to the table from PopulateLookupGradEx, using GRAD_ID as the stored
    ''' value and G_GRADIME as the displayed column.
    ''' </summary>
    Private Sub PopulateLookUpGrad()
        Dim dt As DataTable = New DataTable("Gradovi")
        dt = classDrzaveKantoniOpcine.PopulateLookupGradEx()

        LookUpGrad.Properties.DataSource = dt
        LookUpGrad.Properties.ValueMember = "GRAD_ID"
        LookUpGrad.Properties.DisplayMember = "G_GRADIME"

        Dim co1 As New LookUpColumnInfo("G_GRADIME", "Grad", 100)
        LookUpGrad.Properties.Columns.Add(co1)
    End Sub

End Class
