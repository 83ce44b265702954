' Loads a row from one of three grids into shared editors for changing, and deletes rows, for a
' single payroll calculation form. The three grids are bases, additions and deductions. Each edit
' routine sets isNew to False, sets myPozivalac (0 for bases, 1 for additions, 2 for deductions)
' and calls LockBasicWindow with its own mode. The lookup's change handler only rebuilds the
' editor layout while myPozivalac is 0, so that value must be set before the lookup's value is
' assigned. Deletes change the in-memory DataSet, commit the change at once and then call
' Preracun(False) to recalculate.
Partial Public Class ObracunPlataSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies the computed contribution, tax, net and cash totals from the given row into the
    ''' display fields, each formatted to two decimals. It then refreshes the three grids so they
    ''' show the recalculated child rows.
    ''' </summary>
    Private Sub SnimiStaLocal(FirmaID As String, dRow As DataRow, isNew As Boolean)
        txtPIOIznos.Text = FormatNumber(dRow.Item("PLS_PIOR_IZNOS"), 2)
        txtZDRIznos.Text = FormatNumber(dRow.Item("PLS_ZDRR_IZNOS"), 2)
        txtNEZIznos.Text = FormatNumber(dRow.Item("PLS_NEZR_IZNOS"), 2)
        txtDJERIznos.Text = FormatNumber(dRow.Item("PLS_DJER_IZNOS"), 2)
        txtPorezIznos.Text = FormatNumber(dRow.Item("PLS_POR_IZNOS"), 2)
        ceLicniOdbitak.EditValue = dRow.Item("PLS_OSOBNI_ODBITAK")
        txtOsnovicePoreza.Text = FormatNumber(dRow.Item("PLS_OPOREZIVI_DOHODAK"), 2)
        txtNeto.Text = FormatNumber(dRow.Item("PLS_NETO"), 2)
        txtCash.Text = FormatNumber(dRow.Item("PLS_CASH"), 2)
        txtPIODodatniIznos.Text = FormatNumber(dRow.Item("PLS_PIO_DOD_IZNOS"), 2)

        GCCDodaci.RefreshDataSource()
        GCCObustave.RefreshDataSource()
        GCCOsnovice.RefreshDataSource()
    End Sub

    Private Sub SnimiOsnoviceLocal(FirmaID As String, ID As Integer, PLS_ID As Integer, PLOS_ID As Integer, PLSO_NAZIV As String, PLSO_SATI As Decimal, PLSO_STOPA As Decimal, PLSO_IZNOS As Decimal, isNew As Boolean)
    End Sub

    Private Sub SnimiObustaveLocal(FirmaID As String, PLO_ID As Integer, PLS_ID As Integer, PLO_KREDITID As Integer, PLO_PARTNERID As String, PLO_POZIVNABROJ As String, PLO_OPIS As String, PLO_IZNOSRATE As Decimal, PLO_BROJRACUNA As String, isNew As Boolean)
    End Sub

    ''' <summary>
    ''' Only reacts while bases are being edited (myPozivalac = 0). It first hides every optional
    ''' editor and zeroes both values, then shows just the ones the chosen base's PLOS_TIP and
    ''' PLOS_VRSTA need.
    ''' </summary>
    Private Sub LookUpOsnovice_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpOsnovice.EditValueChanged
        If myPozivalac = 0 Then
            Dim tip = LookUpOsnovice.GetColumnValue("PLOS_TIP")
            lblSati.Visible = False
            ceSati.Visible = False
            lblStopa_ili_Iznos.Visible = False
            ceStopa_ili_Iznos.Visible = False

            ceSati.EditValue = FMDec(0, 2)
            ceStopa_ili_Iznos.EditValue = FMDec(0, 2)

            btnPreracunNefinansijski.Visible = False
            btnPreracunNefinansijskiPraviBruto.Visible = False

            If tip IsNot Nothing Then
                txtNazivOsnovice.Text = LookUpOsnovice.Text
                ' PLOS_VRSTA picks the layout for ordinary bases: 0 means hours and a percentage
                ' rate, any other value means hours and an amount.
                Dim pVrst As Short = ((LookUpOsnovice.GetColumnValue("PLOS_VRSTA")).ToString())
                ' Type 5 shows only the first editor, relabelled for a bruto payout amount. The
                ' second editor stays hidden.
                If CInt(tip) = 5 Then
                    'Brutoo za isplatu preko broja sati
                    lblSati.Text = LR(202, -1) '"Bruto za isplatu"
                    lblSati.Visible = True
                    ceSati.Visible = True
                ElseIf CInt(tip) = 1 Then
                    'sati 
                    lblSati.Text = LR(825, -1) '"Sati"
                    lblSati.Visible = True
                    ceSati.Visible = True
                    lblStopa_ili_Iznos.Text = LR(709, -1) '"Iznos"
                    lblStopa_ili_Iznos.Visible = True
                    ceStopa_ili_Iznos.Visible = True
                    btnPreracunNefinansijski.Visible = True
                    btnPreracunNefinansijskiPraviBruto.Visible = True

                Else
                    ' The base's default rate from the lookup prefills the second editor.
                    ' IzmjeniOsnovicu later overwrites it with the stored row value.
                    Dim stopa = LookUpOsnovice.GetColumnValue("PLOS_STOPA")
                    If pVrst = 0 Then
                        '0=sati pa %,1=sati pa iznos
                        lblSati.Text = LR(825, -1) '"Sati"
                        lblStopa_ili_Iznos.Text = LR(828, -1) & " %" '"Stopa %"
                        lblSati.Visible = True
                        ceSati.Visible = True
                        lblStopa_ili_Iznos.Visible = True
                        ceStopa_ili_Iznos.Visible = True
                    Else
                        lblStopa_ili_Iznos.Text = LR(709, -1) '"Iznos"
                        lblStopa_ili_Iznos.Visible = True
                        ceStopa_ili_Iznos.Visible = True
                        lblSati.Text = LR(825, -1) '"Sati"
                        '1=sati pa iznos
                        lblSati.Visible = True
                        ceSati.Visible = True
                        btnPreracunNefinansijski.Visible = True
                        btnPreracunNefinansijskiPraviBruto.Visible = True
                    End If

                    If tip IsNot Nothing Then ceStopa_ili_Iznos.EditValue = FMDec(stopa, 2)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the editors from the focused base row. Assigning LookUpOsnovice.EditValue fires the
    ''' change handler, which sets the name and a default rate. Because the row values are written
    ''' after that assignment, they replace the handler's defaults.
    ''' </summary>
    Private Sub IzmjeniOsnovicu()
        If GViewOsnovice.RowCount = 0 Then Exit Sub
        ' A negative handle means no data row is focused, so there is nothing to edit.
        If GViewOsnovice.FocusedRowHandle < 0 Then Exit Sub
        Dim ID As Integer = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colID)
        Dim tip As Short = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLOS_TIP)
        Dim vrst As Short = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLOS_VRSTA)
        ' Bases of type 4 have a detailed calculation behind them and can't be edited here.
        If tip = 4 Then
            WarningMessage(LR(120, -1)) '"Postoji detaljan obračun po ovoj stavci."
            Exit Sub
        End If

        LockBasicWindow(1)
        isNew = False
        ' Must be 0 before the lookup value is set below, or the handler would skip its layout
        ' setup.
        myPozivalac = 0

        lblSati.Visible = False
        ceSati.Visible = False
        lblStopa_ili_Iznos.Visible = False
        ceStopa_ili_Iznos.Visible = False

        ceSati.EditValue = FMDec(0, 2)
        ceStopa_ili_Iznos.EditValue = FMDec(0, 2)

        btnPreracunNefinansijski.Visible = False
        btnPreracunNefinansijskiPraviBruto.Visible = False

        LookUpOsnovice.EditValue = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLOS_ID)
        txtNazivOsnovice.Text = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_NAZIV)

        ' For type 5 the bruto amount is kept in PLSO_STOPA and shown in the hours editor.
        If tip = 5 Then
            'Brutoo za isplatu preko broja sati
            lblSati.Text = LR(202, -1) '"Bruto za isplatu"
            lblSati.Visible = True
            ceSati.Visible = True
            ceSati.EditValue = FMDec(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_STOPA), 2)
        Else

            '1=sati pa iznos, 0=sati pa %,
            If vrst = 0 Then
                lblSati.Text = LR(825, -1) '"Sati"
                lblStopa_ili_Iznos.Text = LR(828, -1) & " %" '"Stopa %"
                lblSati.Visible = True
                ceSati.Visible = True
                lblStopa_ili_Iznos.Visible = True
                ceStopa_ili_Iznos.Visible = True
                ' With vrsta 0 the second editor holds the percentage from PLSO_STOPA. Otherwise
                ' it holds the amount from PLSO_IZNOS.
                ceSati.EditValue = FMDec(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_SATI), 2)
                ceStopa_ili_Iznos.EditValue = FMDec(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_STOPA), 2)
            Else
                lblSati.Text = LR(825, -1) '"Sati"
                lblSati.Visible = True
                ceSati.Visible = True
                lblStopa_ili_Iznos.Text = LR(709, -1) '"Iznos"
                lblStopa_ili_Iznos.Visible = True
                ceStopa_ili_Iznos.Visible = True
                ceSati.EditValue = FMDec(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_SATI), 2)
                ceStopa_ili_Iznos.EditValue = FMDec(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLSO_IZNOS), 2)
            End If
        End If
    End Sub

    Private Sub IzmjeniObustavu()
        If GViewObustave.RowCount = 0 Then Exit Sub
        If GViewObustave.FocusedRowHandle < 0 Then Exit Sub

        isNew = False
        ' The value 2 keeps the lookup handler inactive while deduction values go into the shared
        ' editors.
        myPozivalac = 2

        LockBasicWindow(3)

        Dim ID As Integer = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_ID)

        ' Deductions reuse the base name editor for the description and the rate/amount editor for
        ' the installment.
        txtNazivOsnovice.Text = GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_OPIS)
        txtPozivNaBroj.Text = NullToPrazno(GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_POZIVNABROJ))
        ceStopa_ili_Iznos.EditValue = FMDec(GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_IZNOSRATE), 2)
        ' Only the reference number and the account number go through NullToPrazno. The other
        ' deduction fields are assigned as they come from the row.
        txtBrojRacuna.Text = NullToPrazno(GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_BROJRACUNA))
    End Sub

    Private Sub IzmjeniDodatak()
        If GViewDodaci.RowCount = 0 Then Exit Sub
        If GViewDodaci.FocusedRowHandle < 0 Then Exit Sub
        isNew = False
        LockBasicWindow(2)
        ' Set before the lookup assignment below, so the handler leaves the layout alone for an
        ' addition.
        myPozivalac = 1

        Dim ID As Integer = GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colIDDodaci)

        LookUpOsnovice.EditValue = GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colPLD_ID)
        ' The addition's amount is shown in the hours editor.
        ceSati.EditValue = FMDec(GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colPLSD_IZNOS), 2)
    End Sub

    Private Sub BrisiOsnovicu()
        If GViewOsnovice.RowCount = 0 Then Exit Sub
        If GViewOsnovice.FocusedRowHandle < 0 Then Exit Sub
        Dim TipOsnovice As Short = GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colPLOS_TIP)
        ' Counts bruto bases, which are rows with PLOS_TIP below 4. Example: with rows of type 1
        ' and type 4, brojac is 1. Deleting the type 1 row is refused, while deleting the type 4
        ' row goes ahead.
        Dim brojac As Integer = 0
        For i As Integer = 0 To GViewOsnovice.RowCount - 1
            If GViewOsnovice.GetRowCellValue(i, colPLOS_TIP) < 4 Then brojac += 1
        Next
        If brojac < 2 AndAlso TipOsnovice < 4 Then
            WarningMessage(LR(582, -1)) '"Potrebno je evidentirati bar jednu bruto stavku."
            Exit Sub
        End If
        ' Finds the row by its primary key. AcceptChanges right after Delete removes the row from
        ' the DataSet entirely instead of leaving it marked as deleted.
        DSPodataka.Tables("Osnovice").Rows.Find(GViewOsnovice.GetRowCellValue(GViewOsnovice.FocusedRowHandle, colID)).Delete()
        DSPodataka.AcceptChanges()
        ' Recalculates the totals after the base is removed.
        Preracun(False)
    End Sub

    Private Sub BrisiDodatak()
        ' Finds the focused addition by key. Unlike BrisiOsnovicu, there is no check for an empty
        ' grid or a focused row before the lookup.
        DSPodataka.Tables("Dodaci").Rows.Find(GViewDodaci.GetRowCellValue(GViewDodaci.FocusedRowHandle, colIDDodaci)).Delete()
        DSPodataka.AcceptChanges()
        Preracun(False)
    End Sub

    Private Sub BrisiObustavu()
        ' Removes the focused deduction by key in the same way, then recalculates the totals.
        DSPodataka.Tables("Obustave").Rows.Find(GViewObustave.GetRowCellValue(GViewObustave.FocusedRowHandle, colPLO_ID)).Delete()
        DSPodataka.AcceptChanges()
        Preracun(False)
    End Sub
End Class
