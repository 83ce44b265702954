' Members of ObracunPlataSingleForm that its other pieces use but none declares.

Partial Public Class ObracunPlataSingleForm

    ''' <summary>The sum of one column of a table of DSPodataka (0 for a missing table or column; deleted rows are gone after AcceptChanges).</summary>
    Private Function Zbir(ByVal Tablica As String, ByVal Kolona As String) As Decimal
        Dim ukupno As Decimal = 0D
        If Not DSPodataka.Tables.Contains(Tablica) OrElse Not DSPodataka.Tables(Tablica).Columns.Contains(Kolona) Then Return 0D
        For Each r As DataRow In DSPodataka.Tables(Tablica).Rows
            If r.RowState <> DataRowState.Deleted Then ukupno += NullToNula(r(Kolona))
        Next
        Return ukupno
    End Function

    ''' <summary>
    ''' Recalculates the employee's line from its tables and the rates in the editors: the gross is
    ''' the sum of the bases (PLSO_IZNOS); the employee's contributions PIO, ZDR, NEZ (and DJER where
    ''' the payroll is not a Federation one, where its fields are shown) are the gross times their
    ''' percentages, the additional PIO of the benefited service likewise; the income is the gross
    ''' less the employee's contributions; the personal deduction is its coefficient times the
    ''' payroll's PLZ_LICNI_ODBITAK; the taxable income is the income less the deduction, not below
    ''' zero, or, with ZadanaOsnovica, the taxable income already in the row (entered by hand); the
    ''' tax is taken from it, the net is the income less the tax, and the cash is the net plus the
    ''' allowances (PLSD_IZNOS) less the deductions (PLO_IZNOSRATE). The row (with its gross and the sum of the
    ''' contributions) and the fields take the results.
    ''' </summary>
    Private Sub Preracun(ByVal ZadanaOsnovica As Boolean)
        Dim st As DataRow = DSPodataka.Tables("PlateStavke").Rows(0)
        Dim bruto As Decimal = Zbir("Osnovice", "PLSO_IZNOS")
        Dim pio As Decimal = Math.Round(bruto * NullToNula(cePIOPosto.EditValue) / 100D, 2)
        Dim zdr As Decimal = Math.Round(bruto * NullToNula(ceZDRPosto.EditValue) / 100D, 2)
        Dim nez As Decimal = Math.Round(bruto * NullToNula(ceNEZPosto.EditValue) / 100D, 2)
        Dim djer As Decimal = If(FederalniObracun = 0, 0D, Math.Round(bruto * NullToNula(ceDJERPosto.EditValue) / 100D, 2))
        Dim pioDodatni As Decimal = Math.Round(bruto * NullToNula(cePIODodatniPosto.EditValue) / 100D, 2)
        Dim dohodak As Decimal = bruto - pio - zdr - nez - djer

        Dim odbitak As Decimal = NullToNula(ceLicniOdbitak.EditValue)
        If xDS.Tables.Count > 0 AndAlso xDS.Tables(0).Rows.Count > 0 AndAlso xDS.Tables(0).Columns.Contains("PLZ_LICNI_ODBITAK") Then
            odbitak = Math.Round(NullToNula(ceKoefLicnogOdbitka.EditValue) * NullToNula(xDS.Tables(0).Rows(0)("PLZ_LICNI_ODBITAK")), 2)
        End If
        Dim oporezivo As Decimal = If(ZadanaOsnovica, NullToNula(st("PLS_OPOREZIVI_DOHODAK")), Math.Max(0D, dohodak - odbitak))
        Dim porez As Decimal = Math.Round(oporezivo * NullToNula(cePorezPosto.EditValue) / 100D, 2)
        Dim neto As Decimal = dohodak - porez
        Dim dodaci As Decimal = Zbir("Dodaci", "PLSD_IZNOS")
        Dim obustave As Decimal = Zbir("Obustave", "PLO_IZNOSRATE")

        st("PLS_BRUTO") = bruto
        st("PLS_DOPRINOSIR") = pio + zdr + nez + djer
        st("PLS_PIOR_IZNOS") = pio
        st("PLS_ZDRR_IZNOS") = zdr
        st("PLS_NEZR_IZNOS") = nez
        st("PLS_DJER_IZNOS") = djer
        st("PLS_PIO_DOD_IZNOS") = pioDodatni
        st("PLS_OSOBNI_ODBITAK") = odbitak
        st("PLS_OPOREZIVI_DOHODAK") = oporezivo
        st("PLS_POR_IZNOS") = porez
        st("PLS_NETO") = neto
        st("PLS_DODACI") = dodaci
        st("PLS_OBUSTAVE") = obustave
        st("PLS_CASH") = neto + dodaci - obustave

        txtPIOIznos.Text = FormatNumber(pio, 2)
        txtZDRIznos.Text = FormatNumber(zdr, 2)
        txtNEZIznos.Text = FormatNumber(nez, 2)
        txtDJERIznos.Text = FormatNumber(djer, 2)
        txtPIODodatniIznos.Text = FormatNumber(pioDodatni, 2)
        ceLicniOdbitak.EditValue = odbitak
        txtOsnovicePoreza.Text = FormatNumber(oporezivo, 2)
        oldOsnovicePoreza = oporezivo
        txtPorezIznos.Text = FormatNumber(porez, 2)
        txtNeto.Text = FormatNumber(neto, 2)
        txtCash.Text = FormatNumber(neto + dodaci - obustave, 2)
    End Sub

End Class
