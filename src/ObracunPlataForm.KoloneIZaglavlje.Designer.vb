Partial Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.colPLS_POR_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_POR_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_POR_IZNOS.FieldName = "PLS_POR_IZNOS"
        Me.colPLS_POR_IZNOS.Name = "colPLS_POR_IZNOS"
        Me.colPLS_POR_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_POR_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_POR_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_POR_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_POR_IZNOS", "{0:n2}")})
        '
        'colPLS_DJER_POSTO
        '
        Me.colPLS_DJER_POSTO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_DJER_POSTO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DJER_POSTO.DisplayFormat.FormatString = "n2"
        Me.colPLS_DJER_POSTO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_DJER_POSTO.FieldName = "PLS_DJER_POSTO"
        Me.colPLS_DJER_POSTO.Name = "colPLS_DJER_POSTO"
        Me.colPLS_DJER_POSTO.OptionsColumn.AllowEdit = False
        Me.colPLS_DJER_POSTO.OptionsColumn.AllowFocus = False
        Me.colPLS_DJER_POSTO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_DJER_IZNOS
        '
        Me.colPLS_DJER_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_DJER_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DJER_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_DJER_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_DJER_IZNOS.FieldName = "PLS_DJER_IZNOS"
        Me.colPLS_DJER_IZNOS.Name = "colPLS_DJER_IZNOS"
        Me.colPLS_DJER_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_DJER_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_DJER_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_DJER_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_DJER_IZNOS", "{0:n2}")})
        '
        'colPLS_OBUSTAVE
        '
        Me.colPLS_OBUSTAVE.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_OBUSTAVE.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_OBUSTAVE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_OBUSTAVE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_OBUSTAVE.DisplayFormat.FormatString = "n2"
        Me.colPLS_OBUSTAVE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_OBUSTAVE.FieldName = "PLS_OBUSTAVE"
        Me.colPLS_OBUSTAVE.Name = "colPLS_OBUSTAVE"
        Me.colPLS_OBUSTAVE.OptionsColumn.AllowEdit = False
        Me.colPLS_OBUSTAVE.OptionsColumn.AllowFocus = False
        Me.colPLS_OBUSTAVE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_OBUSTAVE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_OBUSTAVE", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        '
        'colPLS_DODACI
        '
        Me.colPLS_DODACI.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_DODACI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DODACI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_DODACI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DODACI.DisplayFormat.FormatString = "n2"
        Me.colPLS_DODACI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_DODACI.FieldName = "PLS_DODACI"
        Me.colPLS_DODACI.Name = "colPLS_DODACI"
        Me.colPLS_DODACI.OptionsColumn.AllowEdit = False
        Me.colPLS_DODACI.OptionsColumn.AllowFocus = False
        Me.colPLS_DODACI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_DODACI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_DODACI", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        '
        'colPLS_CASH
        '
        Me.colPLS_CASH.AppearanceCell.Options.UseTextOptions = True
        Me.colPLS_CASH.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_CASH.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_CASH.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_CASH.DisplayFormat.FormatString = "n2"
        Me.colPLS_CASH.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_CASH.FieldName = "PLS_CASH"
        Me.colPLS_CASH.Name = "colPLS_CASH"
        Me.colPLS_CASH.OptionsColumn.AllowEdit = False
        Me.colPLS_CASH.OptionsColumn.AllowFocus = False
        Me.colPLS_CASH.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_CASH.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_CASH", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        Me.colPLS_CASH.Visible = True
        Me.colPLS_CASH.VisibleIndex = 4
        Me.colPLS_CASH.Width = 69
        '
        'colPLS_LICNI_KOEF_ODBITKA
        '
        Me.colPLS_LICNI_KOEF_ODBITKA.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_LICNI_KOEF_ODBITKA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_LICNI_KOEF_ODBITKA.DisplayFormat.FormatString = "n2"
        Me.colPLS_LICNI_KOEF_ODBITKA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_LICNI_KOEF_ODBITKA.FieldName = "PLS_LICNI_KOEF_ODBITKA"
        Me.colPLS_LICNI_KOEF_ODBITKA.Name = "colPLS_LICNI_KOEF_ODBITKA"
        Me.colPLS_LICNI_KOEF_ODBITKA.OptionsColumn.AllowEdit = False
        Me.colPLS_LICNI_KOEF_ODBITKA.OptionsColumn.AllowFocus = False
        Me.colPLS_LICNI_KOEF_ODBITKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_OPOREZIVI_DOHODAK
        '
        Me.colPLS_OPOREZIVI_DOHODAK.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_OPOREZIVI_DOHODAK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_OPOREZIVI_DOHODAK.DisplayFormat.FormatString = "n2"
        Me.colPLS_OPOREZIVI_DOHODAK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_OPOREZIVI_DOHODAK.FieldName = "PLS_OPOREZIVI_DOHODAK"
        Me.colPLS_OPOREZIVI_DOHODAK.Name = "colPLS_OPOREZIVI_DOHODAK"
        Me.colPLS_OPOREZIVI_DOHODAK.OptionsColumn.AllowEdit = False
        Me.colPLS_OPOREZIVI_DOHODAK.OptionsColumn.AllowFocus = False
        Me.colPLS_OPOREZIVI_DOHODAK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_OSOBNI_ODBITAK
        '
        Me.colPLS_OSOBNI_ODBITAK.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_OSOBNI_ODBITAK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_OSOBNI_ODBITAK.DisplayFormat.FormatString = "n2"
        Me.colPLS_OSOBNI_ODBITAK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_OSOBNI_ODBITAK.FieldName = "PLS_OSOBNI_ODBITAK"
        Me.colPLS_OSOBNI_ODBITAK.Name = "colPLS_OSOBNI_ODBITAK"
        Me.colPLS_OSOBNI_ODBITAK.OptionsColumn.AllowEdit = False
        Me.colPLS_OSOBNI_ODBITAK.OptionsColumn.AllowFocus = False
        Me.colPLS_OSOBNI_ODBITAK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_DATUM_VRIJEME
        '
        Me.colPLS_DATUM_VRIJEME.FieldName = "PLS_DATUM_VRIJEME"
        Me.colPLS_DATUM_VRIJEME.Name = "colPLS_DATUM_VRIJEME"
        Me.colPLS_DATUM_VRIJEME.OptionsColumn.AllowEdit = False
        Me.colPLS_DATUM_VRIJEME.OptionsColumn.AllowFocus = False
        Me.colPLS_DATUM_VRIJEME.OptionsColumn.ShowInCustomizationForm = False
        '
        'colPLS_VRSTAISPLATE
        '
        Me.colPLS_VRSTAISPLATE.FieldName = "PLS_VRSTAISPLATE"
        Me.colPLS_VRSTAISPLATE.Name = "colPLS_VRSTAISPLATE"
        Me.colPLS_VRSTAISPLATE.OptionsColumn.AllowEdit = False
        Me.colPLS_VRSTAISPLATE.OptionsColumn.AllowFocus = False
        Me.colPLS_VRSTAISPLATE.OptionsColumn.FixedWidth = True
        Me.colPLS_VRSTAISPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_VRSTAISPLATE.Visible = True
        Me.colPLS_VRSTAISPLATE.VisibleIndex = 5
        Me.colPLS_VRSTAISPLATE.Width = 69
        '
        'colPLS_DOPRINOSIR
        '
        Me.colPLS_DOPRINOSIR.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_DOPRINOSIR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DOPRINOSIR.DisplayFormat.FormatString = "n2"
        Me.colPLS_DOPRINOSIR.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_DOPRINOSIR.FieldName = "PLS_DOPRINOSIR"
        Me.colPLS_DOPRINOSIR.Name = "colPLS_DOPRINOSIR"
        Me.colPLS_DOPRINOSIR.OptionsColumn.AllowEdit = False
        Me.colPLS_DOPRINOSIR.OptionsColumn.AllowFocus = False
        Me.colPLS_DOPRINOSIR.OptionsColumn.ShowInCustomizationForm = False
        Me.colPLS_DOPRINOSIR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_DOPRINOSIR.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_DOPRINOSIR", "{0:n2}")})
        Me.colPLS_DOPRINOSIR.Width = 70
        '
        'colPLS_KOEFPLATE
        '
        Me.colPLS_KOEFPLATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_KOEFPLATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_KOEFPLATE.DisplayFormat.FormatString = "n3"
        Me.colPLS_KOEFPLATE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_KOEFPLATE.FieldName = "PLS_KOEFPLATE"
        Me.colPLS_KOEFPLATE.Name = "colPLS_KOEFPLATE"
        Me.colPLS_KOEFPLATE.OptionsColumn.AllowEdit = False
        Me.colPLS_KOEFPLATE.OptionsColumn.AllowFocus = False
        Me.colPLS_KOEFPLATE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_DODATNIKOEF
        '
        Me.colPLS_DODATNIKOEF.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_DODATNIKOEF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_DODATNIKOEF.DisplayFormat.FormatString = "n3"
        Me.colPLS_DODATNIKOEF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_DODATNIKOEF.FieldName = "PLS_DODATNIKOEF"
        Me.colPLS_DODATNIKOEF.Name = "colPLS_DODATNIKOEF"
        Me.colPLS_DODATNIKOEF.OptionsColumn.AllowEdit = False
        Me.colPLS_DODATNIKOEF.OptionsColumn.AllowFocus = False
        Me.colPLS_DODATNIKOEF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_MR_GOD
        '
        Me.colPLS_MR_GOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_MR_GOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_MR_GOD.DisplayFormat.FormatString = "n0"
        Me.colPLS_MR_GOD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_MR_GOD.FieldName = "PLS_MR_GOD"
        Me.colPLS_MR_GOD.Name = "colPLS_MR_GOD"
        Me.colPLS_MR_GOD.OptionsColumn.AllowEdit = False
        Me.colPLS_MR_GOD.OptionsColumn.AllowFocus = False
        Me.colPLS_MR_GOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPLS_MR_KOEF
        '
        Me.colPLS_MR_KOEF.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_MR_KOEF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_MR_KOEF.DisplayFormat.FormatString = "n3"
        Me.colPLS_MR_KOEF.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_MR_KOEF.FieldName = "PLS_MR_KOEF"
        Me.colPLS_MR_KOEF.Name = "colPLS_MR_KOEF"
        Me.colPLS_MR_KOEF.OptionsColumn.AllowEdit = False
        Me.colPLS_MR_KOEF.OptionsColumn.AllowFocus = False
        Me.colPLS_MR_KOEF.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_MR_KOEF.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colPLS_PIO_DOD_IZNOS
        '
        Me.colPLS_PIO_DOD_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colPLS_PIO_DOD_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPLS_PIO_DOD_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colPLS_PIO_DOD_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPLS_PIO_DOD_IZNOS.FieldName = "PLS_PIO_DOD_IZNOS"
        Me.colPLS_PIO_DOD_IZNOS.Name = "colPLS_PIO_DOD_IZNOS"
        Me.colPLS_PIO_DOD_IZNOS.OptionsColumn.AllowEdit = False
        Me.colPLS_PIO_DOD_IZNOS.OptionsColumn.AllowFocus = False
        Me.colPLS_PIO_DOD_IZNOS.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPLS_PIO_DOD_IZNOS.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PLS_PIO_DOD_IZNOS", "{0:n2}", New Decimal(New Integer() {0, 0, 0, 0}))})
        '
        'colJMBG
        '
        Me.colJMBG.Caption = "JMBG"
        Me.colJMBG.FieldName = "JMBG"
        Me.colJMBG.Name = "colJMBG"
        Me.colJMBG.OptionsColumn.AllowEdit = False
        Me.colJMBG.OptionsColumn.AllowFocus = False
        Me.colJMBG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colJMBG.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colNETO_DODACI
        '
        Me.colNETO_DODACI.AppearanceCell.Options.UseTextOptions = True
        Me.colNETO_DODACI.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNETO_DODACI.AppearanceHeader.Options.UseTextOptions = True
        Me.colNETO_DODACI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colNETO_DODACI.Caption = "neto_dodaci"
        Me.colNETO_DODACI.DisplayFormat.FormatString = "n2"
        Me.colNETO_DODACI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colNETO_DODACI.FieldName = "NETO_DODACI"
        Me.colNETO_DODACI.Name = "colNETO_DODACI"
        Me.colNETO_DODACI.OptionsColumn.AllowEdit = False
        Me.colNETO_DODACI.OptionsColumn.AllowFocus = False
        Me.colNETO_DODACI.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colNETO_DODACI.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "NETO_DODACI", "{0:n2}")})
        '
        'colOBRJED
        '
        Me.colOBRJED.Caption = "obr_jed"
        Me.colOBRJED.FieldName = "P_OBRJED"
        Me.colOBRJED.Name = "colOBRJED"
        Me.colOBRJED.OptionsColumn.AllowEdit = False
        Me.colOBRJED.OptionsColumn.AllowFocus = False
        Me.colOBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colOBRJED.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'colG_GRADIME
        '
        Me.colG_GRADIME.Caption = "grad_ime"
        Me.colG_GRADIME.FieldName = "G_GRADIME"
        Me.colG_GRADIME.Name = "colG_GRADIME"
        Me.colG_GRADIME.OptionsColumn.AllowEdit = False
        Me.colG_GRADIME.OptionsColumn.AllowFocus = False
        Me.colG_GRADIME.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colG_GRADIME.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        '
        'btnIzmjeniStavku
        '
        Me.btnIzmjeniStavku.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniStavku.Location = New System.Drawing.Point(353, 359)
        Me.btnIzmjeniStavku.Name = "btnIzmjeniStavku"
        Me.btnIzmjeniStavku.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeniStavku.TabIndex = 12
        Me.btnIzmjeniStavku.Text = "btnIzmjeniStavku"
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(353, 442)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(95, 32)
        Me.btnIzlaz.TabIndex = 14
        Me.btnIzlaz.Text = "btnIzlaz"
        '
        'btnNovoZaglavlje
        '
        Me.btnNovoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNovoZaglavlje.Location = New System.Drawing.Point(353, 276)
        Me.btnNovoZaglavlje.Name = "btnNovoZaglavlje"
        Me.btnNovoZaglavlje.Size = New System.Drawing.Size(95, 32)
        Me.btnNovoZaglavlje.TabIndex = 14
        Me.btnNovoZaglavlje.Text = "btnNovoZaglavlje"
        '
        'btnIzmjeniZaglavlje
        '
        Me.btnIzmjeniZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzmjeniZaglavlje.Location = New System.Drawing.Point(353, 314)
        Me.btnIzmjeniZaglavlje.Name = "btnIzmjeniZaglavlje"
        Me.btnIzmjeniZaglavlje.Size = New System.Drawing.Size(95, 32)
        Me.btnIzmjeniZaglavlje.TabIndex = 16
        Me.btnIzmjeniZaglavlje.Text = "btnIzmjeniZaglavlje"
        '
        'pnlZAG
        '
        Me.pnlZAG.Controls.Add(Me.chkBezObustava)
        Me.pnlZAG.Controls.Add(Me.lblNoviObracun)
        Me.pnlZAG.Controls.Add(Me.chkSnimiSamoZaglavlje)
        Me.pnlZAG.Controls.Add(Me.GroupControl1)
        Me.pnlZAG.Controls.Add(Me.txtPLZ_GODINA)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_GODINA)
        Me.pnlZAG.Controls.Add(Me.cePLZ_LICNI_ODBITAK)
        Me.pnlZAG.Controls.Add(Me.cePLZ_OSNOV)
        Me.pnlZAG.Controls.Add(Me.cePLZ_FOND)
        Me.pnlZAG.Controls.Add(Me.cePLZ_DIO)
        Me.pnlZAG.Controls.Add(Me.rgEntiteti)
        Me.pnlZAG.Controls.Add(Me.btnSnimiZaglavlje)
        Me.pnlZAG.Controls.Add(Me.btnOtkaziZaglavlje)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_LICNI_ODBITAK)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_OSNOV)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_FOND)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_DIO)
        Me.pnlZAG.Controls.Add(Me.lblPLZ_MJESEC)
        Me.pnlZAG.Controls.Add(Me.lookupPLZ_MJESEC)
        Me.pnlZAG.Location = New System.Drawing.Point(100, 12)
        Me.pnlZAG.Name = "pnlZAG"
        Me.pnlZAG.Size = New System.Drawing.Size(753, 503)
        Me.pnlZAG.TabIndex = 1
        Me.pnlZAG.Visible = False
        '
        'chkBezObustava
        '
        Me.chkBezObustava.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkBezObustava.EnterMoveNextControl = True
        Me.chkBezObustava.Location = New System.Drawing.Point(333, 474)
        Me.chkBezObustava.Name = "chkBezObustava"
        Me.chkBezObustava.Properties.Caption = "chkBezObustava"
        Me.chkBezObustava.Size = New System.Drawing.Size(142, 20)
        Me.chkBezObustava.TabIndex = 104
        Me.chkBezObustava.Visible = False
        '
        'lblNoviObracun
        '
        Me.lblNoviObracun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNoviObracun.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblNoviObracun.Appearance.Options.UseForeColor = True
        Me.lblNoviObracun.Location = New System.Drawing.Point(43, 467)
        Me.lblNoviObracun.Name = "lblNoviObracun"
        Me.lblNoviObracun.Size = New System.Drawing.Size(195, 13)
        Me.lblNoviObracun.TabIndex = 103
        Me.lblNoviObracun.Text = "Radi se po novom načinu obračuna plaća"
        Me.lblNoviObracun.Visible = False
        '
        'chkSnimiSamoZaglavlje
        '
        Me.chkSnimiSamoZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkSnimiSamoZaglavlje.EnterMoveNextControl = True
        Me.chkSnimiSamoZaglavlje.Location = New System.Drawing.Point(333, 455)
        Me.chkSnimiSamoZaglavlje.Name = "chkSnimiSamoZaglavlje"
        Me.chkSnimiSamoZaglavlje.Properties.Caption = "chkSnimiSamoZaglavlje"
        Me.chkSnimiSamoZaglavlje.Size = New System.Drawing.Size(142, 20)
        Me.chkSnimiSamoZaglavlje.TabIndex = 16
        Me.chkSnimiSamoZaglavlje.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lblDobitTuristickeSume)
        Me.GroupControl1.Controls.Add(Me.cePLZ_SUME)
        Me.GroupControl1.Controls.Add(Me.cePLZ_TURISTICKE)
        Me.GroupControl1.Controls.Add(Me.cePLZ_DOBIT)
        Me.GroupControl1.Controls.Add(Me.cePLZ_KOM_IZNOS2)
        Me.GroupControl1.Controls.Add(Me.cePLZ_KOM_IZNOS)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_KOM_IZNOS)
        Me.GroupControl1.Controls.Add(Me.cePLZ_INVAL_IZNOS)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_INVAL_IZNOS)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_DJER_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_DJER_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblStopePorezaIDoprinosa)
        Me.GroupControl1.Controls.Add(Me.cboVrstaIsplate)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_ZDRR_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_PIOR_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_NEZR_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_POREZV_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_POREZ_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_POREZN_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_POREZN_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_POREZ_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_POREZV_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_NEZF_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_VrstaIsplate)
        Me.GroupControl1.Controls.Add(Me.lblNaTeretFirme)
        Me.GroupControl1.Controls.Add(Me.txtPLZ_DATUMISPLATE)
        Me.GroupControl1.Controls.Add(Me.lblPLZ_DATUMISPLATE)
        Me.GroupControl1.Controls.Add(Me.cePLZ_NEZR_POSTO)
        Me.GroupControl1.Controls.Add(Me.lblNaTeretZaposlenog)
        Me.GroupControl1.Controls.Add(Me.cePLZ_PIOF_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_ZDRR_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_PIOR_POSTO)
        Me.GroupControl1.Controls.Add(Me.cePLZ_ZDRF_POSTO)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 101)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(733, 342)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "GroupControl1"
        '
        'lblDobitTuristickeSume
        '
        Me.lblDobitTuristickeSume.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblDobitTuristickeSume.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblDobitTuristickeSume.Appearance.Options.UseFont = True
        Me.lblDobitTuristickeSume.Appearance.Options.UseForeColor = True
        Me.lblDobitTuristickeSume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobitTuristickeSume.Location = New System.Drawing.Point(174, 310)
        Me.lblDobitTuristickeSume.Name = "lblDobitTuristickeSume"
        Me.lblDobitTuristickeSume.Size = New System.Drawing.Size(106, 13)
        Me.lblDobitTuristickeSume.TabIndex = 31
        Me.lblDobitTuristickeSume.Text = "lblDobitTuristickeSume"
        '
        'cePLZ_SUME
        '
        Me.cePLZ_SUME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_SUME.EnterMoveNextControl = True
        Me.cePLZ_SUME.Location = New System.Drawing.Point(600, 307)
        Me.cePLZ_SUME.Name = "cePLZ_SUME"
        Me.cePLZ_SUME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_SUME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_SUME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_SUME.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_SUME.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_SUME.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_SUME.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_SUME.Properties.Mask.EditMask = "n2"
        Me.cePLZ_SUME.Properties.Precision = 2
        Me.cePLZ_SUME.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_SUME.TabIndex = 28
        '
        'cePLZ_TURISTICKE
        '
        Me.cePLZ_TURISTICKE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_TURISTICKE.EnterMoveNextControl = True
        Me.cePLZ_TURISTICKE.Location = New System.Drawing.Point(474, 307)
        Me.cePLZ_TURISTICKE.Name = "cePLZ_TURISTICKE"
        Me.cePLZ_TURISTICKE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_TURISTICKE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_TURISTICKE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_TURISTICKE.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_TURISTICKE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_TURISTICKE.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_TURISTICKE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_TURISTICKE.Properties.Mask.EditMask = "n2"
        Me.cePLZ_TURISTICKE.Properties.Precision = 2
        Me.cePLZ_TURISTICKE.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_TURISTICKE.TabIndex = 27
        '
        'cePLZ_DOBIT
        '
        Me.cePLZ_DOBIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_DOBIT.EnterMoveNextControl = True
        Me.cePLZ_DOBIT.Location = New System.Drawing.Point(307, 307)
        Me.cePLZ_DOBIT.Name = "cePLZ_DOBIT"
        Me.cePLZ_DOBIT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_DOBIT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_DOBIT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_DOBIT.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_DOBIT.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DOBIT.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_DOBIT.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DOBIT.Properties.Mask.EditMask = "n2"
        Me.cePLZ_DOBIT.Properties.Precision = 2
        Me.cePLZ_DOBIT.Size = New System.Drawing.Size(161, 20)
        Me.cePLZ_DOBIT.TabIndex = 26
        '
        'cePLZ_KOM_IZNOS2
        '
        Me.cePLZ_KOM_IZNOS2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_KOM_IZNOS2.EnterMoveNextControl = True
        Me.cePLZ_KOM_IZNOS2.Location = New System.Drawing.Point(600, 255)
        Me.cePLZ_KOM_IZNOS2.Name = "cePLZ_KOM_IZNOS2"
        Me.cePLZ_KOM_IZNOS2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_KOM_IZNOS2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_KOM_IZNOS2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_KOM_IZNOS2.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_KOM_IZNOS2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_KOM_IZNOS2.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_KOM_IZNOS2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_KOM_IZNOS2.Properties.Mask.EditMask = "n2"
        Me.cePLZ_KOM_IZNOS2.Properties.Precision = 2
        Me.cePLZ_KOM_IZNOS2.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_KOM_IZNOS2.TabIndex = 24
        '
        'cePLZ_KOM_IZNOS
        '
        Me.cePLZ_KOM_IZNOS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_KOM_IZNOS.EnterMoveNextControl = True
        Me.cePLZ_KOM_IZNOS.Location = New System.Drawing.Point(474, 255)
        Me.cePLZ_KOM_IZNOS.Name = "cePLZ_KOM_IZNOS"
        Me.cePLZ_KOM_IZNOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_KOM_IZNOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_KOM_IZNOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_KOM_IZNOS.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_KOM_IZNOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_KOM_IZNOS.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_KOM_IZNOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_KOM_IZNOS.Properties.Mask.EditMask = "n2"
        Me.cePLZ_KOM_IZNOS.Properties.Precision = 2
        Me.cePLZ_KOM_IZNOS.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_KOM_IZNOS.TabIndex = 23
        '
        'lblPLZ_KOM_IZNOS
        '
        Me.lblPLZ_KOM_IZNOS.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPLZ_KOM_IZNOS.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblPLZ_KOM_IZNOS.Appearance.Options.UseFont = True
        Me.lblPLZ_KOM_IZNOS.Appearance.Options.UseForeColor = True
        Me.lblPLZ_KOM_IZNOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPLZ_KOM_IZNOS.Location = New System.Drawing.Point(174, 258)
        Me.lblPLZ_KOM_IZNOS.Name = "lblPLZ_KOM_IZNOS"
        Me.lblPLZ_KOM_IZNOS.Size = New System.Drawing.Size(92, 13)
        Me.lblPLZ_KOM_IZNOS.TabIndex = 22
        Me.lblPLZ_KOM_IZNOS.Text = "lblPLZ_KOM_IZNOS"
        '
        'cePLZ_INVAL_IZNOS
        '
        Me.cePLZ_INVAL_IZNOS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_INVAL_IZNOS.EnterMoveNextControl = True
        Me.cePLZ_INVAL_IZNOS.Location = New System.Drawing.Point(600, 229)
        Me.cePLZ_INVAL_IZNOS.Name = "cePLZ_INVAL_IZNOS"
        Me.cePLZ_INVAL_IZNOS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_INVAL_IZNOS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_INVAL_IZNOS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_INVAL_IZNOS.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_INVAL_IZNOS.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_INVAL_IZNOS.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_INVAL_IZNOS.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_INVAL_IZNOS.Properties.Mask.EditMask = "n2"
        Me.cePLZ_INVAL_IZNOS.Properties.Precision = 2
        Me.cePLZ_INVAL_IZNOS.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_INVAL_IZNOS.TabIndex = 21
        '
        'lblPLZ_INVAL_IZNOS
        '
        Me.lblPLZ_INVAL_IZNOS.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblPLZ_INVAL_IZNOS.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblPLZ_INVAL_IZNOS.Appearance.Options.UseFont = True
        Me.lblPLZ_INVAL_IZNOS.Appearance.Options.UseForeColor = True
        Me.lblPLZ_INVAL_IZNOS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPLZ_INVAL_IZNOS.Location = New System.Drawing.Point(174, 232)
        Me.lblPLZ_INVAL_IZNOS.Name = "lblPLZ_INVAL_IZNOS"
        Me.lblPLZ_INVAL_IZNOS.Size = New System.Drawing.Size(99, 13)
        Me.lblPLZ_INVAL_IZNOS.TabIndex = 20
        Me.lblPLZ_INVAL_IZNOS.Text = "lblPLZ_INVAL_IZNOS"
        '
        'lblPLZ_DJER_POSTO
        '
        Me.lblPLZ_DJER_POSTO.Location = New System.Drawing.Point(174, 128)
        Me.lblPLZ_DJER_POSTO.Name = "lblPLZ_DJER_POSTO"
        Me.lblPLZ_DJER_POSTO.Size = New System.Drawing.Size(98, 13)
        Me.lblPLZ_DJER_POSTO.TabIndex = 12
        Me.lblPLZ_DJER_POSTO.Text = "lblPLZ_DJER_POSTO"
        Me.lblPLZ_DJER_POSTO.Visible = False
        '
        'cePLZ_DJER_POSTO
        '
        Me.cePLZ_DJER_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_DJER_POSTO.EnterMoveNextControl = True
        Me.cePLZ_DJER_POSTO.Location = New System.Drawing.Point(600, 125)
        Me.cePLZ_DJER_POSTO.Name = "cePLZ_DJER_POSTO"
        Me.cePLZ_DJER_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_DJER_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_DJER_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_DJER_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_DJER_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DJER_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_DJER_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DJER_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_DJER_POSTO.Properties.Precision = 2
        Me.cePLZ_DJER_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_DJER_POSTO.TabIndex = 13
        Me.cePLZ_DJER_POSTO.Visible = False
        '
        'lblStopePorezaIDoprinosa
        '
        Me.lblStopePorezaIDoprinosa.Location = New System.Drawing.Point(174, 28)
        Me.lblStopePorezaIDoprinosa.Name = "lblStopePorezaIDoprinosa"
        Me.lblStopePorezaIDoprinosa.Size = New System.Drawing.Size(119, 13)
        Me.lblStopePorezaIDoprinosa.TabIndex = 0
        Me.lblStopePorezaIDoprinosa.Text = "Stope poreza i doprinosa"
        '
        'cboVrstaIsplate
        '
        Me.cboVrstaIsplate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboVrstaIsplate.EnterMoveNextControl = True
        Me.cboVrstaIsplate.Location = New System.Drawing.Point(307, 281)
        Me.cboVrstaIsplate.Name = "cboVrstaIsplate"
        Me.cboVrstaIsplate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboVrstaIsplate.Properties.DropDownRows = 13
        Me.cboVrstaIsplate.Size = New System.Drawing.Size(413, 20)
        Me.cboVrstaIsplate.TabIndex = 25
        '
        'lblPLZ_ZDRR_POSTO
        '
        Me.lblPLZ_ZDRR_POSTO.Location = New System.Drawing.Point(174, 76)
        Me.lblPLZ_ZDRR_POSTO.Name = "lblPLZ_ZDRR_POSTO"
        Me.lblPLZ_ZDRR_POSTO.Size = New System.Drawing.Size(100, 13)
        Me.lblPLZ_ZDRR_POSTO.TabIndex = 6
        Me.lblPLZ_ZDRR_POSTO.Text = "lblPLZ_ZDRR_POSTO"
        '
        'lblPLZ_PIOR_POSTO
        '
        Me.lblPLZ_PIOR_POSTO.Location = New System.Drawing.Point(174, 50)
        Me.lblPLZ_PIOR_POSTO.Name = "lblPLZ_PIOR_POSTO"
        Me.lblPLZ_PIOR_POSTO.Size = New System.Drawing.Size(98, 13)
        Me.lblPLZ_PIOR_POSTO.TabIndex = 3
        Me.lblPLZ_PIOR_POSTO.Text = "lblPLZ_PIOR_POSTO"
        '
        'lblPLZ_NEZR_POSTO
        '
        Me.lblPLZ_NEZR_POSTO.Location = New System.Drawing.Point(174, 102)
        Me.lblPLZ_NEZR_POSTO.Name = "lblPLZ_NEZR_POSTO"
        Me.lblPLZ_NEZR_POSTO.Size = New System.Drawing.Size(99, 13)
        Me.lblPLZ_NEZR_POSTO.TabIndex = 9
        Me.lblPLZ_NEZR_POSTO.Text = "lblPLZ_NEZR_POSTO"
        '
        'cePLZ_POREZV_POSTO
        '
        Me.cePLZ_POREZV_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_POREZV_POSTO.EnterMoveNextControl = True
        Me.cePLZ_POREZV_POSTO.Location = New System.Drawing.Point(600, 203)
        Me.cePLZ_POREZV_POSTO.Name = "cePLZ_POREZV_POSTO"
        Me.cePLZ_POREZV_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_POREZV_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_POREZV_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_POREZV_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_POREZV_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZV_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_POREZV_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZV_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_POREZV_POSTO.Properties.Precision = 2
        Me.cePLZ_POREZV_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_POREZV_POSTO.TabIndex = 19
        '
        'lblPLZ_POREZ_POSTO
        '
        Me.lblPLZ_POREZ_POSTO.Location = New System.Drawing.Point(174, 154)
        Me.lblPLZ_POREZ_POSTO.Name = "lblPLZ_POREZ_POSTO"
        Me.lblPLZ_POREZ_POSTO.Size = New System.Drawing.Size(106, 13)
        Me.lblPLZ_POREZ_POSTO.TabIndex = 14
        Me.lblPLZ_POREZ_POSTO.Text = "lblPLZ_POREZ_POSTO"
        '
        'cePLZ_POREZN_POSTO
        '
        Me.cePLZ_POREZN_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_POREZN_POSTO.EnterMoveNextControl = True
        Me.cePLZ_POREZN_POSTO.Location = New System.Drawing.Point(600, 177)
        Me.cePLZ_POREZN_POSTO.Name = "cePLZ_POREZN_POSTO"
        Me.cePLZ_POREZN_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_POREZN_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_POREZN_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_POREZN_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_POREZN_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZN_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_POREZN_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZN_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_POREZN_POSTO.Properties.Precision = 2
        Me.cePLZ_POREZN_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_POREZN_POSTO.TabIndex = 17
        '
        'lblPLZ_POREZN_POSTO
        '
        Me.lblPLZ_POREZN_POSTO.Location = New System.Drawing.Point(174, 180)
        Me.lblPLZ_POREZN_POSTO.Name = "lblPLZ_POREZN_POSTO"
        Me.lblPLZ_POREZN_POSTO.Size = New System.Drawing.Size(113, 13)
        Me.lblPLZ_POREZN_POSTO.TabIndex = 16
        Me.lblPLZ_POREZN_POSTO.Text = "lblPLZ_POREZN_POSTO"
        '
        'cePLZ_POREZ_POSTO
        '
        Me.cePLZ_POREZ_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_POREZ_POSTO.EnterMoveNextControl = True
        Me.cePLZ_POREZ_POSTO.Location = New System.Drawing.Point(600, 151)
        Me.cePLZ_POREZ_POSTO.Name = "cePLZ_POREZ_POSTO"
        Me.cePLZ_POREZ_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_POREZ_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_POREZ_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_POREZ_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_POREZ_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZ_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_POREZ_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_POREZ_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_POREZ_POSTO.Properties.Precision = 2
        Me.cePLZ_POREZ_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_POREZ_POSTO.TabIndex = 15
        '
        'lblPLZ_POREZV_POSTO
        '
        Me.lblPLZ_POREZV_POSTO.Location = New System.Drawing.Point(174, 206)
        Me.lblPLZ_POREZV_POSTO.Name = "lblPLZ_POREZV_POSTO"
        Me.lblPLZ_POREZV_POSTO.Size = New System.Drawing.Size(112, 13)
        Me.lblPLZ_POREZV_POSTO.TabIndex = 18
        Me.lblPLZ_POREZV_POSTO.Text = "lblPLZ_POREZV_POSTO"
        '
        'cePLZ_NEZF_POSTO
        '
        Me.cePLZ_NEZF_POSTO.EnterMoveNextControl = True
    End Sub

End Class
