' Event handlers for one ledger-entry form: they keep the debit and credit fields from both
' holding amounts, keep the payment-days count and due date in step with the document date, fill
' lookup lists, and lay out and prefill the VAT group box. OtvoriPDV is the central step: the
' credit field calls it after a change, and it decides from _TipKonta and the non-zero side
' whether the VAT panel is shown. The handlers share form state: _oldValue, _TipKonta, _IsNew,
' _isLoading and oldOsnovica. oldOsnovica must be set in GotFocus before Validating compares
' against it.
Imports LineWin
#Disable Warning BC42105, BC42106, BC42107, BC42322
Partial Public Class GKSingleReal
    Inherits DevExpress.XtraEditors.XtraForm




    ''' <summary>
    ''' After the credit amount changes, the debit is zeroed so only one side holds an amount. On a
    ''' new entry of type "153" with partner, document and date filled in,
    ''' DaLiPostojiOvaUlaznaFaktura is run.
    ''' </summary>
    Private Sub cePotrazuje_LostFocus(sender As Object, e As EventArgs) Handles cePotrazuje.LostFocus

        If CDec(cePotrazuje.EditValue) <> 0 Then
            ceDuguje.EditValue = FMDec(0, 2)

            If _oldValue <> cePotrazuje.EditValue Then
                If _IsNew AndAlso _TipKonta = "153" Then
                    If txtPartner.Text <> "" AndAlso txtDokument.Text <> "" AndAlso deDatumDok.Text <> "" Then
                        DaLiPostojiOvaUlaznaFaktura()
                    End If
                End If
            End If

        End If
        ' OtvoriPDV(True) is evaluated before the account type check, so its layout and
        ' recalculation run whenever the value changed, even for other account types. Only when it
        ' returns True and the type matches is the book lookup refilled and preset to
        ' partnerKnjigaKUF.
        If _oldValue <> cePotrazuje.EditValue Then
            If OtvoriPDV(True) AndAlso (_TipKonta = "153" Or _TipKonta = "151") Then
                PopulateLookUpKufKIF(False)
                LookUpPDVKnjiga.EditValue = partnerKnjigaKUF
            End If
        End If
    End Sub

    Private Sub txtDPODani_LostFocus(sender As Object, e As EventArgs) Handles txtDPODani.LostFocus
        If txtDPODani.Text <> "" AndAlso deDatumDok.Text <> "" Then
            ' The due date is the document date plus the typed day count, so 30 days gives the
            ' date 30 days later. CDbl and CDate throw on text they cannot parse.
            Dim d As Date = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
            deDPODatum.Text = FormatDateTime(d, DateFormat.ShortDate)
        End If
    End Sub

    Private Sub deDPODatum_LostFocus(sender As Object, e As EventArgs) Handles deDPODatum.LostFocus
        If deDPODatum.Text <> "" AndAlso deDatumDok.Text <> "" Then
            Dim nDani As Long
            ' Inverse of txtDPODani_LostFocus: the day count is the gap between document date and
            ' due date. It is negative if the due date comes earlier.
            nDani = DateDiff(DateInterval.Day, CDate(deDatumDok.Text), CDate(deDPODatum.Text))
            txtDPODani.Text = nDani
        End If
    End Sub
    Private Sub deDatumDok_LostFocus(sender As Object, e As EventArgs) Handles deDatumDok.LostFocus
        ' While the form is loading, this is skipped so a stored due date is not recomputed over.
        If _isLoading = False Then
            Dim D As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
            If D.Text <> "" Then
                If txtDPODani.Text <> "" Then
                    Dim d1 As Date = DateAdd(DateInterval.Day, CDbl(txtDPODani.Text), CDate(deDatumDok.Text))
                    deDPODatum.Text = FormatDateTime(d1, DateFormat.ShortDate)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both the document date and the order date; any non-empty value is passed to
    ''' ProvjeriTekucuGodinu.
    ''' </summary>
    Private Sub deDatumNaloga_Validated(sender As Object, e As EventArgs) Handles deDatumDok.Validated, deDatumNaloga.Validated
        Dim D As DevExpress.XtraEditors.DateEdit = CType(sender, DevExpress.XtraEditors.DateEdit)
        If D.EditValue <> Nothing Then
            ProvjeriTekucuGodinu(D.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Opens the posting-description picker modally. The delegate receives the chosen code and
    ''' text, and only the text is put into MruOpisKnjizenja.
    ''' </summary>
    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click
        Dim frm As New OpisiKnjizenjaForm
        frm.SetOpisKnjizenjaCallBack = New SetOpisKnjizenjaDelegat(AddressOf opisKnjizenjaCallback)
        frm.VrstaPoziva = VrstaPozivaEnum.Sifra
        frm.PosiljalacVrijednost = ""
        frm.ShowDialog(Me)
        frm.Close()
    End Sub

    Private Sub opisKnjizenjaCallback(ByVal sifra As String, ByVal Opis As String)
        MruOpisKnjizenja.Text = Opis
    End Sub
    Private Sub PopulateLookUpKufKIF(ByVal jeLiKif As Boolean)
        'punjenje LookUp-a
        Dim b As Object = LookUpPDVKnjiga.GetColumnValue("TIP")
        ' AndAlso binds tighter than OrElse, so the list is reloaded when nothing is selected or
        ' the selected row's TIP does not already fit the request. Example: jeLiKif False with TIP
        ' "153" skips the reload, while TIP "152" reloads. A reload also clears the selection.
        If b Is Nothing OrElse Not (jeLiKif = True And b.ToString = "152") AndAlso Not (jeLiKif = False And b.ToString = "153") Then
            Dim dt2 As New DataTable("KufKif")
            ' The empty table created above is replaced by the one PopulateKUFKIF returns.
            dt2 = classGKSingle.PopulateKUFKIF(jeLiKif, False)

            LookUpPDVKnjiga.Properties.Columns.Clear()
            LookUpPDVKnjiga.Properties.DataSource = dt2
            LookUpPDVKnjiga.Properties.ValueMember = "VM"
            LookUpPDVKnjiga.Properties.DisplayMember = "DM"
            Dim tColumnUF As DevExpress.XtraEditors.Controls.LookUpColumnInfo
            tColumnUF = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(1971, -1), 200)
            LookUpPDVKnjiga.Properties.Columns.Add(tColumnUF)
            LookUpPDVKnjiga.EditValue = Nothing
        End If
    End Sub
    Private Sub PopulateCBOUsluge()
        Dim dt As New DataTable("KufKif")

        ' Works on a copy, so prefixing names does not change the shared cacheArtikli table.
        dt = classArtikal.cacheArtikli.Copy()
        Dim I As Integer = 0

        Dim field As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        For I = 0 To dt.Rows.Count - 1
            ' Display text becomes code, space, dash, name, so code "A1" with name "X" shows "A1
            ' -X". AcceptChanges then marks these edits as unchanged rows.
            dt.Rows(I).Item("ART_NAZIV") = dt.Rows(I).Item("ART_SIFRA") & " -" & dt.Rows(I).Item("ART_NAZIV")
        Next
        dt.AcceptChanges()
        cboUsluga.Properties.Columns.Clear()
        cboUsluga.Properties.DataSource = dt
        cboUsluga.Properties.ValueMember = "ART_SIFRA"
        cboUsluga.Properties.DisplayMember = "ART_NAZIV"
        field = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ART_NAZIV", LR(1971, -1), 200)
        cboUsluga.Properties.Columns.Add(field)
        cboUsluga.EditValue = Nothing
        dt.Dispose()
    End Sub

    Private Sub PopulateCBOObjekati()
        Dim dt As New DataTable

        ' Same pattern as PopulateCBOUsluge, with OB_ID as the prefix and the value member.
        dt = classRealObjekti.PopulateGrid("").Tables(0)
        Dim I As Integer = 0

        Dim field As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        For I = 0 To dt.Rows.Count - 1
            dt.Rows(I).Item("OB_NAZIV") = dt.Rows(I).Item("OB_ID") & " -" & dt.Rows(I).Item("OB_NAZIV")
        Next
        dt.AcceptChanges()
        cboObjekat.Properties.Columns.Clear()
        cboObjekat.Properties.DataSource = dt
        cboObjekat.Properties.ValueMember = "OB_ID"
        cboObjekat.Properties.DisplayMember = "OB_NAZIV"
        field = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("OB_NAZIV", LR(1971, -1), 200)
        cboObjekat.Properties.Columns.Add(field)
        cboObjekat.EditValue = Nothing
        dt.Dispose()
    End Sub


    Private Sub TEXTKontrole_GotFocus(sender As Object, e As EventArgs) Handles MruOpisKnjizenja.GotFocus, txtDokument.GotFocus, deDatumDok.GotFocus,
    txtProtukonto.GotFocus, txtPartner.GotFocus, txtObrJed.GotFocus, cePotrazuje.GotFocus, ceDuguje.GotFocus, ceOsnovicaUlaz.GotFocus,
    LookUpPDVKnjiga.GotFocus, cePDVIznos.GotFocus, txtDPODani.GotFocus, deDPODatum.GotFocus, deDatumNaloga.GotFocus, txtBrojNaloga.GotFocus
        ' Late-bound call on whichever editor gained focus, so typing replaces its whole content.
        CType(sender, Object).SelectAll()
    End Sub
    Private Sub ceOsnovicaIzlaz_GotFocus(sender As Object, e As EventArgs) Handles ceOsnovicaIzlaz.GotFocus
        ' Records the base on entry so the Validating handler only recomputes VAT when the user
        ' actually changed it.
        oldOsnovica = NullToNula(CType(sender, DevExpress.XtraEditors.CalcEdit).EditValue)
        CType(sender, Object).SelectAll()
    End Sub
    Private Sub ceOsnovicaIzlaz_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceOsnovicaIzlaz.Validating
        Dim A As DevExpress.XtraEditors.CalcEdit = CType(sender, DevExpress.XtraEditors.CalcEdit)

        If _TipKonta = "152" Then
            If oldOsnovica <> A.EditValue Then
                ' For type "152", VAT is the debit minus the entered base, so debit 117 with base
                ' 100 gives VAT 17.00.
                cePDVIznos.EditValue = ceDuguje.EditValue - A.EditValue
                cePDVIznos.EditValue = FMDec(cePDVIznos.EditValue, 2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True and shows GCPDV only when the debit is non-zero on type "152" or the credit is
    ''' non-zero on type "153". Otherwise it zeroes both bases and the VAT, resets the book lookup,
    ''' hides the panel and returns False. SaPreracunom controls whether amounts are recomputed or
    ''' only the layout changes.
    ''' </summary>
    Private Function OtvoriPDV(ByVal SaPreracunom As Boolean) As Boolean
        OtvoriPDV = True
        If CDec(ceDuguje.EditValue) <> 0 And _TipKonta = "152" Then
            ' Type "152" layout: the output base takes the upper row and tab index 6, the input
            ' base is hidden in the lower row, and the place-of-issue lookup is shown there
            ' instead.
            lblOsnovicaUlaz.Visible = False : ceOsnovicaUlaz.Visible = False : lblMjestoIzdavanja.Visible = True : LookUpGrad.Visible = True
            lblMjestoIzdavanja.Location = New Point(7, 107) : LookUpGrad.Location = New Point(115, 104)
            lblOsnovicaUlaz.Location = New Point(7, 107) : ceOsnovicaUlaz.Location = New Point(115, 104)
            lblOsnovicaIzlaz.Location = New Point(7, 81) : ceOsnovicaIzlaz.Location = New Point(115, 78)
            ceOsnovicaIzlaz.TabIndex = 6 : ceOsnovicaUlaz.TabIndex = 10
            lblOsnovicaIzlaz.Text = LR(2036, -1) & ":" : lblPDVIznos.Text = LR(1970, -1) & ":"
            If SaPreracunom Then
                ' Defaults for city and payment days come from GetFirma. The due date is filled
                ' only when a document date exists.
                LookUpGrad.EditValue = GetFirma.GradID
                txtDPODani.Text = GetFirma.InicijalniDPO
                If Not String.IsNullOrEmpty(deDatumDok.EditValue) Then deDPODatum.EditValue = DateAdd(DateInterval.Day, CDbl(GetFirma.InicijalniDPO), CDate(deDatumDok.EditValue))
                ceOsnovicaUlaz.EditValue = FMDec(0, 2) : ceOsnovicaIzlaz.EditValue = FMDec(0, 2) : cePDVIznos.EditValue = FMDec(0, 2)
                If GetFirma.USistemuPDV Then
                    ' The amount is split 17/117 into VAT and base, so 117.00 gives VAT 17.00 and
                    ' base 100.00. The base is taken as the difference so base plus VAT equals the
                    ' rounded amount exactly. Outside the VAT system, the whole amount is the base
                    ' and VAT stays 0.
                    cePDVIznos.EditValue = FMDec(CDec(ceDuguje.EditValue) * 17 / 117, 2)
                    ceOsnovicaIzlaz.EditValue = CDec(ceDuguje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaIzlaz.EditValue = FMDec(ceOsnovicaIzlaz.EditValue, 2)
                Else
                    ceOsnovicaIzlaz.EditValue = FMDec(ceDuguje.EditValue, 2)
                End If
            End If
            GCPDV.Visible = True
        ElseIf CDec(cePotrazuje.EditValue) <> 0 And _TipKonta = "153" Then
            ' Type "153" mirrors the "152" layout: the input base takes the upper row and tab
            ' index 6, and the place-of-issue lookup is hidden.
            lblOsnovicaUlaz.Visible = True : ceOsnovicaUlaz.Visible = True : lblMjestoIzdavanja.Visible = False : LookUpGrad.Visible = False
            lblOsnovicaUlaz.Location = New Point(7, 81) : ceOsnovicaUlaz.Location = New Point(115, 78)
            lblOsnovicaIzlaz.Location = New Point(7, 107) : ceOsnovicaIzlaz.Location = New Point(115, 104)
            ceOsnovicaIzlaz.TabIndex = 10 : ceOsnovicaUlaz.TabIndex = 6
            lblOsnovicaIzlaz.Text = LR(2001, -1) & ":" : lblOsnovicaUlaz.Text = LR(2036, -1) & ":" : lblPDVIznos.Text = LR(2002, -1) & ":"
            If SaPreracunom Then
                ceOsnovicaUlaz.EditValue = FMDec(0, 2) : ceOsnovicaIzlaz.EditValue = FMDec(0, 2) : cePDVIznos.EditValue = FMDec(0, 2)
                If GetFirma.USistemuPDV Then
                    ' Same 17/117 split as the debit case, applied to the credit amount and the
                    ' input base.
                    cePDVIznos.EditValue = FMDec(CDec(cePotrazuje.EditValue) * 17 / 117, 2)
                    ceOsnovicaUlaz.EditValue = CDec(cePotrazuje.EditValue) - CDec(cePDVIznos.EditValue)
                    ceOsnovicaUlaz.EditValue = FMDec(ceOsnovicaUlaz.EditValue, 2)
                Else
                    ceOsnovicaUlaz.EditValue = FMDec(cePotrazuje.EditValue, 2)
                End If
            End If
            GCPDV.Visible = True
        Else
            ceOsnovicaUlaz.EditValue = FMDec(0, 2) : ceOsnovicaIzlaz.EditValue = FMDec(0, 2) : cePDVIznos.EditValue = FMDec(0, 2) : LookUpPDVKnjiga.EditValue = 0S
            GCPDV.Visible = False
            OtvoriPDV = False
        End If
    End Function

End Class
#Enable Warning BC42105, BC42106, BC42107, BC42322
