' Validates the single-entry form, applies checks and defaults that depend on the account type,
' then writes the entry into the DataTable behind fGKDnevni's GCC grid and hands the row to
' fGKDnevni for saving. Knjizenje first fills empty inputs, then builds a two-part warning:
' missing required fields, followed by entered codes whose name labels are blank. It then checks
' whether the order's year is locked, checks the order date through fGKDnevni and, for types "152"
' and "153", compares the base and PDV amounts, asking the user before it continues. The form
' fields _mojID, _IsNew, _TipKonta and _BrojStavki carry state into and out of the method.
Partial Public Class GKSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True once the row is written and handed on, and False when validation fails, the
    ''' year is locked, or the user answers No to a prompt. SaPunomObradom is only passed on to
    ''' KnjizenjeZavrsneStvari at the end.
    ''' </summary>
    Private Function Knjizenje(SaPunomObradom As Boolean) As Boolean

        ' Stored in GKM_VRSTAUNOSA: 0 normally, and 42 or 43 when the user accepts zeroing a 0.01
        ' amount.
        Dim zTipUnosa As Byte = 0
        Dim sPorukaGreske1 As String = ""
        Dim sPorukaGreske2 As String = ""
        ' Holds the first control that failed a check, so focus goes to the earliest problem.
        Dim oControl As Control = Nothing
        Dim bOK As Boolean = True
        Dim tmpVN As String
        Dim newRow As DataRow


        ' Empty numeric fields become 0 here, so the later CDec conversions never receive empty
        ' text.
        If txtObrJed.Text = "" Then txtObrJed.Text = classObrJed.GetObrJedPrvuNasilno(lbnObrJed.Text)
        If deDPODatum.Text = "" Then deDPODatum.EditValue = deDatumDok.EditValue
        If ceOsnovicaIzlaz.Text = "" Then ceOsnovicaIzlaz.EditValue = 0D
        If ceOsnovicaUlaz.Text = "" Then ceOsnovicaUlaz.EditValue = 0D
        If cePDVIznos.Text = "" Then cePDVIznos.EditValue = 0D

        txtPartner.Text = txtPartner.Text.Trim
        txtKonto.Text = txtKonto.Text.Trim
        txtObrJed.Text = txtObrJed.Text.Trim


        ' Required-field checks: the LR(176) heading is added once, each missing field adds a " -
        ' label" line, and oControl is set only by the first failure.
        If LookUpVN.EditValue Is Nothing Then
            sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblVN.Text & ControlChars.NewLine
            oControl = LookUpVN
        End If

        If txtBrojNaloga.Text = "" Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = txtBrojNaloga
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblBrojNaloga.Text & ControlChars.NewLine
        End If

        If deDatumNaloga.EditValue Is Nothing Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = deDatumNaloga
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblDatumNaloga.Text & ControlChars.NewLine
        End If

        If txtKonto.Text = "" Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = txtKonto
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblKonto.Text & ControlChars.NewLine
        End If

        If txtDokument.Text = "" Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = txtDokument
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblDok.Text & ControlChars.NewLine
        End If

        If deDatumDok.EditValue Is Nothing Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = deDatumDok
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblDatumDok.Text & ControlChars.NewLine
        End If

        ' A partner is required only for account types "152", "153" and "154".
        If (_TipKonta = "152" Or _TipKonta = "153" Or _TipKonta = "154") And txtPartner.Text = "" Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = txtPartner
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & LR(446, -1) & ControlChars.NewLine
        End If


        If MruOpisKnjizenja.Text = "" Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = MruOpisKnjizenja
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblOpisKnjizenja.Text & ControlChars.NewLine
        End If

        ' A PDV book is required for "152" or "153" only when the PDV amount is non-zero.
        If (_TipKonta = "152" Or _TipKonta = "153") And CDec(cePDVIznos.Text) <> 0 _
         And LookUpPDVKnjiga.EditValue Is Nothing Then
            If sPorukaGreske1 = "" Then
                sPorukaGreske1 = LR(176, -1) & ControlChars.NewLine
                oControl = LookUpPDVKnjiga
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & LR(1980, -1) & ControlChars.NewLine
        End If


        ' Second group: a code is entered but its name label is blank, so the code was not
        ' resolved. The LR(177) heading is added once, ahead of the first such line.
        If lbnKonto.Text = "" And txtKonto.Text <> "" Then
            sPorukaGreske2 = LR(177, -1) & ControlChars.NewLine
            sPorukaGreske1 = sPorukaGreske1 & sPorukaGreske2 & " - " & lblKonto.Text & ControlChars.NewLine
            If oControl Is Nothing Then oControl = txtKonto
        End If

        If lbnPartner.Text = "" And txtPartner.Text <> "" Then
            If sPorukaGreske2 = "" Then
                sPorukaGreske2 = LR(177, -1) & ControlChars.NewLine
                sPorukaGreske1 = sPorukaGreske1 & sPorukaGreske2
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblPartner.Text & ControlChars.NewLine
            If oControl Is Nothing Then oControl = txtPartner
        End If

        If lbnObrJed.Text = "" And txtObrJed.Text <> "" Then
            If sPorukaGreske2 = "" Then
                sPorukaGreske2 = LR(177, -1) & ControlChars.NewLine
                sPorukaGreske1 = sPorukaGreske1 & sPorukaGreske2
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & lblObrJed.Text & ControlChars.NewLine
            If oControl Is Nothing Then oControl = txtObrJed
        End If

        ' The counter-account is checked only for new entries.
        If _IsNew = True Then
            If lbnProtukonto.Text = "" And txtProtukonto.Text <> "" Then
                If sPorukaGreske2 = "" Then
                    sPorukaGreske2 = LR(177, -1) & ControlChars.NewLine
                    sPorukaGreske1 = sPorukaGreske1 & sPorukaGreske2
                End If
                sPorukaGreske1 = sPorukaGreske1 & " - " & lblProtukonto.Text & ControlChars.NewLine
                If oControl Is Nothing Then oControl = txtProtukonto
            End If
        End If

        ' For "152" with PDV and a debit, an output base larger in magnitude than the debit is
        ' reported. For example, base 150 against debit 117 fails.
        If _TipKonta = "152" And CDec(cePDVIznos.EditValue) <> 0 And CDec(ceDuguje.EditValue) <> 0 _
        AndAlso Math.Abs(CDec(ceOsnovicaIzlaz.EditValue)) > Math.Abs(CDec(ceDuguje.EditValue)) Then

            If sPorukaGreske2 = "" Then
                sPorukaGreske2 = LR(177, -1) & ControlChars.NewLine
                sPorukaGreske1 = sPorukaGreske1 & sPorukaGreske2
            End If
            sPorukaGreske1 = sPorukaGreske1 & " - " & LR(1984, -1) & ControlChars.NewLine
            If oControl Is Nothing Then oControl = ceOsnovicaIzlaz
        End If

        ' Any message means the checks failed, and oControl is then never Nothing because every
        ' branch that adds text also sets it when it is still empty.
        If sPorukaGreske1 <> "" Then
            ' A new entry whose item count is 0 is marked -1 before the method returns.
            If _IsNew AndAlso _BrojStavki = 0 Then _BrojStavki = -1
            WarningMessage(sPorukaGreske1 & ControlChars.NewLine & LR(352, -1))
            oControl.Focus()
            bOK = False
            Return bOK

        End If

        ' Entries dated in a locked year are refused with an error and no control is focused.
        If GetFirma().FirmaGodine.IsZakljucana(Year(deDatumNaloga.EditValue)) Then
            ErrorMessage(LR(3380, -1))
            Return False
        End If

        ' A stored link id is cleared when the partner differs from the one kept in
        ' AccessibleDescription.
        If CInt(lblVezni.Tag) <> 0 AndAlso lblVezni.AccessibleDescription <> txtPartner.Text Then
            lblVezni.Tag = 0
        End If

        ' Default PDV books are filled in for a "152" debit or a "153" credit when none is chosen.
        If _TipKonta = "152" And ceDuguje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            LookUpPDVKnjiga.EditValue = 2008S
        End If

        If _TipKonta = "153" And cePotrazuje.EditValue <> 0D And LookUpPDVKnjiga.EditValue Is Nothing Then
            LookUpPDVKnjiga.EditValue = 2009S
        End If

        ' The key has the form VN value, order number and order-date year joined by dashes, such
        ' as "3-15-" followed by the year.
        tmpVN = LookUpVN.EditValue.ToString & "-" & txtBrojNaloga.Text & "-" & Year(deDatumNaloga.EditValue).ToString
        ' When fGKDnevni flags the order date, No stops the save, and Yes passes the new date to
        ' classGKSingle.PromjeniDatumNaloga for that order.
        If fGKDnevni.ProvjeraDatumaNalogaIzSingle(tmpVN, deDatumNaloga.EditValue) Then
            ShowYesNo(LR(448, -1), LR(449, -1), LR(21, -1), False)
            If gYesNo = ENUM_YES_NO.NO Then
                deDatumNaloga.Focus()
                bOK = False
                Return bOK
            Else
                classGKSingle.PromjeniDatumNaloga(LookUpVN.EditValue, _
                                                   txtBrojNaloga.Text, _
                                                   Year(deDatumNaloga.EditValue), _
                                                   deDatumNaloga.EditValue)
            End If

        End If

        ' For an existing "152" debit or "153" credit whose partner changed, UpdateVezni is called
        ' with 0 for this entry's id.
        If Not _IsNew AndAlso ((_TipKonta = "152" And ceDuguje.EditValue <> 0D) _
                           Or (_TipKonta = "153" And cePotrazuje.EditValue <> 0D)) _
            AndAlso lblVezni.AccessibleDescription <> txtPartner.Text Then

            clsZatvaranjeStavki.UpdateVezni(_mojID, 0)
        End If

        ' A 0.01 amount on these specific PDV books prompts the user, and Yes zeroes the amount
        ' and records entry type 42 or 43. These branches skip the amount checks below.
        If _TipKonta = "152" AndAlso CType(ceDuguje.EditValue, Decimal) = 0.01 _
            AndAlso (NullToNula(LookUpPDVKnjiga.EditValue) = 1977) Then
            ShowYesNo(LR(3357, -1), LR(1229, -1), LR(21, -1), False)
            If gYesNo Then
                ceDuguje.EditValue = FMDec(0, 2)
                zTipUnosa = 42
            End If
        ElseIf _TipKonta = "153" AndAlso CType(cePotrazuje.EditValue, Decimal) = 0.01 _
            AndAlso (NullToNula(LookUpPDVKnjiga.EditValue) = 1973) Then
            ShowYesNo(LR(3359, -1), LR(1229, -1), LR(21, -1), False)
            If gYesNo Then
                cePotrazuje.EditValue = FMDec(0, 2)
                zTipUnosa = 43
            End If
        ElseIf (_TipKonta = "152" And CDec(ceDuguje.EditValue) <> 0) _
        Or (_TipKonta = "153" And CDec(cePotrazuje.EditValue) <> 0) Then

            ' For "152" the debit is checked against the output base. For "153" the credit is
            ' checked against the input base plus the output base held in nOsnovica0.
            Dim nDuguje As Decimal = 0
            Dim nOsnovica As Decimal = 0
            Dim nPDV As Decimal = 0
            Dim nOsnovica0 As Decimal = 0

            If _TipKonta = "152" And CDec(ceDuguje.EditValue) <> 0 Then
                nDuguje = ceDuguje.EditValue
                nOsnovica = ceOsnovicaIzlaz.EditValue
                nPDV = cePDVIznos.EditValue
                nOsnovica0 = 0

                ' An amount equal to the base is accepted directly when no PDV is entered, and the
                ' rate check is skipped. With PDV present the user must confirm.
                If nDuguje = nOsnovica Then
                    If nPDV <> 0 Then
                        ShowYesNo(LR(3049, -1), LR(1229, -1), LR(21, -1), False)
                        If gYesNo Then GoTo XXX
                        ceOsnovicaIzlaz.Focus()
                        bOK = False
                        Return bOK

                    Else
                        GoTo XXX
                    End If
                End If

                ' PDV must be within 0.02 of 17% of the base. For example, base 100 passes with
                ' PDV 17.00 and prompts with PDV 17.03, since the difference of 0.03 exceeds 0.02.
                If Math.Abs(nOsnovica * 17 / 100 - nPDV) > 0.02D Then
                    ShowYesNo(LR(3049, -1), LR(1229, -1), LR(21, -1), False)
                    If gYesNo Then GoTo XXX
                    ceOsnovicaIzlaz.Focus()
                    bOK = False
                    Return bOK
                End If
            ElseIf _TipKonta = "153" And CDec(cePotrazuje.EditValue) <> 0 Then
                nDuguje = cePotrazuje.EditValue
                nOsnovica = ceOsnovicaUlaz.EditValue
                nPDV = cePDVIznos.EditValue
                nOsnovica0 = ceOsnovicaIzlaz.EditValue

                If nDuguje = nOsnovica Then
                    If nPDV + nOsnovica0 <> 0 Then
                        ShowYesNo(LR(3049, -1), LR(1229, -1), LR(21, -1), False)
                        If gYesNo Then GoTo XXX
                        ceOsnovicaUlaz.Focus()
                        bOK = False
                        Return bOK
                    Else
                        GoTo XXX
                    End If
                End If

                ' For "153" the credit minus the input base must match PDV plus the output base
                ' within 0.02. For example, 117 - 100 = 17 against 17 + 0 gives 0 and passes. On
                ' Yes, control falls through to XXX.
                If Math.Abs((nDuguje - nOsnovica) - (nPDV + nOsnovica0)) > 0.02D Then
                    ShowYesNo(LR(3049, -1), LR(1229, -1), LR(21, -1), False)
                    If gYesNo = ENUM_YES_NO.NO Then
                        ceOsnovicaUlaz.Focus()
                        bOK = False
                        Return bOK
                    End If
                End If
            End If
        End If


XXX:
        ' Descriptions starting with "1610000" are stored with an "A" prefix.
        If MruOpisKnjizenja.Text.StartsWith("1610000") Then MruOpisKnjizenja.Text = "A" & MruOpisKnjizenja.Text

        SetHourGlass(True)

        If _IsNew Then
            ' A new entry gets a fresh row from the grid's DataTable, while an existing one is
            ' located by its primary key.
            newRow = CType(fGKDnevni.GCC.DataSource, DataTable).NewRow
        Else
            newRow = CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID)
            ' Committing the row first means the field writes below become its only pending
            ' change.
            newRow.AcceptChanges()
        End If

        newRow("GKM_ID") = _mojID
        newRow("GKM_KONTO") = txtKonto.Text.Trim
        newRow("GKM_PARTNER") = txtPartner.Text.Trim
        newRow("GKM_VN") = LookUpVN.EditValue
        newRow("GKM_NALOG") = txtBrojNaloga.Text
        newRow("GKM_DATNALOG") = deDatumNaloga.EditValue
        newRow("GKM_DOK") = txtDokument.Text
        newRow("GKM_DATDOK") = deDatumDok.EditValue
        newRow("GKM_DUGUJE") = ceDuguje.EditValue
        newRow("GKM_POTRAZUJE") = cePotrazuje.EditValue
        newRow("GKM_OPIS") = MruOpisKnjizenja.Text.Trim

        ' VB's And binds tighter than Or, so this reads as ("152" with a debit) or ("153" with a
        ' credit). Only those entries keep the DPO date, and all others copy the document date.
        If _TipKonta = "152" And CDec(ceDuguje.EditValue) <> 0 _
        Or _TipKonta = "153" And CDec(cePotrazuje.EditValue) <> 0 Then
            newRow("GKM_DPO") = deDPODatum.EditValue
        Else
            newRow("GKM_DPO") = newRow("GKM_DATDOK")
        End If

        newRow("GKM_OBRJED") = txtObrJed.Text
        newRow("GKM_PDVOsnovicaIzlaz") = ceOsnovicaIzlaz.EditValue
        newRow("GKM_PDVOsnovicaUlaz") = ceOsnovicaUlaz.EditValue
        newRow("GKM_PDVIznos") = cePDVIznos.EditValue
        newRow("GKM_PDVKnjiga") = NullToNula(LookUpPDVKnjiga.EditValue)
        newRow("GKM_PROTUKONTO") = txtProtukonto.Text
        ' Set to 0 by the partner-change check above, otherwise it keeps the stored link id.
        newRow("GKM_VEZNIID") = lblVezni.Tag

        If LookUpGrad.EditValue Is Nothing Then
            ' A missing city is stored as 0.
            newRow("GKM_GRADID") = 0
        Else
            newRow("GKM_GRADID") = LookUpGrad.EditValue
        End If

        newRow("GKM_Knjizeno") = 0

        newRow("GKM_VRSTAUNOSA") = zTipUnosa

        ' With the manager licence the month and year are stored, otherwise the two Galrania
        ' fields.
        If isGalraniaFlex Then
            If ImaLicencuUpravitelja() Then
                newRow("GKR_MJESEC") = seMjesec.Value
                newRow("GKR_GODINA") = seGodina.Value
            Else
                newRow("GKM_GALRANIA") = MRUGalrania1.EditValue
                newRow("GKM_GALRANIA2") = txtGalrania2.Text
            End If
            ' GalraniaFlex always stores entry type 6, which overrides 42 or 43 set above.
            newRow("GKM_VRSTAUNOSA") = CByte(6)
        End If

        ' The row also carries display columns taken from the name labels and the account type.
        newRow("K_OPISKONTA") = lbnKonto.Text
        newRow("ObrJedNaziv") = lbnObrJed.Text
        newRow("PARTNER") = lbnPartner.Text
        newRow("PROTUKONTO") = lbnProtukonto.Text
        newRow("K_TIPKONTA") = _TipKonta
        ' The balance is the debit when it is non-zero, otherwise the negated credit. For example,
        ' a credit of 50 gives -50.
        If ceDuguje.EditValue <> 0D Then
            newRow("GKM_SALDO") = ceDuguje.EditValue
        Else
            newRow("GKM_SALDO") = -cePotrazuje.EditValue
        End If

        If _IsNew Then
            ' If another row already holds _mojID, NewIntExt supplies a new id for the table
            ' before the row is added. Existing rows were edited in place and are not added again.
            If CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Find(_mojID) IsNot Nothing Then
                _mojID = NewIntExt(CType(fGKDnevni.GCC.DataSource, DataTable))
                newRow("GKM_ID") = _mojID
            End If
            CType(fGKDnevni.GCC.DataSource, DataTable).Rows.Add(newRow)
        End If

        ' The new flag and the filled row are passed to fGKDnevni for storing.
        fGKDnevni.SnimiStavkuThreadStart(_IsNew, newRow)

        SetHourGlass(False)

        ' bOK is still True on every path that reaches here, because each failure path has already
        ' returned.
        KnjizenjeZavrsneStvari(SaPunomObradom)
        If bOK Then Sviraj("STAVKA")

        Return bOK

    End Function

End Class
