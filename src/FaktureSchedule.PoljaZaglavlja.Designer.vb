Partial Class FaktureSchedule
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.lblDatNarudzbe.TabIndex = 40
        Me.lblDatNarudzbe.Text = "lblDatNarudzbe"
        Me.txtNarudzba.EnterMoveNextControl = True
        Me.txtNarudzba.Location = New System.Drawing.Point(133, 442)
        Me.txtNarudzba.Name = "txtNarudzba"
        Me.txtNarudzba.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtNarudzba.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNarudzba.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNarudzba.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNarudzba.Properties.MaxLength = 20
        Me.txtNarudzba.Size = New System.Drawing.Size(129, 20)
        Me.txtNarudzba.TabIndex = 39
        Me.lblNarudzba.Location = New System.Drawing.Point(15, 445)
        Me.lblNarudzba.Name = "lblNarudzba"
        Me.lblNarudzba.Size = New System.Drawing.Size(56, 13)
        Me.lblNarudzba.TabIndex = 38
        Me.lblNarudzba.Text = "lblNarudzba"
        Me.lbnVozac.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnVozac.Location = New System.Drawing.Point(283, 262)
        Me.lbnVozac.Name = "lbnVozac"
        Me.lbnVozac.Size = New System.Drawing.Size(263, 13)
        Me.lbnVozac.TabIndex = 20
        Me.lbnVozac.Text = "lbnVozac"
        Me.txtVozac.EnterMoveNextControl = True
        Me.txtVozac.Location = New System.Drawing.Point(133, 259)
        Me.txtVozac.Name = "txtVozac"
        Me.txtVozac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtVozac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVozac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVozac.Properties.MaxLength = 13
        Me.txtVozac.Size = New System.Drawing.Size(129, 20)
        Me.txtVozac.TabIndex = 19
        Me.lblVozac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVozac.Appearance.Options.UseFont = True
        Me.lblVozac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVozac.Location = New System.Drawing.Point(15, 262)
        Me.lblVozac.Name = "lblVozac"
        Me.lblVozac.Size = New System.Drawing.Size(38, 13)
        Me.lblVozac.TabIndex = 18
        Me.lblVozac.Text = "lblVozac"
        Me.lblOznaka.Location = New System.Drawing.Point(15, 419)
        Me.lblOznaka.Name = "lblOznaka"
        Me.lblOznaka.Size = New System.Drawing.Size(46, 13)
        Me.lblOznaka.TabIndex = 36
        Me.lblOznaka.Text = "lblOznaka"
        Me.txtOznaka.EnterMoveNextControl = True
        Me.txtOznaka.Location = New System.Drawing.Point(133, 416)
        Me.txtOznaka.Name = "txtOznaka"
        Me.txtOznaka.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOznaka.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOznaka.Properties.MaxLength = 30
        Me.txtOznaka.Size = New System.Drawing.Size(129, 20)
        Me.txtOznaka.TabIndex = 37
        Me.gcIsporuke.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcIsporuke.Controls.Add(Me.txtBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblBrojIsporuke)
        Me.gcIsporuke.Controls.Add(Me.cboStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblStatusIsporuke)
        Me.gcIsporuke.Controls.Add(Me.ceBesplatnaIsporuka)
        Me.gcIsporuke.Controls.Add(Me.cboNacinIsporuke)
        Me.gcIsporuke.Controls.Add(Me.lblNacinIsporuke)
        Me.gcIsporuke.Location = New System.Drawing.Point(552, 235)
        Me.gcIsporuke.Name = "gcIsporuke"
        Me.gcIsporuke.Size = New System.Drawing.Size(462, 104)
        Me.gcIsporuke.TabIndex = 47
        Me.gcIsporuke.TabStop = True
        Me.gcIsporuke.Text = "gcIsporuke"
        Me.txtBrojIsporuke.EnterMoveNextControl = True
        Me.txtBrojIsporuke.Location = New System.Drawing.Point(137, 79)
        Me.txtBrojIsporuke.Name = "txtBrojIsporuke"
        Me.txtBrojIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBrojIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBrojIsporuke.Properties.DisplayFormat.FormatString = "n0"
        Me.txtBrojIsporuke.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBrojIsporuke.Properties.EditFormat.FormatString = "n0"
        Me.txtBrojIsporuke.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtBrojIsporuke.Properties.Mask.EditMask = "n0"
        Me.txtBrojIsporuke.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBrojIsporuke.Properties.MaxLength = 30
        Me.txtBrojIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.txtBrojIsporuke.TabIndex = 6
        Me.lblBrojIsporuke.Location = New System.Drawing.Point(19, 82)
        Me.lblBrojIsporuke.Name = "lblBrojIsporuke"
        Me.lblBrojIsporuke.Size = New System.Drawing.Size(71, 13)
        Me.lblBrojIsporuke.TabIndex = 5
        Me.lblBrojIsporuke.Text = "lblBrojIsporuke"
        Me.cboStatusIsporuke.EnterMoveNextControl = True
        Me.cboStatusIsporuke.Location = New System.Drawing.Point(137, 53)
        Me.cboStatusIsporuke.Name = "cboStatusIsporuke"
        Me.cboStatusIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboStatusIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboStatusIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatusIsporuke.Properties.DropDownRows = 5
        Me.cboStatusIsporuke.Properties.ImmediatePopup = True
        Me.cboStatusIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatusIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.cboStatusIsporuke.TabIndex = 4
        Me.lblStatusIsporuke.Location = New System.Drawing.Point(19, 56)
        Me.lblStatusIsporuke.Name = "lblStatusIsporuke"
        Me.lblStatusIsporuke.Size = New System.Drawing.Size(83, 13)
        Me.lblStatusIsporuke.TabIndex = 3
        Me.lblStatusIsporuke.Text = "lblStatusIsporuke"
        Me.ceBesplatnaIsporuka.EnterMoveNextControl = True
        Me.ceBesplatnaIsporuka.Location = New System.Drawing.Point(327, 27)
        Me.ceBesplatnaIsporuka.Name = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Properties.Caption = "ceBesplatnaIsporuka"
        Me.ceBesplatnaIsporuka.Size = New System.Drawing.Size(126, 19)
        Me.ceBesplatnaIsporuka.TabIndex = 2
        Me.cboNacinIsporuke.EnterMoveNextControl = True
        Me.cboNacinIsporuke.Location = New System.Drawing.Point(137, 27)
        Me.cboNacinIsporuke.Name = "cboNacinIsporuke"
        Me.cboNacinIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboNacinIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboNacinIsporuke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboNacinIsporuke.Properties.ImmediatePopup = True
        Me.cboNacinIsporuke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboNacinIsporuke.Size = New System.Drawing.Size(159, 20)
        Me.cboNacinIsporuke.TabIndex = 1
        Me.lblNacinIsporuke.Location = New System.Drawing.Point(19, 30)
        Me.lblNacinIsporuke.Name = "lblNacinIsporuke"
        Me.lblNacinIsporuke.Size = New System.Drawing.Size(78, 13)
        Me.lblNacinIsporuke.TabIndex = 0
        Me.lblNacinIsporuke.Text = "lblNacinIsporuke"
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(133, 312)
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
        Me.txtPrimalacOpis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrimalacOpis.EnterMoveNextControl = True
        Me.txtPrimalacOpis.Location = New System.Drawing.Point(283, 75)
        Me.txtPrimalacOpis.Name = "txtPrimalacOpis"
        Me.txtPrimalacOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalacOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalacOpis.Properties.MaxLength = 500
        Me.txtPrimalacOpis.Size = New System.Drawing.Size(731, 73)
        Me.txtPrimalacOpis.TabIndex = 12
        Me.ComboVrstaFakture.EnterMoveNextControl = True
        Me.ComboVrstaFakture.Location = New System.Drawing.Point(133, 338)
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
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(133, 154)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 1000
        Me.txtNapomena.Size = New System.Drawing.Size(881, 73)
        Me.txtNapomena.TabIndex = 14
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(15, 157)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 13
        Me.lblNapomena.Text = "lblNapomena"
        Me.ceStatVrijednostIzvoza.EnterMoveNextControl = True
        Me.ceStatVrijednostIzvoza.Location = New System.Drawing.Point(399, 286)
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
        Me.ceStatVrijednostIzvoza.TabIndex = 45
        Me.lblStatVrijednostIzvoza.Location = New System.Drawing.Point(283, 289)
        Me.lblStatVrijednostIzvoza.Name = "lblStatVrijednostIzvoza"
        Me.lblStatVrijednostIzvoza.Size = New System.Drawing.Size(110, 13)
        Me.lblStatVrijednostIzvoza.TabIndex = 44
        Me.lblStatVrijednostIzvoza.Text = "lblStatVrijednostIzvoza"
        Me.deDatumOtpreme.EditValue = Nothing
        Me.deDatumOtpreme.EnterMoveNextControl = True
        Me.deDatumOtpreme.Location = New System.Drawing.Point(133, 390)
        Me.deDatumOtpreme.Name = "deDatumOtpreme"
        Me.deDatumOtpreme.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumOtpreme.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
        Me.lblDatumOtpreme.Location = New System.Drawing.Point(15, 393)
        Me.lblDatumOtpreme.Name = "lblDatumOtpreme"
        Me.lblDatumOtpreme.Size = New System.Drawing.Size(12, 13)
        Me.lblDatumOtpreme.TabIndex = 34
        Me.lblDatumOtpreme.Text = "od"
        Me.txtOtpremnica.EnterMoveNextControl = True
        Me.txtOtpremnica.Location = New System.Drawing.Point(133, 364)
        Me.txtOtpremnica.Name = "txtOtpremnica"
        Me.txtOtpremnica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtOtpremnica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOtpremnica.Properties.MaxLength = 100
        Me.txtOtpremnica.Size = New System.Drawing.Size(129, 20)
        Me.txtOtpremnica.TabIndex = 33
        Me.lblOtpremnica.Location = New System.Drawing.Point(15, 367)
        Me.lblOtpremnica.Name = "lblOtpremnica"
        Me.lblOtpremnica.Size = New System.Drawing.Size(65, 13)
        Me.lblOtpremnica.TabIndex = 32
        Me.lblOtpremnica.Text = "lblOtpremnica"
        Me.lblTender.Location = New System.Drawing.Point(15, 497)
        Me.lblTender.Name = "lblTender"
        Me.lblTender.Size = New System.Drawing.Size(44, 13)
        Me.lblTender.TabIndex = 42
        Me.lblTender.Text = "lblTender"
        Me.lblValuta.Location = New System.Drawing.Point(15, 315)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 24
        Me.lblValuta.Text = "lblValuta"
        Me.lbnObrJed.Location = New System.Drawing.Point(283, 236)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 17
        Me.lbnObrJed.Text = "lbnObrJed"
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(133, 233)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(129, 20)
        Me.txtObrJed.TabIndex = 16
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(15, 236)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 15
        Me.lblObrJed.Text = "lblObrJed"
        Me.txtDpoDani.EnterMoveNextControl = True
        Me.txtDpoDani.Location = New System.Drawing.Point(133, 286)
        Me.txtDpoDani.Name = "txtDpoDani"
        Me.txtDpoDani.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDpoDani.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDpoDani.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDpoDani.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDpoDani.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.EditFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.MaxLength = 4
        Me.txtDpoDani.Size = New System.Drawing.Size(129, 20)
        Me.txtDpoDani.TabIndex = 22
        Me.lblDPO.Location = New System.Drawing.Point(15, 289)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 21
        Me.lblDPO.Text = "lblDPO"
        Me.lblVrstaFakture.Location = New System.Drawing.Point(15, 341)
        Me.lblVrstaFakture.Name = "lblVrstaFakture"
        Me.lblVrstaFakture.Size = New System.Drawing.Size(72, 13)
        Me.lblVrstaFakture.TabIndex = 26
        Me.lblVrstaFakture.Text = "lblVrstaFakture"
        Me.lbnKontoPar.Location = New System.Drawing.Point(283, 52)
        Me.lbnKontoPar.Name = "lbnKontoPar"
        Me.lbnKontoPar.Size = New System.Drawing.Size(58, 13)
        Me.lbnKontoPar.TabIndex = 9
        Me.lbnKontoPar.Text = "lbnKontoPar"
        Me.txtKontoPar.EnterMoveNextControl = True
        Me.txtKontoPar.Location = New System.Drawing.Point(133, 49)
        Me.txtKontoPar.Name = "txtKontoPar"
        Me.txtKontoPar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPar.Properties.MaxLength = 10
        Me.txtKontoPar.Size = New System.Drawing.Size(129, 20)
        Me.txtKontoPar.TabIndex = 8
        Me.lblKontoPar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPar.Appearance.Options.UseFont = True
        Me.lblKontoPar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoPar.Location = New System.Drawing.Point(15, 52)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Size = New System.Drawing.Size(54, 13)
        Me.lblKontoPar.TabIndex = 7
        Me.lblKontoPar.Text = "lblKontoPar"
        Me.txtPrimalac.EnterMoveNextControl = True
        Me.txtPrimalac.Location = New System.Drawing.Point(133, 75)
        Me.txtPrimalac.Name = "txtPrimalac"
        Me.txtPrimalac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPrimalac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPrimalac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPrimalac.Properties.MaxLength = 13
        Me.txtPrimalac.Size = New System.Drawing.Size(129, 20)
        Me.txtPrimalac.TabIndex = 11
        Me.lblPrimalac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrimalac.Appearance.Options.UseFont = True
        Me.lblPrimalac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrimalac.Location = New System.Drawing.Point(15, 78)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Size = New System.Drawing.Size(49, 13)
        Me.lblPrimalac.TabIndex = 10
        Me.lblPrimalac.Text = "lblPrimalac"
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.Appearance.Options.UseForeColor = True
        Me.lbnKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKupac.Location = New System.Drawing.Point(283, 26)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 6
        Me.lbnKupac.Text = "lbnKupac"
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(133, 23)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(129, 20)
        Me.txtKupac.TabIndex = 5
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKupac.Location = New System.Drawing.Point(15, 26)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 4
        Me.lblKupac.Text = "lblKupac"
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUpozorenje.Location = New System.Drawing.Point(15, 526)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(786, 15)
        Me.lblUpozorenje.TabIndex = 40
        Me.lblUpozorenje.Text = "lblUpozorenje"
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(912, 517)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 61
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(803, 517)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 60
        Me.btnSnimiZag.Text = "btnSnimiZag"
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.lblRMS_ID)
        Me.pnlSta.Controls.Add(Me.lbnLokacija)
        Me.pnlSta.Controls.Add(Me.lbnPakovanje)
        Me.pnlSta.Controls.Add(Me.lbnGrupa)
        Me.pnlSta.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Controls.Add(Me.lblPrebaciUnos)
        Me.pnlSta.Controls.Add(Me.SimpleButton4)
        Me.pnlSta.Controls.Add(Me.SimpleButton3)
        Me.pnlSta.Controls.Add(Me.SimpleButton2)
        Me.pnlSta.Controls.Add(Me.SimpleButton1)
        Me.pnlSta.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Controls.Add(Me.LayoutStavki)
        Me.pnlSta.Controls.Add(Me.lbnKataloski)
        Me.pnlSta.Controls.Add(Me.GCSta2)
        Me.pnlSta.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Location = New System.Drawing.Point(1000, 10)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(1096, 648)
        Me.pnlSta.TabIndex = 15
        Me.pnlSta.Visible = False
        Me.lblRMS_ID.AutoSize = True
        Me.lblRMS_ID.BackColor = System.Drawing.Color.Lime
        Me.lblRMS_ID.Location = New System.Drawing.Point(19, 625)
        Me.lblRMS_ID.Name = "lblRMS_ID"
        Me.lblRMS_ID.Size = New System.Drawing.Size(55, 13)
        Me.lblRMS_ID.TabIndex = 102
        Me.lblRMS_ID.Text = "lblRMS_ID"
        Me.lblRMS_ID.Visible = False
        Me.lbnLokacija.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnLokacija.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnLokacija.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnLokacija.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnLokacija.Appearance.Options.UseBackColor = True
        Me.lbnLokacija.Appearance.Options.UseFont = True
        Me.lbnLokacija.Appearance.Options.UseForeColor = True
        Me.lbnLokacija.Appearance.Options.UseTextOptions = True
        Me.lbnLokacija.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnLokacija.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnLokacija.Location = New System.Drawing.Point(985, 140)
        Me.lbnLokacija.Name = "lbnLokacija"
        Me.lbnLokacija.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnLokacija.Size = New System.Drawing.Size(110, 22)
        Me.lbnLokacija.TabIndex = 101
        Me.lbnLokacija.Text = "lbnLokacija"
        Me.lbnPakovanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnPakovanje.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnPakovanje.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnPakovanje.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnPakovanje.Appearance.Options.UseBackColor = True
        Me.lbnPakovanje.Appearance.Options.UseFont = True
        Me.lbnPakovanje.Appearance.Options.UseForeColor = True
        Me.lbnPakovanje.Appearance.Options.UseTextOptions = True
        Me.lbnPakovanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbnPakovanje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnPakovanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnPakovanje.Location = New System.Drawing.Point(932, 140)
        Me.lbnPakovanje.Name = "lbnPakovanje"
        Me.lbnPakovanje.Size = New System.Drawing.Size(48, 22)
        Me.lbnPakovanje.TabIndex = 100
        Me.lbnPakovanje.Text = "lbnPakovanje"
        Me.lbnGrupa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnGrupa.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnGrupa.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnGrupa.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnGrupa.Appearance.Options.UseBackColor = True
        Me.lbnGrupa.Appearance.Options.UseFont = True
        Me.lbnGrupa.Appearance.Options.UseForeColor = True
        Me.lbnGrupa.Appearance.Options.UseTextOptions = True
        Me.lbnGrupa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnGrupa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnGrupa.Location = New System.Drawing.Point(664, 140)
        Me.lbnGrupa.Name = "lbnGrupa"
        Me.lbnGrupa.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnGrupa.Size = New System.Drawing.Size(262, 22)
        Me.lbnGrupa.TabIndex = 99
        Me.lbnGrupa.Text = "lbnGrupa"
        Me.lbnNaziv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnNaziv.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnNaziv.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnNaziv.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnNaziv.Appearance.Options.UseBackColor = True
        Me.lbnNaziv.Appearance.Options.UseFont = True
        Me.lbnNaziv.Appearance.Options.UseForeColor = True
        Me.lbnNaziv.Appearance.Options.UseTextOptions = True
        Me.lbnNaziv.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnNaziv.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnNaziv.Location = New System.Drawing.Point(150, 140)
        Me.lbnNaziv.Name = "lbnNaziv"
        Me.lbnNaziv.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnNaziv.Size = New System.Drawing.Size(508, 22)
        Me.lbnNaziv.TabIndex = 65
        Me.lbnNaziv.Text = "lbnNaziv"
        Me.lblPrebaciUnos.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPrebaciUnos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrebaciUnos.Appearance.Options.UseFont = True
        Me.lblPrebaciUnos.Location = New System.Drawing.Point(22, 610)
        Me.lblPrebaciUnos.Name = "lblPrebaciUnos"
        Me.lblPrebaciUnos.Size = New System.Drawing.Size(88, 14)
        Me.lblPrebaciUnos.TabIndex = 64
        Me.lblPrebaciUnos.Text = "lblPrebaciUnos"
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Location = New System.Drawing.Point(540, 610)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(32, 23)
        Me.SimpleButton4.TabIndex = 63
        Me.SimpleButton4.Text = "14"
        Me.SimpleButton4.Visible = False
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Location = New System.Drawing.Point(486, 608)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(32, 30)
        Me.SimpleButton3.TabIndex = 62
        Me.SimpleButton3.Text = "12"
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(434, 613)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(32, 25)
        Me.SimpleButton2.TabIndex = 61
        Me.SimpleButton2.Text = "10"
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(383, 615)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(32, 23)
        Me.SimpleButton1.TabIndex = 60
        Me.SimpleButton1.Text = "8"
        Me.btnSnimiSta.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSta.Location = New System.Drawing.Point(874, 604)
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 59
        Me.btnSnimiSta.Text = "snimista"
        Me.LayoutStavki.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavki.Controls.Add(Me.cePOSUdioZavoda)
        Me.LayoutStavki.Controls.Add(Me.ceMarzaPosPopust)
        Me.LayoutStavki.Controls.Add(Me.LookUpTarifa)
        Me.LayoutStavki.Controls.Add(Me.ceIznosBez)
        Me.LayoutStavki.Controls.Add(Me.ceMPCPopust)
        Me.LayoutStavki.Controls.Add(Me.ceVPCPopust)
        Me.LayoutStavki.Controls.Add(Me.chkKolicina)
        Me.LayoutStavki.Controls.Add(Me.txtRokIsporuke)
        Me.LayoutStavki.Controls.Add(Me.deRokTrajanja)
        Me.LayoutStavki.Controls.Add(Me.txtDodatniOpis)
        Me.LayoutStavki.Controls.Add(Me.txtGarancija)
        Me.LayoutStavki.Controls.Add(Me.txtSerBr)
        Me.LayoutStavki.Controls.Add(Me.txtPopustOpis)
        Me.LayoutStavki.Controls.Add(Me.txtPopustRacunica)
        Me.LayoutStavki.Controls.Add(Me.btnPopustOpis)
        Me.LayoutStavki.Controls.Add(Me.ceIznos)
        Me.LayoutStavki.Controls.Add(Me.cePopust)
        Me.LayoutStavki.Controls.Add(Me.cePopustPos)
        Me.LayoutStavki.Controls.Add(Me.ceMPC)
        Me.LayoutStavki.Controls.Add(Me.txtPorez)
        Me.LayoutStavki.Controls.Add(Me.txtPorezPos)
        Me.LayoutStavki.Controls.Add(Me.GCUkupno)
        Me.LayoutStavki.Controls.Add(Me.ceVPC)
        Me.LayoutStavki.Controls.Add(Me.ceMarza)
        Me.LayoutStavki.Controls.Add(Me.ceMarzaPos)
        Me.LayoutStavki.Controls.Add(Me.ceNC)
        Me.LayoutStavki.Controls.Add(Me.ceKolicina)
        Me.LayoutStavki.Controls.Add(Me.txtSifra)
        Me.LayoutStavki.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPOSUdioZavoda})
        Me.LayoutStavki.Location = New System.Drawing.Point(2, 162)
        Me.LayoutStavki.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutStavki.Name = "LayoutStavki"
        Me.LayoutStavki.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(588, 405, 250, 350))
        Me.LayoutStavki.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutStavki.Root = Me.LayoutControlGroup1
        Me.LayoutStavki.Size = New System.Drawing.Size(1092, 437)
        Me.LayoutStavki.TabIndex = 58
        Me.LayoutStavki.Text = "LayoutControl1"
        Me.cePOSUdioZavoda.EnterMoveNextControl = True
        Me.cePOSUdioZavoda.Location = New System.Drawing.Point(99, 294)
        Me.cePOSUdioZavoda.Name = "cePOSUdioZavoda"
        Me.cePOSUdioZavoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    End Sub
End Class
