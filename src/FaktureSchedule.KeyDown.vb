' Form-level keyboard shortcuts for the invoice schedule screen. Ctrl plus one of six letters
' emails the focused row's partner a ledger report ("KarticaReport") with a fixed subject and
' body. Each of those shortcuts runs the same steps in order: licence check, a valid focused row,
' the partner's address from the shared partner cache, an optional CC list, a document-kind
' filter, and a start date. The branches differ only in subject, body text, CC source and start
' year. Without Ctrl, F9 switches the item entry mode, but only while the entry panel is visible.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Serializing
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.Utils.Design
Imports DevExpress.Utils.Menu

Partial Public Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Bound through Handles Me.KeyDown, so it fires on the form's own KeyDown. In WinForms, keys
    ''' pressed while a child control has focus reach this handler only when the form's KeyPreview
    ''' is on. Nothing here sets e.Handled, so the key also goes on to the focused control.
    ''' </summary>
    Private Sub FaktureSchedule_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Only Control is tested, so Ctrl+Shift or Ctrl+Alt with M, O, B, N, U or R runs the same
        ' email branch as plain Ctrl. Shift matters only for F10.
        If (e.Control) Then
            If (e.KeyCode = Keys.F10) Then
                ' Ctrl+F10 without Shift does nothing. Ctrl+Shift+F10 lets the user add colRMZ_ID
                ' from the grid's column customization form. Nothing in this handler sets the flag
                ' back.
                If (e.Shift) Then
                    colRMZ_ID.OptionsColumn.ShowInCustomizationForm = True
                End If
            ElseIf e.KeyCode = Keys.M Then 'NOVO
                ' Every email shortcut begins with the same two guards. It stops silently if
                ' ImaLicencuElektronskeFakture returns False, so no partner lookup or warning
                ' takes place.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                ' Int32.MinValue is the DevExpress invalid row handle, meaning no row has focus.
                ' The auto-filter row has no partner either, so both cases stop the shortcut
                ' before any cell is read.
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                ' Partner_Email becomes the To address. Partner_EmailCC is built below from the
                ' partner's contact field and the current company.
                Dim Partner_Email = ""

                Dim Partner_EmailCC = ""

                ' The focused row's RMZ_PARTNER value is the key for Rows.Find on the cached
                ' partner table, so that table must have a primary key on the partner id. P_EMAIL
                ' is passed through NullToPrazno and then trimmed, so an address made only of
                ' spaces counts as empty.
                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                ' With no address the shortcut stops here with a warning. Later code can assume
                ' Partner_Email is non-empty.
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                Else
                    ' The P_KONTAKTOSOBA column of the same cached row supplies the CC. If the
                    ' company check below matches none of the three GUIDs, this trimmed value is
                    ' used as it stands, even when it is empty or holds no "@".
                    Partner_EmailCC = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_KONTAKTOSOBA")).Trim
                    If gFirmaGUID = "d9a1046d55fc402eb85a86767d4b44c1" OrElse gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example"
                        End If
                    ElseIf gFirmaGUID = "4837b19c577a4347b79d4d748b2fd674" Then
                        ' Same merge rule as the branch above, with a different fixed address for
                        ' this third company GUID. A ";" separates the two addresses.
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Fakture.Kupac@kupac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Fakture.Kupac@kupac.example"
                        End If
                    End If

                End If
                ' The email is sent only for the three listed invoice kinds in vrstaDokumenta. For
                ' any other kind the key press has no visible effect, even after the address
                ' checks have passed.
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' The string "YYYY-01-01" for the previous year is implicitly converted to
                    ' Date. In year Y the ledger therefore starts on 1 January of Y-1 and covers
                    ' the whole previous year plus the current one.
                    Dim Start As Date = (Year(Now) - 1).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then
                        ' The object array holds the report's parameters in order: "Kupci",
                        ' partner id, start date, partner name, GetFirma.DomVal, Nothing, 0 and
                        ' four False flags. The attachment name is "Kartica_", the partner id,
                        ' "_", and the trimmed name with spaces replaced by underscores. Example:
                        ' id 105 and name " Alfa Beta " give "Kartica_105_Alfa_Beta". The body
                        ' uses <br> for line breaks and ends with Get_sBody_Dodatak().
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Obavijest o dospjelom dugu"} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", $"Poštovani, <br> <br>Prema našoj evidenciji, vaša firma ima dospjeli dug prema našoj firmi, te vas molimo da provjerite karticu u prilogu. <br> " &
                                           $"Ako vam nedostaje neka od faktura, molimo vas da nam javite na na e-mail adresu ispod. <br>Ako kartica prikazuje stvarno stanje, molimo vas da izmirite dospjeli dug.<br> " &
                                           Get_sBody_Dodatak(), Partner_EmailCC, True)
                    Else
                        ' This warning comes from LR(1327, -1). The branch is reached only if
                        ' Partner_Email is empty.
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            ElseIf e.KeyCode = Keys.O Then 'NOVO
                ' Ctrl+O repeats the Ctrl+M guards and the address lookup, but it builds no CC
                ' from the partner's contact field.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                Dim Partner_Email = ""
                ' As in the other branches, Rows.Find uses the focused row's partner id, and a
                ' blank P_EMAIL ends the shortcut with a warning.
                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                End If
                ' The document-kind filter and the previous-year start date are the same as for
                ' Ctrl+M.
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    Dim Start As Date = (Year(Now) - 1).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then
                        ' The CC here is a fixed internal address whatever the company or partner
                        ' contact. The body is plain text without <br>, so its sentences run
                        ' together. Get_sBody_Dodatak() is appended directly after the last
                        ' sentence.
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Kartica"} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", "Poštovani, u prilogu je Vaša kartica. Molimo Vas da provjerite karticu/dospjele obaveze. " &
                                   "Pošto imate dvije neplaćene kvartalne fakture (6 mjeseci), dovodite u pitanje nastavak poslovne saradnje. " &
                                   "Ukoliko Vam nedostaje neka od faktura molimo Vas da nam javite." & Get_sBody_Dodatak(), "Izlazne.Fakture@dobavljac.example", True)
                    Else
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            ElseIf e.KeyCode = Keys.B Then 'NOVO
                ' Ctrl+B follows the same guard sequence as Ctrl+O: licence, valid focused row,
                ' then partner address.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                Dim Partner_Email = ""
                ' No CC is derived here either. The address lookup and the blank-address exit
                ' match the other branches.
                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                End If
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    Dim Start As Date = (Year(Now) - 1).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then
                        ' Same report, parameters and attachment name as the other shortcuts. Only
                        ' the subject and the longer plain-text body differ. CC is the same fixed
                        ' internal address as for Ctrl+O.
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Obavijest o statusu vaše baze podataka - "} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", "Poštovani, u prilogu je Vaša kartica. Molimo Vas da provjerite karticu/dospjele obaveze. " &
                                   "Pošto čete uskoro imati dvije neplaćene fakture, dovodite u pitanje nastavak poslovne saradnje. " &
                                   "Ukoliko ne izmirite Vaše obaveze do kraja mjeseca biti ćemo prisiljeni da maknemo vašu bazu podataka sa servera, " &
                                   "a u skladu sa sa OUP objavljenim na https://www.dobavljac.example/BA/OUP dio *Prekid poslovnih odnosa*, i navedenim u napomeni svake fakture." &
                                   "Ukoliko Vam nedostaje neka od faktura molimo Vas da nam javite." & Get_sBody_Dodatak(), "Izlazne.Fakture@dobavljac.example", True)
                    Else
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            ElseIf e.KeyCode = Keys.N Then 'NOVO
                ' Ctrl+N runs the same guards and the same CC merge as Ctrl+M. It differs in the
                ' ledger period and the message.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                Dim Partner_Email = ""

                Dim Partner_EmailCC = ""

                ' The partner address comes from the cache in the same way as above. A blank value
                ' ends the shortcut with a warning.
                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                Else
                    ' The contact-field and company-GUID rules that build the CC are identical to
                    ' the Ctrl+M branch.
                    Partner_EmailCC = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_KONTAKTOSOBA")).Trim
                    If gFirmaGUID = "d9a1046d55fc402eb85a86767d4b44c1" OrElse gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example"
                        End If
                    ElseIf gFirmaGUID = "4837b19c577a4347b79d4d748b2fd674" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Fakture.Kupac@kupac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Fakture.Kupac@kupac.example"
                        End If
                    End If
                End If
                'DECEMBAR
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' This is the one branch whose start year is the current year, not the
                    ' previous one. In year Y the ledger runs from 1 January of Y.
                    Dim Start As Date = Year(Now).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then
                        ' The body text inserts Year(Now), so the year-end date it mentions always
                        ' follows the clock at send time.
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Kartica KRAJ GODINE: "} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", "Poštovani, u prilogu je Vaša kartica. Molimo Vas da provjerite karticu. " &
                                   "Pošto zadnja faktura ističe 31.12." & Year(Now).ToString & " molimo Vas da do kraja mjeseca izvršite vaše obaveze, da bi završili poslovnu godinu sa saldom 0,00 KM. " &
                                   "Ukoliko Vam nedostaje neka od faktura molimo Vas da nam javite. Sretni praznici od Dobavljac d.o.o." & Get_sBody_Dodatak(), Partner_EmailCC, True)
                    Else
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            ElseIf e.KeyCode = Keys.U Then 'NOVO
                ' Ctrl+U uses the same guards, address lookup and CC merge as Ctrl+M.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                Dim Partner_Email = ""

                Dim Partner_EmailCC = ""

                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                Else
                    ' The CC is built from P_KONTAKTOSOBA with the same company-specific fixed
                    ' addresses as above.
                    Partner_EmailCC = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_KONTAKTOSOBA")).Trim
                    If gFirmaGUID = "d9a1046d55fc402eb85a86767d4b44c1" OrElse gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example"
                        End If
                    ElseIf gFirmaGUID = "4837b19c577a4347b79d4d748b2fd674" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Fakture.Kupac@kupac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Fakture.Kupac@kupac.example"
                        End If
                    End If
                End If
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' The previous-year start date matches Ctrl+M, Ctrl+O, Ctrl+B and Ctrl+R.
                    Dim Start As Date = (Year(Now) - 1).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then
                        ' Only the subject and the HTML body differ from Ctrl+M. The parameters,
                        ' attachment name and CC handling are unchanged.
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Obavijest o uskorom isticanju Licence."} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", $"Poštovani, <br> <br>Prema našoj evidenciji, vaša firma ima fakturu kojoj uskoro ističe DPO/DVO, te vas molimo da ju uskoro izmirite kako ne bi imali prekida u radu. <br> " &
                                           $"Ako vam nedostaje neka od faktura, molimo vas da nam javite na na e-mail adresu ispod. <br>Ako kartica prikazuje stvarno stanje, molimo vas da uskoro izmirite dospjeli dug.<br> " &
                                           Get_sBody_Dodatak(), Partner_EmailCC, True)
                    Else
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            ElseIf e.KeyCode = Keys.R Then
                ' Ctrl+R is the last email shortcut. Its guards, lookup and CC merge repeat the
                ' Ctrl+M branch.
                If (Not ImaLicencuElektronskeFakture()) Then Exit Sub
                If GVZag.FocusedRowHandle = Int32.MinValue Or GVZag.FocusedRowHandle = DevExpress.XtraGrid.GridControl.AutoFilterRowHandle Then Exit Sub

                Dim Partner_Email = ""

                Dim Partner_EmailCC = ""

                Partner_Email = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_EMAIL")).Trim
                If Partner_Email = "" Then
                    WarningMessage("No email")
                    Exit Sub
                Else
                    ' The CC merge uses the same three company GUIDs and fixed addresses. Any
                    ' change to that list has to be repeated in every branch that builds a CC.
                    Partner_EmailCC = NullToPrazno(classPartneri.cachePartneri.Rows.Find(GVZag.GetFocusedRowCellValue(colRMZ_PARTNER))("P_KONTAKTOSOBA")).Trim
                    If gFirmaGUID = "d9a1046d55fc402eb85a86767d4b44c1" OrElse gFirmaGUID = "4b21cb55e8c3488c8fe8cce76fc15e93" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Izlazne.Fakture@dobavljac.example"
                        End If
                    ElseIf gFirmaGUID = "4837b19c577a4347b79d4d748b2fd674" Then
                        If Partner_EmailCC <> "" AndAlso Partner_EmailCC.Contains("@") Then
                            Partner_EmailCC = "Fakture.Kupac@kupac.example;" & Partner_EmailCC
                        Else
                            Partner_EmailCC = "Fakture.Kupac@kupac.example"
                        End If
                    End If
                End If
                If vrstaDokumenta = VrsteDokumenata.MaloprodajneFakture Or vrstaDokumenta = VrsteDokumenata.ProizvodneFakture Or vrstaDokumenta = VrsteDokumenata.VeleprodajneFakture Then
                    ' The ledger starts on 1 January of the previous year, as in most branches.
                    Dim Start As Date = (Year(Now) - 1).ToString & "-01-01"

                    If Not String.IsNullOrEmpty(Partner_Email) Then

                        ' The same report call as Ctrl+M, with a different subject and HTML body.
                        ' The final True argument is passed in every branch.
                        classGKDnevni.Slanje_Emaila_Reporta("KarticaReport", New Object() {"Kupci", GVZag.GetFocusedRowCellValue(colRMZ_PARTNER), Start, GVZag.GetFocusedRowCellValue(colPARTNERNAZIV), GetFirma.DomVal, Nothing, 0, False, False, False, False}, $"Kartica_{GVZag.GetFocusedRowCellValue(colRMZ_PARTNER)}_{GVZag.GetFocusedRowCellValue(colPARTNERNAZIV).Trim.Replace(" ", "_")}", Partner_Email, $"{"Obavijest o PRETPLATI"} {GVZag.GetFocusedRowCellValue(colPARTNERNAZIV)}", $"Poštovani, <br> <br>Prema našoj evidenciji, vaša firma ima PRETPLATU prema našoj firmi, te vas molimo da provjerite karticu u prilogu. <br> " &
                                           $"Ako vam nedostaje neka od faktura, molimo vas da nam javite na na e-mail adresu ispod. <br>Ako kartica prikazuje stvarno stanje, molimo vas da prestanete sa plaćanjem dok se saldo ne svede na nula (0,00 KM).<br> " &
                                           Get_sBody_Dodatak(), Partner_EmailCC, True)
                    Else
                        WarningMessage(LR(1327, -1))
                    End If
                End If
            End If

        Else
            ' Without Ctrl, keys are handled only while pnlSta is visible. Any other key, or F9
            ' while the panel is hidden, is ignored here.
            If pnlSta.Visible Then
                ' F9 switches bUnosPoKataloskom, which the entry code elsewhere in the class
                ' reads. Each press reverses the flag and both labels together.
                If e.KeyCode = Keys.F9 Then
                    ' lblPrebaciUnos always names the mode the next F9 will switch to. When the
                    ' flag goes False it offers catalogue entry, and lblSifra gets the LR(181, -1)
                    ' text.
                    If bUnosPoKataloskom Then
                        lblPrebaciUnos.Text = "Prebaci unos po kataloškom broj (F9)"
                        bUnosPoKataloskom = False
                        lblSifra.Text = LR(181, -1)
                    Else
                        ' When the flag goes True, the label offers a switch back to code entry,
                        ' and lblSifra gets the LR(340, -1) text.
                        lblPrebaciUnos.Text = "Prebaci unos po šifri (F9)"
                        bUnosPoKataloskom = True
                        lblSifra.Text = LR(340, -1)
                    End If
                End If
            End If
        End If

    End Sub


  End Class
