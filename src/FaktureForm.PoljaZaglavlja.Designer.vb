Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GCRealEstate.Location = New System.Drawing.Point(284, 411)
        Me.GCRealEstate.Name = "GCRealEstate"
        Me.GCRealEstate.Size = New System.Drawing.Size(247, 100)
        Me.GCRealEstate.TabIndex = 46
        Me.GCRealEstate.Text = "GCRealEstate"
        Me.GCRealEstate.Visible = False
        '
        'lblRMZ_POS_STATUS
        '
        Me.lblRMZ_POS_STATUS.Location = New System.Drawing.Point(7, 78)
        Me.lblRMZ_POS_STATUS.Name = "lblRMZ_POS_STATUS"
        Me.lblRMZ_POS_STATUS.Size = New System.Drawing.Size(101, 13)
        Me.lblRMZ_POS_STATUS.TabIndex = 47
        Me.lblRMZ_POS_STATUS.Text = "lblRMZ_POS_STATUS"
        '
        'lblRMZ_GODINA_PISTOLJ
        '
        Me.lblRMZ_GODINA_PISTOLJ.Location = New System.Drawing.Point(7, 54)
        Me.lblRMZ_GODINA_PISTOLJ.Name = "lblRMZ_GODINA_PISTOLJ"
        Me.lblRMZ_GODINA_PISTOLJ.Size = New System.Drawing.Size(123, 13)
        Me.lblRMZ_GODINA_PISTOLJ.TabIndex = 46
        Me.lblRMZ_GODINA_PISTOLJ.Text = "lblRMZ_GODINA_PISTOLJ"
        '
        'lblRMZ_MJESEC_PUMPA
        '
        Me.lblRMZ_MJESEC_PUMPA.Location = New System.Drawing.Point(7, 28)
        Me.lblRMZ_MJESEC_PUMPA.Name = "lblRMZ_MJESEC_PUMPA"
        Me.lblRMZ_MJESEC_PUMPA.Size = New System.Drawing.Size(115, 13)
        Me.lblRMZ_MJESEC_PUMPA.TabIndex = 45
        Me.lblRMZ_MJESEC_PUMPA.Text = "lblRMZ_MJESEC_PUMPA"
        '
        'cboRMZ_POS_STATUS
        '
        Me.cboRMZ_POS_STATUS.EnterMoveNextControl = True
        Me.cboRMZ_POS_STATUS.Location = New System.Drawing.Point(118, 75)
        Me.cboRMZ_POS_STATUS.MenuManager = Me.BarManager1
        Me.cboRMZ_POS_STATUS.Name = "cboRMZ_POS_STATUS"
        Me.cboRMZ_POS_STATUS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboRMZ_POS_STATUS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboRMZ_POS_STATUS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRMZ_POS_STATUS.Properties.ImmediatePopup = True
        Me.cboRMZ_POS_STATUS.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRMZ_POS_STATUS.Size = New System.Drawing.Size(117, 20)
        Me.cboRMZ_POS_STATUS.TabIndex = 3
        '
        'txtRMZ_GODINA_PISTOLJ
        '
        Me.txtRMZ_GODINA_PISTOLJ.EnterMoveNextControl = True
        Me.txtRMZ_GODINA_PISTOLJ.Location = New System.Drawing.Point(118, 51)
        Me.txtRMZ_GODINA_PISTOLJ.MenuManager = Me.BarManager1
        Me.txtRMZ_GODINA_PISTOLJ.Name = "txtRMZ_GODINA_PISTOLJ"
        Me.txtRMZ_GODINA_PISTOLJ.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRMZ_GODINA_PISTOLJ.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRMZ_GODINA_PISTOLJ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRMZ_GODINA_PISTOLJ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRMZ_GODINA_PISTOLJ.Properties.DisplayFormat.FormatString = "n0"
        Me.txtRMZ_GODINA_PISTOLJ.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRMZ_GODINA_PISTOLJ.Properties.EditFormat.FormatString = "n0"
        Me.txtRMZ_GODINA_PISTOLJ.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRMZ_GODINA_PISTOLJ.Properties.MaxLength = 4
        Me.txtRMZ_GODINA_PISTOLJ.Size = New System.Drawing.Size(117, 20)
        Me.txtRMZ_GODINA_PISTOLJ.TabIndex = 2
        '
        'txtRMZ_MJESEC_PUMPA
        '
        Me.txtRMZ_MJESEC_PUMPA.EnterMoveNextControl = True
        Me.txtRMZ_MJESEC_PUMPA.Location = New System.Drawing.Point(118, 25)
        Me.txtRMZ_MJESEC_PUMPA.MenuManager = Me.BarManager1
        Me.txtRMZ_MJESEC_PUMPA.Name = "txtRMZ_MJESEC_PUMPA"
        Me.txtRMZ_MJESEC_PUMPA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRMZ_MJESEC_PUMPA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRMZ_MJESEC_PUMPA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRMZ_MJESEC_PUMPA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRMZ_MJESEC_PUMPA.Properties.DisplayFormat.FormatString = "n0"
        Me.txtRMZ_MJESEC_PUMPA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRMZ_MJESEC_PUMPA.Properties.EditFormat.FormatString = "n0"
        Me.txtRMZ_MJESEC_PUMPA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRMZ_MJESEC_PUMPA.Properties.MaxLength = 4
        Me.txtRMZ_MJESEC_PUMPA.Size = New System.Drawing.Size(117, 20)
        Me.txtRMZ_MJESEC_PUMPA.TabIndex = 1
        '
        'blbSL2
        '
        Me.blbSL2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.blbSL2.Appearance.Options.UseFont = True
        Me.blbSL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blbSL2.Location = New System.Drawing.Point(249, 153)
        Me.blbSL2.Name = "blbSL2"
        Me.blbSL2.Size = New System.Drawing.Size(32, 13)
        Me.blbSL2.TabIndex = 62
        Me.blbSL2.Text = "SL-2 >"
        '
        'GLETenderi
        '
        Me.GLETenderi.EnterMoveNextControl = True
        Me.GLETenderi.Location = New System.Drawing.Point(402, 382)
        Me.GLETenderi.Name = "GLETenderi"
        Me.GLETenderi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.GLETenderi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.GLETenderi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.GLETenderi.Properties.NullText = ""
        Me.GLETenderi.Properties.PopupFormSize = New System.Drawing.Size(450, 300)
        Me.GLETenderi.Properties.PopupView = Me.GridLookUpEdit1View
        Me.GLETenderi.Size = New System.Drawing.Size(129, 20)
        Me.GLETenderi.TabIndex = 45
        '
        'GridLookUpEdit1View
        '
        Me.GridLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVM, Me.colDM, Me.colUgovorDatum})
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowAutoFilterRow = True
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.GridLookUpEdit1View.OptionsView.ShowIndicator = False
        '
        'colVM
        '
        Me.colVM.Caption = "GridColumn1"
        Me.colVM.FieldName = "VM"
        Me.colVM.Name = "colVM"
        Me.colVM.OptionsColumn.AllowEdit = False
        Me.colVM.OptionsColumn.AllowFocus = False
        Me.colVM.OptionsColumn.ShowInExpressionEditor = False
        '
        'colDM
        '
        Me.colDM.Caption = "UG"
        Me.colDM.FieldName = "DM"
        Me.colDM.Name = "colDM"
        Me.colDM.OptionsColumn.AllowEdit = False
        Me.colDM.OptionsColumn.AllowFocus = False
        Me.colDM.Visible = True
        Me.colDM.VisibleIndex = 0
        Me.colDM.Width = 260
        '
        'colUgovorDatum
        '
        Me.colUgovorDatum.AppearanceHeader.Options.UseTextOptions = True
        Me.colUgovorDatum.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUgovorDatum.DisplayFormat.FormatString = "d"
        Me.colUgovorDatum.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colUgovorDatum.FieldName = "DATUM"
        Me.colUgovorDatum.Name = "colUgovorDatum"
        Me.colUgovorDatum.OptionsColumn.AllowEdit = False
        Me.colUgovorDatum.OptionsColumn.AllowFocus = False
        Me.colUgovorDatum.Visible = True
        Me.colUgovorDatum.VisibleIndex = 1
        Me.colUgovorDatum.Width = 100
        '
        'deDatumNarudzbe
        '
        Me.deDatumNarudzbe.EditValue = Nothing
        Me.deDatumNarudzbe.EnterMoveNextControl = True
        Me.deDatumNarudzbe.Location = New System.Drawing.Point(402, 356)
        Me.deDatumNarudzbe.MenuManager = Me.BarManager1
        Me.deDatumNarudzbe.Name = "deDatumNarudzbe"
        Me.deDatumNarudzbe.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumNarudzbe.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDatumNarudzbe.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumNarudzbe.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumNarudzbe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNarudzbe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNarudzbe.Properties.Mask.EditMask = ""
        Me.deDatumNarudzbe.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNarudzbe.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumNarudzbe.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deDatumNarudzbe.Size = New System.Drawing.Size(129, 20)
        Me.deDatumNarudzbe.TabIndex = 43
        '
        'lblDatNarudzbe
        '
        Me.lblDatNarudzbe.Location = New System.Drawing.Point(284, 360)
        Me.lblDatNarudzbe.Name = "lblDatNarudzbe"
        Me.lblDatNarudzbe.Size = New System.Drawing.Size(73, 13)
        Me.lblDatNarudzbe.TabIndex = 42
        Me.lblDatNarudzbe.Text = "lblDatNarudzbe"
        '
        'txtNarudzba
        '
        Me.txtNarudzba.EnterMoveNextControl = True
        Me.txtNarudzba.Location = New System.Drawing.Point(402, 330)
        Me.txtNarudzba.MenuManager = Me.BarManager1
        Me.txtNarudzba.Name = "txtNarudzba"
        Me.txtNarudzba.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtNarudzba.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNarudzba.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNarudzba.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNarudzba.Properties.MaxLength = 20
        Me.txtNarudzba.Size = New System.Drawing.Size(129, 20)
        Me.txtNarudzba.TabIndex = 41
        '
        'lblNarudzba
        '
        Me.lblNarudzba.Location = New System.Drawing.Point(284, 333)
        Me.lblNarudzba.Name = "lblNarudzba"
        Me.lblNarudzba.Size = New System.Drawing.Size(56, 13)
        Me.lblNarudzba.TabIndex = 40
        Me.lblNarudzba.Text = "lblNarudzba"
        '
        'lbnVozac
        '
        Me.lbnVozac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnVozac.Location = New System.Drawing.Point(284, 280)
        Me.lbnVozac.Name = "lbnVozac"
        Me.lbnVozac.Size = New System.Drawing.Size(263, 13)
        Me.lbnVozac.TabIndex = 20
        Me.lbnVozac.Text = "lbnVozac"
        '
        'txtVozac
        '
        Me.txtVozac.EnterMoveNextControl = True
        Me.txtVozac.Location = New System.Drawing.Point(134, 277)
        Me.txtVozac.MenuManager = Me.BarManager1
        Me.txtVozac.Name = "txtVozac"
        Me.txtVozac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVozac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVozac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVozac.Properties.MaxLength = 13
        Me.txtVozac.Size = New System.Drawing.Size(129, 20)
        Me.txtVozac.TabIndex = 19
        '
        'lblVozac
        '
        Me.lblVozac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVozac.Appearance.Options.UseFont = True
        Me.lblVozac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVozac.Location = New System.Drawing.Point(16, 280)
        Me.lblVozac.Name = "lblVozac"
        Me.lblVozac.Size = New System.Drawing.Size(38, 13)
        Me.lblVozac.TabIndex = 18
        Me.lblVozac.Text = "lblVozac"
        '
        'lblOznaka
        '
        Me.lblOznaka.Location = New System.Drawing.Point(16, 489)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 36
        Me.lblOznaka.Text = "lblOznaka"
        '
        'txtOznaka
        '
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(134, 486)
        Me.txtOznaka.MenuManager = Me.BarManager1
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(129, 20)
        Me.txtOznaka.TabIndex = 37
        '
        'gcIsporuke
        '
        Me.gcIsporuke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcIsporuke.Controls.Add(Me.txtBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.cboStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.ceBesplatnaIsporuka)
        Me.gcIsporuke.Controls.Add(Me.cboNacinIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblNacinIsporuke)
        Me.gcIsporuke.Location = New System.Drawing.Point(553, 407)
        Me.gcIsporuke.Name = "gcIsporuke"
        Me.gcIsporuke.Size = New System.Drawing.Size(562, 104)
        Me.gcIsporuke.TabIndex = 47
        Me.gcIsporuke.TabStop = True
        Me.gcIsporuke.Text = "gcIsporuke"
        '
        'txtBrojIsporuke
        '
        Me.txtBrojIsporuke.EnterMoveNextControl = True
        Me.txtBrojIsporuke.Location = New System.Drawing.Point(137, 79)
        Me.txtBrojIsporuke.MenuManager = Me.BarManager1
        Me.txtBrojIsporuke.Name = "txtBrojIsporuke"
        Me.txtBrojIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojIsporuke.Properties.MaxLength = 20
        Me.txtBrojIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.txtBrojIsporuke.TabIndex = 6
        '
        'lblBrojIsporuke
        '
        Me.lblBrojIsporuke.Location = New System.Drawing.Point(19, 82)
        Me.lblBrojIsporuke.Name = "lblBrojIsporuke"
        Me.lblBrojIsporuke.Size = New System.Drawing.Size(71, 13)
        Me.lblBrojIsporuke.TabIndex = 5
        Me.lblBrojIsporuke.Text = "lblBrojIsporuke"
        '
        'cboStatusIsporuke
        '
        Me.cboStatusIsporuke.EnterMoveNextControl = True
        Me.cboStatusIsporuke.Location = New System.Drawing.Point(137, 53)
        Me.cboStatusIsporuke.MenuManager = Me.BarManager1
        Me.cboStatusIsporuke.Name = "cboStatusIsporuke"
        Me.cboStatusIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatusIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatusIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatusIsporuke.Properties.DropDownRows = 5
        Me.cboStatusIsporuke.Properties.ImmediatePopup = True
        Me.cboStatusIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatusIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.cboStatusIsporuke.TabIndex = 4
        '
        'lblStatusIsporuke
        '
        Me.lblStatusIsporuke.Location = New System.Drawing.Point(19, 56)
        Me.lblStatusIsporuke.Name = "lblStatusIsporuke"
        Me.lblStatusIsporuke.Size = New System.Drawing.Size(83, 13)
        Me.lblStatusIsporuke.TabIndex = 3
        Me.lblStatusIsporuke.Text = "lblStatusIsporuke"
        '
        'ceBesplatnaIsporuka
        '
        Me.ceBesplatnaIsporuka.EnterMoveNextControl = True
        Me.ceBesplatnaIsporuka.Location = New System.Drawing.Point(327, 27)
        Me.ceBesplatnaIsporuka.MenuManager = Me.BarManager1
        Me.ceBesplatnaIsporuka.Name = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Properties.Caption = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Size = New System.Drawing.Size(126, 20)
        Me.ceBesplatnaIsporuka.TabIndex = 2
        '
        'cboNacinIsporuke
        '
        Me.cboNacinIsporuke.EnterMoveNextControl = True
        Me.cboNacinIsporuke.Location = New System.Drawing.Point(137, 27)
        Me.cboNacinIsporuke.MenuManager = Me.BarManager1
        Me.cboNacinIsporuke.Name = "cboNacinIsporuke"
        Me.cboNacinIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNacinIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNacinIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNacinIsporuke.Properties.DropDownRows = 12
        Me.cboNacinIsporuke.Properties.ImmediatePopup = True
        Me.cboNacinIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNacinIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.cboNacinIsporuke.TabIndex = 1
        '
        'lblNacinIsporuke
        '
        Me.lblNacinIsporuke.Location = New System.Drawing.Point(19, 30)
        Me.lblNacinIsporuke.Name = "lblNacinIsporuke"
        Me.lblNacinIsporuke.Size = New System.Drawing.Size(78, 13)
        Me.lblNacinIsporuke.TabIndex = 0
        Me.lblNacinIsporuke.Text = "lblNacinIsporuke"
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(134, 330)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(129, 20)
        Me.LookUpValuta.TabIndex = 25
        '
        'txtPrimalacOpis
        '
        Me.txtPrimalacOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrimalacOpis.EnterMoveNextControl = True
        Me.txtPrimalacOpis.Location = New System.Drawing.Point(284, 93)
        Me.txtPrimalacOpis.MenuManager = Me.BarManager1
        Me.txtPrimalacOpis.Name = "txtPrimalacOpis"
        Me.txtPrimalacOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalacOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalacOpis.Properties.MaxLength = 500
        Me.txtPrimalacOpis.Size = New System.Drawing.Size(831, 73)
        Me.txtPrimalacOpis.TabIndex = 12
        '
        'ComboVrstaFakture
        '
        Me.ComboVrstaFakture.EnterMoveNextControl = True
        Me.ComboVrstaFakture.Location = New System.Drawing.Point(134, 356)
        Me.ComboVrstaFakture.MenuManager = Me.BarManager1
        Me.ComboVrstaFakture.Name = "ComboVrstaFakture"
        Me.ComboVrstaFakture.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ComboVrstaFakture.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ComboVrstaFakture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboVrstaFakture.Properties.DropDownRows = 4
        Me.ComboVrstaFakture.Properties.ImmediatePopup = True
        Me.ComboVrstaFakture.Properties.Items.AddRange(New Object() {"Normalna faktura", "Avansna faktura", "Reklamirana faktura"})
        Me.ComboVrstaFakture.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboVrstaFakture.Size = New System.Drawing.Size(129, 20)
        Me.ComboVrstaFakture.TabIndex = 27
        '
        'txtBF
        '
        Me.txtBF.Enabled = False
        Me.txtBF.EnterMoveNextControl = True
        Me.txtBF.Location = New System.Drawing.Point(134, 408)
        Me.txtBF.MenuManager = Me.BarManager1
        Me.txtBF.Name = "txtBF"
        Me.txtBF.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtBF.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtBF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBF.Properties.MaxLength = 30
        Me.txtBF.Size = New System.Drawing.Size(129, 20)
        Me.txtBF.TabIndex = 31
        Me.txtBF.TabStop = False
        '
        'lblBF
        '
        Me.lblBF.Location = New System.Drawing.Point(16, 411)
        Me.lblBF.Name = "lblBF"
        Me.lblBF.Size = New System.Drawing.Size(22, 13)
        Me.lblBF.TabIndex = 30
        Me.lblBF.Text = "lblBF"
        '
        'GCNacinPlacanja
        '
        Me.GCNacinPlacanja.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCNacinPlacanja.Location = New System.Drawing.Point(553, 277)
        Me.GCNacinPlacanja.MainView = Me.GVNacinPlacanja
        Me.GCNacinPlacanja.MenuManager = Me.BarManager1
        Me.GCNacinPlacanja.Name = "GCNacinPlacanja"
        Me.GCNacinPlacanja.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepNacinPlacanja, Me.RepIznosUplate})
        Me.GCNacinPlacanja.Size = New System.Drawing.Size(562, 124)
        Me.GCNacinPlacanja.TabIndex = 47
        Me.GCNacinPlacanja.TabStop = False
        Me.GCNacinPlacanja.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVNacinPlacanja})
        '
        'GVNacinPlacanja
        '
        Me.GVNacinPlacanja.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colNP_RMZ_ID, Me.colNP_ID, Me.colNP_NAZIV, Me.colRMZ_UPLATA})
        Me.GVNacinPlacanja.GridControl = Me.GCNacinPlacanja
        Me.GVNacinPlacanja.Name = "GVNacinPlacanja"
        Me.GVNacinPlacanja.NewItemRowText = "ovdej klik za novi nacin placanja"
        Me.GVNacinPlacanja.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVNacinPlacanja.OptionsCustomization.AllowFilter = False
        Me.GVNacinPlacanja.OptionsCustomization.AllowGroup = False
        Me.GVNacinPlacanja.OptionsNavigation.AutoFocusNewRow = True
        Me.GVNacinPlacanja.OptionsNavigation.UseTabKey = False
        Me.GVNacinPlacanja.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVNacinPlacanja.OptionsView.ShowGroupPanel = False
        Me.GVNacinPlacanja.ViewCaption = "mehaga"
        '
        'colNP_RMZ_ID
        '
        Me.colNP_RMZ_ID.FieldName = "NP_RMZ_ID"
        Me.colNP_RMZ_ID.Name = "colNP_RMZ_ID"
        Me.colNP_RMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colNP_ID
        '
        Me.colNP_ID.Caption = "NP_ID"
        Me.colNP_ID.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_ID.FieldName = "NP_ID"
        Me.colNP_ID.Name = "colNP_ID"
        Me.colNP_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colNP_ID.Visible = True
        Me.colNP_ID.VisibleIndex = 0
        '
        'RepNacinPlacanja
        '
        Me.RepNacinPlacanja.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepNacinPlacanja.AppearanceFocused.Options.UseBackColor = True
        Me.RepNacinPlacanja.AutoHeight = False
        Me.RepNacinPlacanja.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepNacinPlacanja.ImmediatePopup = True
        Me.RepNacinPlacanja.Name = "RepNacinPlacanja"
        Me.RepNacinPlacanja.NullText = ""
        Me.RepNacinPlacanja.ShowFooter = False
        Me.RepNacinPlacanja.ShowHeader = False
        '
        'colNP_NAZIV
        '
        Me.colNP_NAZIV.Caption = "NP_NAZIV"
        Me.colNP_NAZIV.ColumnEdit = Me.RepNacinPlacanja
        Me.colNP_NAZIV.FieldName = "NP_NAZIV"
        Me.colNP_NAZIV.Name = "colNP_NAZIV"
        '
        'colRMZ_UPLATA
        '
        Me.colRMZ_UPLATA.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_UPLATA.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_UPLATA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_UPLATA.Caption = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.ColumnEdit = Me.RepIznosUplate
        Me.colRMZ_UPLATA.DisplayFormat.FormatString = "n2"
        Me.colRMZ_UPLATA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMZ_UPLATA.FieldName = "RMZ_UPLATA"
        Me.colRMZ_UPLATA.Name = "colRMZ_UPLATA"
        Me.colRMZ_UPLATA.Visible = True
        Me.colRMZ_UPLATA.VisibleIndex = 1
        '
        'RepIznosUplate
        '
        Me.RepIznosUplate.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.RepIznosUplate.AppearanceFocused.Options.UseBackColor = True
        Me.RepIznosUplate.AutoHeight = False
        Me.RepIznosUplate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepIznosUplate.DisplayFormat.FormatString = "n2"
        Me.RepIznosUplate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.EditFormat.FormatString = "n2"
        Me.RepIznosUplate.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.RepIznosUplate.Mask.EditMask = "n2"
        Me.RepIznosUplate.Name = "RepIznosUplate"
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(134, 172)
        Me.txtNapomena.MenuManager = Me.BarManager1
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 1000
        Me.txtNapomena.Size = New System.Drawing.Size(981, 73)
        Me.txtNapomena.TabIndex = 14
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(16, 175)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 13
        Me.lblNapomena.Text = "lblNapomena"
        '
        'ceStatVrijednostIzvoza
        '
        Me.ceStatVrijednostIzvoza.EnterMoveNextControl = True
        Me.ceStatVrijednostIzvoza.Location = New System.Drawing.Point(402, 304)
        Me.ceStatVrijednostIzvoza.MenuManager = Me.BarManager1
        Me.ceStatVrijednostIzvoza.Name = "ceStatVrijednostIzvoza"
        Me.ceStatVrijednostIzvoza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceStatVrijednostIzvoza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceStatVrijednostIzvoza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceStatVrijednostIzvoza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceStatVrijednostIzvoza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStatVrijednostIzvoza.Properties.EditFormat.FormatString = "n2"
        Me.ceStatVrijednostIzvoza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceStatVrijednostIzvoza.Properties.Mask.EditMask = "n2"
        Me.ceStatVrijednostIzvoza.Properties.Precision = 2
        Me.ceStatVrijednostIzvoza.Size = New System.Drawing.Size(129, 20)
        Me.ceStatVrijednostIzvoza.TabIndex = 39
        '
        'lblStatVrijednostIzvoza
        '
        Me.lblStatVrijednostIzvoza.Location = New System.Drawing.Point(284, 307)
        Me.lblStatVrijednostIzvoza.Name = "lblStatVrijednostIzvoza"
        Me.lblStatVrijednostIzvoza.Size = New System.Drawing.Size(110, 13)
        Me.lblStatVrijednostIzvoza.TabIndex = 38
        Me.lblStatVrijednostIzvoza.Text = "lblStatVrijednostIzvoza"
        '
        'txtRF
        '
        Me.txtRF.EnterMoveNextControl = True
        Me.txtRF.Location = New System.Drawing.Point(134, 382)
        Me.txtRF.MenuManager = Me.BarManager1
        Me.txtRF.Name = "txtRF"
        Me.txtRF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRF.Properties.MaxLength = 30
        Me.txtRF.Size = New System.Drawing.Size(129, 20)
        Me.txtRF.TabIndex = 29
        Me.txtRF.Visible = False
        '
        'lblRF
        '
        Me.lblRF.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRF.Appearance.Options.UseFont = True
        Me.lblRF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblRF.Location = New System.Drawing.Point(16, 385)
        Me.lblRF.Name = "lblRF"
        Me.lblRF.Size = New System.Drawing.Size(23, 13)
        Me.lblRF.TabIndex = 28
        Me.lblRF.Text = "lblRF"
        Me.lblRF.Visible = False
        '
        'deDatumOtpreme
        '
        Me.deDatumOtpreme.EditValue = Nothing
        Me.deDatumOtpreme.EnterMoveNextControl = True
        Me.deDatumOtpreme.Location = New System.Drawing.Point(134, 460)
        Me.deDatumOtpreme.MenuManager = Me.BarManager1
        Me.deDatumOtpreme.Name = "deDatumOtpreme"
        Me.deDatumOtpreme.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumOtpreme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDatumOtpreme.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumOtpreme.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumOtpreme.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumOtpreme.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumOtpreme.Properties.Mask.EditMask = ""
        Me.deDatumOtpreme.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumOtpreme.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumOtpreme.Properties.NullDate = New Date(1939, 7, 7, 17, 3, 2, 0)
        Me.deDatumOtpreme.Size = New System.Drawing.Size(129, 20)
        Me.deDatumOtpreme.TabIndex = 35
        '
        'lblDatumOtpreme
        '
        Me.lblDatumOtpreme.Location = New System.Drawing.Point(16, 463)
        Me.lblDatumOtpreme.Name = "lblDatumOtpreme"
        Me.lblDatumOtpreme.Size = New System.Drawing.Size(12, 13)
        Me.lblDatumOtpreme.TabIndex = 34
        Me.lblDatumOtpreme.Text = "od"
        '
        'txtOtpremnica
        '
        Me.txtOtpremnica.EnterMoveNextControl = True
        Me.txtOtpremnica.Location = New System.Drawing.Point(134, 434)
        Me.txtOtpremnica.MenuManager = Me.BarManager1
        Me.txtOtpremnica.Name = "txtOtpremnica"
        Me.txtOtpremnica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOtpremnica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOtpremnica.Properties.MaxLength = 100
        Me.txtOtpremnica.Size = New System.Drawing.Size(129, 20)
        Me.txtOtpremnica.TabIndex = 33
        '
        'lblOtpremnica
        '
        Me.lblOtpremnica.Location = New System.Drawing.Point(16, 437)
        Me.lblOtpremnica.Name = "lblOtpremnica"
        Me.lblOtpremnica.Size = New System.Drawing.Size(65, 13)
        Me.lblOtpremnica.TabIndex = 32
        Me.lblOtpremnica.Text = "lblOtpremnica"
        '
        'lblTender
        '
        Me.lblTender.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblTender.Appearance.Options.UseFont = True
        Me.lblTender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTender.Location = New System.Drawing.Point(284, 385)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 44
        Me.lblTender.Text = "lblTender"
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(16, 333)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 24
        Me.lblValuta.Text = "lblValuta"
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(284, 254)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 17
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(134, 251)
        Me.txtObrJed.MenuManager = Me.BarManager1
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(129, 20)
        Me.txtObrJed.TabIndex = 16
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(16, 254)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 15
        Me.lblObrJed.Text = "lblObrJed"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(179, 304)
        Me.deDPO.MenuManager = Me.BarManager1
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 48, 0)
        Me.deDPO.Size = New System.Drawing.Size(84, 20)
        Me.deDPO.TabIndex = 23
        '
        'txtDpoDani
        '
        Me.txtDpoDani.EnterMoveNextControl = True
        Me.txtDpoDani.Location = New System.Drawing.Point(134, 304)
        Me.txtDpoDani.MenuManager = Me.BarManager1
        Me.txtDpoDani.Name = "txtDpoDani"
        Me.txtDpoDani.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDpoDani.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDpoDani.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDpoDani.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDpoDani.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.EditFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.MaxLength = 4
    End Sub


End Class
