' Members of GKSingleBLForm that its other pieces use but none declares.

Partial Public Class GKSingleBLForm

    ''' <summary>
    ''' After a cash entry is posted: the journal shows the order with the new line (its callback, as
    ''' the other entry screens call it), and the screen is ready for the next entry on the same order
    ''' and cash account, with a new line id and the document, partner, amounts and VAT cleared.
    ''' </summary>
    Private Sub KnjizenjeZavrsneStvari()
        If _PopulateGKDnevniCallback IsNot Nothing Then
            Dim vn As String = LookUpVN.EditValue.ToString
            _PopulateGKDnevniCallback.Invoke(_mojID, vn & "-" & txtBrojNaloga.Text & "-" & Year(deDatumNaloga.EditValue).ToString, vn, txtBrojNaloga.Text, CDate(deDatumNaloga.EditValue), Year(deDatumNaloga.EditValue))
        End If

        _mojID = NewInt()
        For Each c As Control In New Control() {txtDokument, txtOpisKnjizenja, txtPartner, lbnPartner}
            c.Text = String.Empty
        Next
        For Each ce As DevExpress.XtraEditors.CalcEdit In New DevExpress.XtraEditors.CalcEdit() {ceDuguje, cePotrazuje, ceOsnovicaIzlaz, ceOsnovicaUlaz, cePDVIznos}
            ce.EditValue = FMDec(0, 2)
        Next
        LookUpPDVKnjiga.EditValue = Nothing
        txtDokument.Focus()
    End Sub

    ''' <summary>
    ''' A new cash entry: the active order types (as the journal entry lists them), today's order and
    ''' document date, zero amounts and a new line id; the order type takes the focus.
    ''' </summary>
    Private Sub GKSingleBLForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _isLoading = True
        LookUpVN.Properties.DataSource = classVrsteNaloga.PopulateLookUpVN(True, False)
        LookUpVN.Properties.ValueMember = "VM"
        LookUpVN.Properties.DisplayMember = "DM"
        LookUpVN.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", LR(489), 200))
        deDatumNaloga.Text = FormatDateTime(Now, DateFormat.ShortDate)
        deDatumDok.Text = FormatDateTime(Now, DateFormat.ShortDate)
        For Each ce As DevExpress.XtraEditors.CalcEdit In New DevExpress.XtraEditors.CalcEdit() {ceDuguje, cePotrazuje, ceOsnovicaIzlaz, ceOsnovicaUlaz, cePDVIznos}
            ce.EditValue = FMDec(0, 2)
        Next
        _mojID = NewInt()
        _isLoading = False
        LookUpVN.Focus()
    End Sub

    ''' <summary>The shared reference is cleared, so the next cash entry opens a new form.</summary>
    Private Sub GKSingleBLForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fGKSingleBL = Nothing
    End Sub

    ''' <summary>The order type offers its next order number, and that order's date as txtBrojNaloga_LostFocus finds it.</summary>
    Private Sub LookUpVN_LostFocus(sender As Object, e As EventArgs) Handles LookUpVN.LostFocus
        If LookUpVN.EditValue Is Nothing Then Exit Sub
        txtBrojNaloga.Text = classGKSingle.GetZadnjiNalog(LookUpVN.EditValue)
        txtBrojNaloga_LostFocus(sender, e)
    End Sub

    ''' <summary>The cash account's type (151 for a synthetic cash account), which Knjizenje checks and posts.</summary>
    Private Sub txtKontoBlagajne_Validated(sender As Object, e As EventArgs) Handles txtKontoBlagajne.Validated
        If txtKontoBlagajne.Text = "" Then
            _TipKontaBlagajne = ""
            Exit Sub
        End If
        Using k As New classKonta(txtKontoBlagajne.Text)
            _TipKontaBlagajne = k.TipKonta
        End Using
    End Sub

    ''' <summary>A cash line carries either a debit or a credit: a non-zero amount zeroes the other side.</summary>
    Private Sub ceDuguje_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceDuguje.Validating
        If NullToNula(ceDuguje.EditValue) <> 0 Then cePotrazuje.EditValue = FMDec(0, 2)
    End Sub

    Private Sub cePotrazuje_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles cePotrazuje.Validating
        If NullToNula(cePotrazuje.EditValue) <> 0 Then ceDuguje.EditValue = FMDec(0, 2)
    End Sub

    ''' <summary>Base plus VAT stay equal to the paid-out amount (type 152, as the journal entry keeps them).</summary>
    Private Sub ceOsnovicaIzlaz_LostFocus(sender As Object, e As EventArgs) Handles ceOsnovicaIzlaz.LostFocus
        If _TipKonta = "152" AndAlso NullToNula(ceDuguje.EditValue) <> 0 Then cePDVIznos.EditValue = FMDec(NullToNula(ceDuguje.EditValue) - NullToNula(ceOsnovicaIzlaz.EditValue), 2)
    End Sub

    ''' <summary>Base plus VAT stay equal to the paid-in amount (type 153).</summary>
    Private Sub ceOsnovicaUlaz_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ceOsnovicaUlaz.Validating
        If _TipKonta = "153" AndAlso NullToNula(cePotrazuje.EditValue) <> 0 Then cePDVIznos.EditValue = FMDec(NullToNula(cePotrazuje.EditValue) - NullToNula(ceOsnovicaUlaz.EditValue), 2)
    End Sub

    ''' <summary>The chart of accounts, whole, for the contra account.</summary>
    Private Sub lblKontoTroska_Click(sender As Object, e As EventArgs) Handles lblKontoTroska.Click
        Dim f As New KontniPlanForm()
        f.SetKontaCallBack = AddressOf KontoTroskaCallback
        f.VrstaPoziva = VrstaPozivaEnum.Sifra
        f.PosiljalacVrijednost = ""
        f.ShowDialog(Me)
        f.Close()
        f.Dispose()
    End Sub

    ''' <summary>The list of organisational units, whole.</summary>
    Private Sub lblObrJed_Click(sender As Object, e As EventArgs) Handles lblObrJed.Click
        Dim f As New ObrJedForm
        f.SetObrJedCallBack = New SetObrJedDelegat(AddressOf ObrJedCallBack)
        f.VrstaPoziva = VrstaPozivaEnum.Sifra
        f.PosiljalacVrijednost = ""
        f.ShowDialog(Me)
        f.Close()
        f.Dispose()
    End Sub

    ''' <summary>The posting descriptions, whole, as the journal entry opens them; the chosen one becomes the description.</summary>
    Private Sub lblOpisKnjizenja_Click(sender As Object, e As EventArgs) Handles lblOpisKnjizenja.Click
        Dim f As New OpisiKnjizenjaForm
        f.SetOpisKnjizenjaCallBack = New SetOpisKnjizenjaDelegat(Sub(sifra As String, Opis As String) txtOpisKnjizenja.Text = Opis)
        f.VrstaPoziva = modConstants.VrstaPozivaEnum.Sifra
        f.PosiljalacVrijednost = ""
        f.ShowDialog(Me)
        f.Close()
        f.Dispose()
    End Sub

    ''' <summary>A changed VAT amount leaves the base as the rest of the amount (type 152 out, 153 in), as the base editors keep the VAT.</summary>
    Private Sub cePDVIznos_LostFocus(sender As Object, e As EventArgs) Handles cePDVIznos.LostFocus
        If _TipKonta = "152" AndAlso NullToNula(ceDuguje.EditValue) <> 0 Then
            ceOsnovicaIzlaz.EditValue = FMDec(NullToNula(ceDuguje.EditValue) - NullToNula(cePDVIznos.EditValue), 2)
        ElseIf _TipKonta = "153" AndAlso NullToNula(cePotrazuje.EditValue) <> 0 Then
            ceOsnovicaUlaz.EditValue = FMDec(NullToNula(cePotrazuje.EditValue) - NullToNula(cePDVIznos.EditValue), 2)
        End If
    End Sub

End Class
