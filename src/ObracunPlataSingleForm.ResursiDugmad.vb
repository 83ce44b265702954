' Part of the payroll form for a single employee's pay line. It sets the localized captions, loads
' the line and its three child lists (bases, allowances and deductions) into DSPodataka, and binds
' them to the grids and editors. It also handles the form's buttons. Coefficient editors write
' straight into the single PlateStavke row and trigger Preracun(False) only when their value has
' changed. The add buttons set isNew and myPozivalac and switch the shared entry panel through
' LockBasicWindow. Saving passes the whole DataSet to classPlateSTA.SnimiStavku.
Imports DevExpress.XtraEditors
Imports LineWin.modPomocneFunkcije
Partial Public Class ObracunPlataSingleForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every caption comes from LR by resource number. Several labels are built by joining two or
    ''' three LR texts, and the second text is lower-cased where ToLower is applied.
    ''' </summary>
    Private Sub RESURSI()
        Me.Text = LR(827, -1) 'Plata radnika 
        Me.btnSnimiRadnik.Text = LR(162, -1) 'Snimi
        Me.btnOtkaziRadnik.Text = LR(15, -1) 'Otkaži
        Me.btnSnimiOsnovice.Text = LR(162, -1) 'Snimi
        Me.btnOtkaziOsnovice.Text = LR(15, -1) 'Otkaži
        'Naslijedjeni botuni
        Me.btnNovaObustava.Text = LR(157, 0)
        Me.btnIzmjeniObustavu.Text = LR(158, 1)
        Me.btnNovaOsnovica.Text = LR(157, 0)
        Me.btnIzmjeniOsnovicu.Text = LR(158, 1)
        Me.btnNoviDodatak.Text = LR(157, 0)
        Me.btnIzmjeniDodatak.Text = LR(158, 1)
        Me.GViewOsnovice.ViewCaption = LR(22, -1)
        Me.colPLSO_NAZIV.Caption = LR(816, -1)
        Me.colPLSO_STOPA.Caption = LR(828, -1)
        Me.colPLSO_SATI.Caption = LR(825, -1)
        Me.colPLSO_IZNOS.Caption = LR(778, -1)
        Me.GViewDodaci.ViewCaption = LR(23, -1)
        Me.colPLSD_NAZIV.Caption = LR(336, -1)
        Me.colPLSD_IZNOS.Caption = LR(709, -1)
        Me.GViewObustave.ViewCaption = LR(835, -1)
        Me.colPLO_IZNOSRATE.Caption = LR(1900, -1)
        Me.colPLO_OPIS.Caption = LR(337, -1)
        Me.colPLO_POZIVNABROJ.Caption = LR(699, -1)
        Me.colKR_POCETNOSTANJE.Caption = LR(617, -1)
        Me.lblValuta.Text = GetFirma.DomVal
        Me.lblPIO.Text = LR(775, -1)
        Me.lblZDR.Text = LR(776, -1)
        Me.lblNEZ.Text = LR(777, -1)
        Me.lblDJER.Text = LR(34, -1)
        Me.lblPIODodatni.Text = LR(775, -1) & " " & LR(1906, -1).ToLower
        Me.lblPorez.Text = LR(823, -1)
        Me.lblKoeficijnet.Text = LR(306, -1) & "/" & LR(1906, -1).ToLower
        Me.lblLicniOdbitak.Text = LR(2441, -1)
        Me.lblMinuli.Text = LR(307, -1) & " " & LR(306, -1) & "/" & LR(308, -1)
        Me.lblNETO.Text = LR(824, -1)
        Me.lblVrstaIsplate.Text = LR(2661, -1)
        Me.lblCash.Text = LR(784, -1)
        Me.lblPozivNaBroj.Text = LR(699, -1)
        Me.lblBrojRacuna.Text = LR(223, -1)
        ' The taxable-base box stays as the designer left it unless ImaLicencuPelriTec returns
        ' True. In that case it becomes editable and joins the tab order at position 20.
        If ImaLicencuPelriTec() Then
            Me.txtOsnovicePoreza.Enabled = True
            Me.txtOsnovicePoreza.Properties.ReadOnly = False
            Me.txtOsnovicePoreza.TabStop = True
            Me.txtOsnovicePoreza.TabIndex = 20
        End If
    End Sub

    ''' <summary>
    ''' LoadSta is expected to return four tables in a fixed order: the pay line, bases, allowances
    ''' and deductions. They are named by position here, so a change in that order would bind the
    ''' wrong data to every grid.
    ''' </summary>
    Private Sub LoadFields()
        DSPodataka = classPlateSTA.LoadSta(StaID)
        DSPodataka.Tables(0).TableName = "PlateStavke"
        DSPodataka.Tables(1).TableName = "Osnovice"
        DSPodataka.Tables(2).TableName = "Dodaci"
        DSPodataka.Tables(3).TableName = "Obustave"
        ' Primary keys make each table searchable by its ID column. PlateStavke is keyed on
        ' PLS_ID, and the children are keyed on ID or PLO_ID.
        DSPodataka.Tables("PlateStavke").PrimaryKey = New DataColumn() {DSPodataka.Tables("PlateStavke").Columns("PLS_ID")}
        DSPodataka.Tables("Osnovice").PrimaryKey = New DataColumn() {DSPodataka.Tables("Osnovice").Columns("ID")}
        DSPodataka.Tables("Dodaci").PrimaryKey = New DataColumn() {DSPodataka.Tables("Dodaci").Columns("ID")}
        DSPodataka.Tables("Obustave").PrimaryKey = New DataColumn() {DSPodataka.Tables("Obustave").Columns("PLO_ID")}
        Dim pnc As DataColumn = DSPodataka.Tables("PlateStavke").Columns("PLS_ID")
        Dim onc As DataColumn = DSPodataka.Tables("Osnovice").Columns("PLS_ID")
        Dim dnc As DataColumn = DSPodataka.Tables("Dodaci").Columns("PLS_ID")
        Dim obnc As DataColumn = DSPodataka.Tables("Obustave").Columns("PLS_ID")
        ' The last argument, False, creates the relations without constraints. Child rows are
        ' linked to the line through PLS_ID, but no foreign-key rule is enforced on them.
        Dim Relacija1 As DataRelation = New DataRelation("StavkeOsnovice", pnc, onc, False)
        Dim Relacija2 As DataRelation = New DataRelation("StavkeDodaci", pnc, dnc, False)
        Dim Relacija3 As DataRelation = New DataRelation("StavkeObustave", pnc, obnc, False)
        DSPodataka.Relations.Add(Relacija1)
        DSPodataka.Relations.Add(Relacija2)
        DSPodataka.Relations.Add(Relacija3)
        ' Everything below reads Rows(0), so the pay-line table must hold at least one row. If it
        ' is empty, the row access throws.
        lblPLS_RADNIK.Text = DSPodataka.Tables(0).Rows(0)("RADNIK") & " (" & DSPodataka.Tables(0).Rows(0)("P_JIB") & ")"
        GCCOsnovice.DataSource = DSPodataka.Tables(1)
        GCCDodaci.DataSource = DSPodataka.Tables(2)
        GCCObustave.DataSource = DSPodataka.Tables(3)
        With DSPodataka.Tables(0)
            ceKoeficijent.EditValue = .Rows(0)("PLS_KOEFPLATE")
            ceDodatniKoef.EditValue = .Rows(0)("PLS_DODATNIKOEF")
            ceMinuliKoef.EditValue = .Rows(0)("PLS_MR_KOEF")
            ceMinuliGod.EditValue = .Rows(0)("PLS_MR_GOD")
            cePIOPosto.EditValue = .Rows(0)("PLS_PIOR_POSTO")
            txtPIOIznos.Text = FormatNumber(.Rows(0)("PLS_PIOR_IZNOS"), 2)
            ceZDRPosto.EditValue = .Rows(0)("PLS_ZDRR_POSTO")
            txtZDRIznos.Text = FormatNumber(.Rows(0)("PLS_ZDRR_IZNOS"), 2)
            ceNEZPosto.EditValue = .Rows(0)("PLS_NEZR_POSTO")
            txtNEZIznos.Text = FormatNumber(.Rows(0)("PLS_NEZR_IZNOS"), 2)
            ceDJERPosto.EditValue = .Rows(0)("PLS_DJER_POSTO")
            txtDJERIznos.Text = FormatNumber(.Rows(0)("PLS_DJER_IZNOS"), 2)
            cePIODodatniPosto.EditValue = FMDec(CDec(.Rows(0)("PLS_BENEFICIRANISTEPEN")), 2)
            txtPIODodatniIznos.Text = FormatNumber(.Rows(0)("PLS_PIO_DOD_IZNOS"), 2)
            cePorezPosto.EditValue = .Rows(0)("PLS_POR_POSTO")
            txtPorezIznos.Text = FormatNumber(.Rows(0)("PLS_POR_IZNOS"), 2)
            ceKoefLicnogOdbitka.EditValue = .Rows(0)("PLS_LICNI_KOEF_ODBITKA")
            ceLicniOdbitak.EditValue = .Rows(0)("PLS_OSOBNI_ODBITAK")
            txtOsnovicePoreza.Text = FormatNumber(.Rows(0)("PLS_OPOREZIVI_DOHODAK"), 2)
            txtNeto.Text = FormatNumber(.Rows(0)("PLS_NETO"), 2)
            ' The stored payment type is 1-based while the combo index is 0-based. A stored 1
            ' selects the first item from nizVrstaIsplata, and the handler for cboVrstaIsplate
            ' adds the 1 back.
            cboVrstaIsplate.SelectedIndex = .Rows(0)("PLS_VRSTAISPLATE") - 1
            txtCash.Text = FormatNumber(.Rows(0)("PLS_CASH"), 2)
        End With
        ' Each coefficient's loaded value is kept in its Tag as the baseline. The LostFocus
        ' handlers compare against it to detect a real edit.
        ceKoeficijent.Properties.Tag = ceKoeficijent.EditValue
        ceDodatniKoef.Properties.Tag = ceDodatniKoef.EditValue
        ceMinuliKoef.Properties.Tag = ceMinuliKoef.EditValue
        ceMinuliGod.Properties.Tag = ceMinuliGod.EditValue
        ceKoefLicnogOdbitka.Properties.Tag = ceKoefLicnogOdbitka.EditValue
    End Sub

    Private Sub btnOtkaziRadnik_Click(sender As Object, e As EventArgs) Handles btnOtkaziRadnik.Click
        Sviraj("OTKAZ")
        Me.Close()
    End Sub

    ''' <summary>
    ''' When the cash field is editable, the typed amount is written into the row before saving.
    ''' Only a successful SnimiStavku invokes the callback with StaID and the updated row, plays the
    ''' sound and closes the form; on failure the form stays open.
    ''' </summary>
    Private Sub btnSnimiRadnik_Click(sender As Object, e As EventArgs) Handles btnSnimiRadnik.Click
        If Me.txtCash.Properties.ReadOnly = False Then
            DSPodataka.Tables("PlateStavke").Rows(0)("PLS_CASH") = CDec(txtCash.Text)
            DSPodataka.Tables(0).AcceptChanges()
            DSPodataka.AcceptChanges()
        End If
        If classPlateSTA.SnimiStavku(DSPodataka, False) Then
            If _PopulatePlateStavkaCallBack IsNot Nothing Then _PopulatePlateStavkaCallBack.Invoke(StaID, DSPodataka.Tables(0).Rows(0))
            Sviraj("STAVKA")
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' isNew and myPozivalac mark which list the shared entry panel is adding to: 0 for bases, 1
    ''' for allowances, 2 for deductions. LockBasicWindow receives that value plus one, and
    ''' LockBasicWindow(0) on cancel restores the normal window.
    ''' </summary>
    Private Sub btnNovaOsnovica_Click(sender As Object, e As EventArgs) Handles btnNovaOsnovica.Click
        ' For a new base, the hours, rate/amount editors and both recalculation buttons are
        ' hidden, and their values are reset to zero first.
        isNew = True
        myPozivalac = 0
        lblSati.Visible = False
        ceSati.Visible = False
        lblStopa_ili_Iznos.Visible = False
        ceStopa_ili_Iznos.Visible = False
        ceSati.EditValue = FMDec(0, 2)
        ceStopa_ili_Iznos.EditValue = FMDec(0, 2)
        btnPreracunNefinansijski.Visible = False
        btnPreracunNefinansijskiPraviBruto.Visible = False
        LockBasicWindow(1)
    End Sub

    Private Sub btnIzmjeniOsnovicu_Click(sender As Object, e As EventArgs) Handles btnIzmjeniOsnovicu.Click
        IzmjeniOsnovicu()
    End Sub

    Private Sub btnNoviDodatak_Click(sender As Object, e As EventArgs) Handles btnNoviDodatak.Click
        isNew = True
        myPozivalac = 1
        ceSati.EditValue = FMDec(0, 2)
        LockBasicWindow(2)
    End Sub

    Private Sub btnIzmjeniDodatak_Click(sender As Object, e As EventArgs) Handles btnIzmjeniDodatak.Click
        IzmjeniDodatak()
    End Sub

    ''' <summary>
    ''' A new deduction clears the amount, the reference number and the name so that nothing from a
    ''' previous entry carries over.
    ''' </summary>
    Private Sub btnNovaObustava_Click(sender As Object, e As EventArgs) Handles btnNovaObustava.Click
        isNew = True
        myPozivalac = 2
        ceStopa_ili_Iznos.EditValue = FMDec(0, 2)
        txtPozivNaBroj.Text = String.Empty
        txtNazivOsnovice.Text = String.Empty
        LockBasicWindow(3)
    End Sub

    Private Sub btnIzmjeniObustavu_Click(sender As Object, e As EventArgs) Handles btnIzmjeniObustavu.Click
        IzmjeniObustavu()
    End Sub

    Private Sub btnOtkaziOsnovice_Click(sender As Object, e As EventArgs) Handles btnOtkaziOsnovice.Click
        LockBasicWindow(0)
    End Sub

    Private Sub btnSnimiOsnovice_Click(sender As Object, e As EventArgs) Handles btnSnimiOsnovice.Click
        Snimi()
    End Sub

    Private Sub btnPreracunNefinansijski_Click(sender As Object, e As EventArgs) Handles btnPreracunNefinansijski.Click
        ' When FederalniObracun is 0, the factor equals 1 divided by (1 minus the summed
        ' contribution rate). For rates adding up to 31, the factor is 31*100/69/100 + 1 ≈ 1.4493,
        ' so an amount of 100 becomes 144.93. A sum of exactly 100 would divide by zero.
        If FederalniObracun = 0 Then
            Dim Koef As Decimal = 0
            Dim UkupnoSaDoprinosima As Decimal = cePIOPosto.EditValue + ceZDRPosto.EditValue + ceNEZPosto.EditValue + ceDJERPosto.EditValue
            Koef = UkupnoSaDoprinosima * 100 / (100 - UkupnoSaDoprinosima) / 100 + 1
            ceStopa_ili_Iznos.EditValue = ceStopa_ili_Iznos.EditValue * Koef
            ceStopa_ili_Iznos.EditValue = FMDec(ceStopa_ili_Iznos.EditValue, 2)
        Else
            ' In the other case, the amount is divided by a fixed 0.69, so 69.00 becomes 100.00.
            ceStopa_ili_Iznos.EditValue = ceStopa_ili_Iznos.EditValue / 0.69D
            ceStopa_ili_Iznos.EditValue = FMDec(ceStopa_ili_Iznos.EditValue, 2)
        End If
    End Sub

    ''' <summary>
    ''' Same two branches as the previous button, except the first uses a fixed multiplier instead
    ''' of the current contribution rates. With it, 100 becomes 161.0306 before FMDec(…, 2).
    ''' </summary>
    Private Sub btnPreracunNefinansijskiPraviBruto_Click(sender As Object, e As EventArgs) Handles btnPreracunNefinansijskiPraviBruto.Click
        If FederalniObracun = 0 Then
            Dim Koef As Decimal = 1.610306D
            ceStopa_ili_Iznos.EditValue = ceStopa_ili_Iznos.EditValue * Koef
            ceStopa_ili_Iznos.EditValue = FMDec(ceStopa_ili_Iznos.EditValue, 2)
        Else
            ceStopa_ili_Iznos.EditValue = ceStopa_ili_Iznos.EditValue / 0.69D
            ceStopa_ili_Iznos.EditValue = FMDec(ceStopa_ili_Iznos.EditValue, 2)
        End If
    End Sub

    ''' <summary>
    ''' The data source and columns are cleared first so that repeated calls do not stack lookup
    ''' columns. Value 0 binds DSLookup table 0 and value 1 binds table 1, both through their VM/DM
    ''' columns. Any other value leaves the lookup empty.
    ''' </summary>
    Private Sub PopulateLookUpOsnovice(ByVal iVrsta As Byte)
        LookUpOsnovice.Properties.DataSource = Nothing
        LookUpOsnovice.Properties.Columns.Clear()
        If iVrsta = 0 Then
            LookUpOsnovice.Properties.DataSource = DSLookup.Tables(0)
            LookUpOsnovice.Properties.ValueMember = "VM"
            LookUpOsnovice.Properties.DisplayMember = "DM"
            Dim C0 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
            LookUpOsnovice.Properties.Columns.Add(C0)
        ElseIf iVrsta = 1 Then
            LookUpOsnovice.Properties.DataSource = DSLookup.Tables(1)
            LookUpOsnovice.Properties.ValueMember = "VM"
            LookUpOsnovice.Properties.DisplayMember = "DM"
            Dim C0 As DevExpress.XtraEditors.Controls.LookUpColumnInfo = New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DM", "DM", 100)
            LookUpOsnovice.Properties.Columns.Add(C0)
        End If
    End Sub

    ''' <summary>
    ''' Items are appended, not replaced, so calling this twice would list every payment type twice.
    ''' </summary>
    Private Sub PopulateCboVrsteRada()
        For Each VrstaIsplate As String In nizVrstaIsplata
            cboVrstaIsplate.Properties.Items.Add(VrstaIsplate)
        Next VrstaIsplate
    End Sub

    Private Sub ceTextovi_GotFocus(sender As Object, e As EventArgs) Handles ceMinuliKoef.GotFocus, ceMinuliGod.GotFocus, ceKoefLicnogOdbitka.GotFocus, ceKoeficijent.GotFocus, ceDodatniKoef.GotFocus
    End Sub

    Private Sub ceKoeficijent_LostFocus(sender As Object, e As EventArgs) Handles ceKoeficijent.LostFocus
        ' The edit is ignored when the value equals the stored Tag. Otherwise it goes into the
        ' row, the Tag is updated so the next focus loss without an edit does nothing, and
        ' Preracun(False) recalculates. The next four handlers follow the same pattern for their
        ' own columns.
        If DirectCast(sender, CalcEdit).Properties.Tag <> DirectCast(sender, CalcEdit).EditValue Then
            DSPodataka.Tables(0).Rows(0)("PLS_KOEFPLATE") = ceKoeficijent.EditValue
            ceKoeficijent.Properties.Tag = ceKoeficijent.EditValue
            Preracun(False)
        End If
    End Sub

    Private Sub ceDodatniKoef_LostFocus(sender As Object, e As EventArgs) Handles ceDodatniKoef.LostFocus
        If DirectCast(sender, CalcEdit).Properties.Tag <> DirectCast(sender, CalcEdit).EditValue Then
            DSPodataka.Tables(0).Rows(0)("PLS_DODATNIKOEF") = ceDodatniKoef.EditValue
            ceDodatniKoef.Properties.Tag = ceDodatniKoef.EditValue
            Preracun(False)
        End If
    End Sub

    Private Sub ceMinuliKoef_LostFocus(sender As Object, e As EventArgs) Handles ceMinuliKoef.LostFocus
        If DirectCast(sender, CalcEdit).Properties.Tag <> DirectCast(sender, CalcEdit).EditValue Then
            DSPodataka.Tables(0).Rows(0)("PLS_MR_KOEF") = ceMinuliKoef.EditValue
            ceMinuliKoef.Properties.Tag = ceMinuliKoef.EditValue
            Preracun(False)
        End If
    End Sub

    Private Sub ceMinuliGod_LostFocus(sender As Object, e As EventArgs) Handles ceMinuliGod.LostFocus
        If DirectCast(sender, CalcEdit).Properties.Tag <> DirectCast(sender, CalcEdit).EditValue Then
            DSPodataka.Tables(0).Rows(0)("PLS_MR_GOD") = ceMinuliGod.EditValue
            ceMinuliGod.Properties.Tag = ceMinuliGod.EditValue
            Preracun(False)
        End If
    End Sub
    Private Sub ceKoefLicnogOdbitka_LostFocus(sender As Object, e As EventArgs) Handles ceKoefLicnogOdbitka.LostFocus
        If DirectCast(sender, CalcEdit).Properties.Tag <> DirectCast(sender, CalcEdit).EditValue Then
            DSPodataka.Tables(0).Rows(0)("PLS_LICNI_KOEF_ODBITKA") = ceKoefLicnogOdbitka.EditValue
            ceKoefLicnogOdbitka.Properties.Tag = ceKoefLicnogOdbitka.EditValue
            Preracun(False)
        End If
    End Sub

    Private Sub cboVrstaIsplate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVrstaIsplate.SelectedIndexChanged
        ' While isLoading is True, selection changes are not written back to the row.
        If isLoading = False Then
            DSPodataka.Tables(0).Rows(0)("PLS_VRSTAISPLATE") = cboVrstaIsplate.SelectedIndex + 1
        End If
    End Sub

End Class
