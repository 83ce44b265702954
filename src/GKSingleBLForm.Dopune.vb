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

End Class
