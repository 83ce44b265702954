Partial Class ObracunPlataForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'cePLZ_NEZF_POSTO
        '
        Me.cePLZ_NEZF_POSTO.Location = New System.Drawing.Point(316, 99)
        Me.cePLZ_NEZF_POSTO.Name = "cePLZ_NEZF_POSTO"
        Me.cePLZ_NEZF_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_NEZF_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_NEZF_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_NEZF_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_NEZF_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_NEZF_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_NEZF_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_NEZF_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_NEZF_POSTO.Properties.Precision = 2
        Me.cePLZ_NEZF_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_NEZF_POSTO.TabIndex = 10
        '
        'lblPLZ_VrstaIsplate
        '
        Me.lblPLZ_VrstaIsplate.Location = New System.Drawing.Point(174, 284)
        Me.lblPLZ_VrstaIsplate.Name = "lblPLZ_VrstaIsplate"
        Me.lblPLZ_VrstaIsplate.Size = New System.Drawing.Size(91, 13)
        Me.lblPLZ_VrstaIsplate.TabIndex = 24
        Me.lblPLZ_VrstaIsplate.Text = "lblPLZ_VrstaIsplate"
        '
        'lblNaTeretFirme
        '
        Me.lblNaTeretFirme.Location = New System.Drawing.Point(316, 28)
        Me.lblNaTeretFirme.Name = "lblNaTeretFirme"
        Me.lblNaTeretFirme.Size = New System.Drawing.Size(67, 13)
        Me.lblNaTeretFirme.TabIndex = 1
        Me.lblNaTeretFirme.Text = "Na teret firme"
        '
        'txtPLZ_DATUMISPLATE
        '
        Me.txtPLZ_DATUMISPLATE.EditValue = ""
        Me.txtPLZ_DATUMISPLATE.EnterMoveNextControl = True
        Me.txtPLZ_DATUMISPLATE.Location = New System.Drawing.Point(5, 307)
        Me.txtPLZ_DATUMISPLATE.Name = "txtPLZ_DATUMISPLATE"
        Me.txtPLZ_DATUMISPLATE.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPLZ_DATUMISPLATE.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPLZ_DATUMISPLATE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPLZ_DATUMISPLATE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPLZ_DATUMISPLATE.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPLZ_DATUMISPLATE.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPLZ_DATUMISPLATE.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtPLZ_DATUMISPLATE.Properties.MaxLength = 4
        Me.txtPLZ_DATUMISPLATE.Properties.ReadOnly = True
        Me.txtPLZ_DATUMISPLATE.Size = New System.Drawing.Size(120, 20)
        Me.txtPLZ_DATUMISPLATE.TabIndex = 27
        Me.txtPLZ_DATUMISPLATE.TabStop = False
        '
        'lblPLZ_DATUMISPLATE
        '
        Me.lblPLZ_DATUMISPLATE.Location = New System.Drawing.Point(5, 291)
        Me.lblPLZ_DATUMISPLATE.Name = "lblPLZ_DATUMISPLATE"
        Me.lblPLZ_DATUMISPLATE.Size = New System.Drawing.Size(108, 13)
        Me.lblPLZ_DATUMISPLATE.TabIndex = 26
        Me.lblPLZ_DATUMISPLATE.Text = "lblPLZ_DATUMISPLATE"
        '
        'cePLZ_NEZR_POSTO
        '
        Me.cePLZ_NEZR_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_NEZR_POSTO.EnterMoveNextControl = True
        Me.cePLZ_NEZR_POSTO.Location = New System.Drawing.Point(600, 99)
        Me.cePLZ_NEZR_POSTO.Name = "cePLZ_NEZR_POSTO"
        Me.cePLZ_NEZR_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_NEZR_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_NEZR_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_NEZR_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_NEZR_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_NEZR_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_NEZR_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_NEZR_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_NEZR_POSTO.Properties.Precision = 2
        Me.cePLZ_NEZR_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_NEZR_POSTO.TabIndex = 11
        '
        'lblNaTeretZaposlenog
        '
        Me.lblNaTeretZaposlenog.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNaTeretZaposlenog.Location = New System.Drawing.Point(600, 28)
        Me.lblNaTeretZaposlenog.Name = "lblNaTeretZaposlenog"
        Me.lblNaTeretZaposlenog.Size = New System.Drawing.Size(97, 13)
        Me.lblNaTeretZaposlenog.TabIndex = 2
        Me.lblNaTeretZaposlenog.Text = "Na teret zaposlenog"
        '
        'cePLZ_PIOF_POSTO
        '
        Me.cePLZ_PIOF_POSTO.EnterMoveNextControl = True
        Me.cePLZ_PIOF_POSTO.Location = New System.Drawing.Point(316, 47)
        Me.cePLZ_PIOF_POSTO.Name = "cePLZ_PIOF_POSTO"
        Me.cePLZ_PIOF_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_PIOF_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_PIOF_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_PIOF_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_PIOF_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_PIOF_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_PIOF_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_PIOF_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_PIOF_POSTO.Properties.Precision = 2
        Me.cePLZ_PIOF_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_PIOF_POSTO.TabIndex = 4
        '
        'cePLZ_ZDRR_POSTO
        '
        Me.cePLZ_ZDRR_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_ZDRR_POSTO.EnterMoveNextControl = True
        Me.cePLZ_ZDRR_POSTO.Location = New System.Drawing.Point(600, 73)
        Me.cePLZ_ZDRR_POSTO.Name = "cePLZ_ZDRR_POSTO"
        Me.cePLZ_ZDRR_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_ZDRR_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_ZDRR_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_ZDRR_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_ZDRR_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_ZDRR_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_ZDRR_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_ZDRR_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_ZDRR_POSTO.Properties.Precision = 2
        Me.cePLZ_ZDRR_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_ZDRR_POSTO.TabIndex = 8
        '
        'cePLZ_PIOR_POSTO
        '
        Me.cePLZ_PIOR_POSTO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_PIOR_POSTO.EnterMoveNextControl = True
        Me.cePLZ_PIOR_POSTO.Location = New System.Drawing.Point(600, 47)
        Me.cePLZ_PIOR_POSTO.Name = "cePLZ_PIOR_POSTO"
        Me.cePLZ_PIOR_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_PIOR_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_PIOR_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_PIOR_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_PIOR_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_PIOR_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_PIOR_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_PIOR_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_PIOR_POSTO.Properties.Precision = 2
        Me.cePLZ_PIOR_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_PIOR_POSTO.TabIndex = 5
        '
        'cePLZ_ZDRF_POSTO
        '
        Me.cePLZ_ZDRF_POSTO.EnterMoveNextControl = True
        Me.cePLZ_ZDRF_POSTO.Location = New System.Drawing.Point(316, 73)
        Me.cePLZ_ZDRF_POSTO.Name = "cePLZ_ZDRF_POSTO"
        Me.cePLZ_ZDRF_POSTO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_ZDRF_POSTO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_ZDRF_POSTO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_ZDRF_POSTO.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_ZDRF_POSTO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_ZDRF_POSTO.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_ZDRF_POSTO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_ZDRF_POSTO.Properties.Mask.EditMask = "n2"
        Me.cePLZ_ZDRF_POSTO.Properties.Precision = 2
        Me.cePLZ_ZDRF_POSTO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_ZDRF_POSTO.TabIndex = 7
        '
        'txtPLZ_GODINA
        '
        Me.txtPLZ_GODINA.EditValue = ""
        Me.txtPLZ_GODINA.EnterMoveNextControl = True
        Me.txtPLZ_GODINA.Location = New System.Drawing.Point(324, 23)
        Me.txtPLZ_GODINA.Name = "txtPLZ_GODINA"
        Me.txtPLZ_GODINA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPLZ_GODINA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPLZ_GODINA.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPLZ_GODINA.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPLZ_GODINA.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtPLZ_GODINA.Properties.MaxLength = 4
        Me.txtPLZ_GODINA.Size = New System.Drawing.Size(120, 20)
        Me.txtPLZ_GODINA.TabIndex = 2
        '
        'lblPLZ_GODINA
        '
        Me.lblPLZ_GODINA.Location = New System.Drawing.Point(182, 26)
        Me.lblPLZ_GODINA.Name = "lblPLZ_GODINA"
        Me.lblPLZ_GODINA.Size = New System.Drawing.Size(73, 13)
        Me.lblPLZ_GODINA.TabIndex = 1
        Me.lblPLZ_GODINA.Text = "lblPLZ_GODINA"
        '
        'cePLZ_LICNI_ODBITAK
        '
        Me.cePLZ_LICNI_ODBITAK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_LICNI_ODBITAK.EnterMoveNextControl = True
        Me.cePLZ_LICNI_ODBITAK.Location = New System.Drawing.Point(608, 75)
        Me.cePLZ_LICNI_ODBITAK.Name = "cePLZ_LICNI_ODBITAK"
        Me.cePLZ_LICNI_ODBITAK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_LICNI_ODBITAK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_LICNI_ODBITAK.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_LICNI_ODBITAK.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_LICNI_ODBITAK.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_LICNI_ODBITAK.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_LICNI_ODBITAK.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_LICNI_ODBITAK.Properties.Mask.EditMask = "n2"
        Me.cePLZ_LICNI_ODBITAK.Properties.Precision = 2
        Me.cePLZ_LICNI_ODBITAK.Properties.Tag = New Decimal(New Integer() {0, 0, 0, 0})
        Me.cePLZ_LICNI_ODBITAK.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_LICNI_ODBITAK.TabIndex = 12
        '
        'cePLZ_OSNOV
        '
        Me.cePLZ_OSNOV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_OSNOV.EnterMoveNextControl = True
        Me.cePLZ_OSNOV.Location = New System.Drawing.Point(608, 49)
        Me.cePLZ_OSNOV.Name = "cePLZ_OSNOV"
        Me.cePLZ_OSNOV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_OSNOV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_OSNOV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_OSNOV.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_OSNOV.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_OSNOV.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_OSNOV.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_OSNOV.Properties.Mask.EditMask = "n2"
        Me.cePLZ_OSNOV.Properties.Precision = 2
        Me.cePLZ_OSNOV.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_OSNOV.TabIndex = 10
        '
        'cePLZ_FOND
        '
        Me.cePLZ_FOND.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cePLZ_FOND.EnterMoveNextControl = True
        Me.cePLZ_FOND.Location = New System.Drawing.Point(608, 23)
        Me.cePLZ_FOND.Name = "cePLZ_FOND"
        Me.cePLZ_FOND.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_FOND.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_FOND.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_FOND.Properties.DisplayFormat.FormatString = "n2"
        Me.cePLZ_FOND.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_FOND.Properties.EditFormat.FormatString = "n2"
        Me.cePLZ_FOND.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_FOND.Properties.Mask.EditMask = "n2"
        Me.cePLZ_FOND.Properties.Precision = 2
        Me.cePLZ_FOND.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_FOND.TabIndex = 8
        '
        'cePLZ_DIO
        '
        Me.cePLZ_DIO.EnterMoveNextControl = True
        Me.cePLZ_DIO.Location = New System.Drawing.Point(324, 75)
        Me.cePLZ_DIO.Name = "cePLZ_DIO"
        Me.cePLZ_DIO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePLZ_DIO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePLZ_DIO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePLZ_DIO.Properties.DisplayFormat.FormatString = "n0"
        Me.cePLZ_DIO.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DIO.Properties.EditFormat.FormatString = "n0"
        Me.cePLZ_DIO.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePLZ_DIO.Properties.Mask.EditMask = "n0"
        Me.cePLZ_DIO.Properties.Precision = 0
        Me.cePLZ_DIO.Size = New System.Drawing.Size(120, 20)
        Me.cePLZ_DIO.TabIndex = 6
        '
        'rgEntiteti
        '
        Me.rgEntiteti.EditValue = CType(0, Short)
        Me.rgEntiteti.EnterMoveNextControl = True
        Me.rgEntiteti.Location = New System.Drawing.Point(43, 26)
        Me.rgEntiteti.Name = "rgEntiteti"
        Me.rgEntiteti.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgEntiteti.Properties.Appearance.Options.UseBackColor = True
        Me.rgEntiteti.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Short), "FBiH"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "RS")})
        Me.rgEntiteti.Size = New System.Drawing.Size(119, 39)
        Me.rgEntiteti.TabIndex = 0
        '
        'btnSnimiZaglavlje
        '
        Me.btnSnimiZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZaglavlje.Location = New System.Drawing.Point(551, 456)
        Me.btnSnimiZaglavlje.Name = "btnSnimiZaglavlje"
        Me.btnSnimiZaglavlje.Size = New System.Drawing.Size(92, 35)
        Me.btnSnimiZaglavlje.TabIndex = 101
        Me.btnSnimiZaglavlje.Text = "Snimi"
        '
        'btnOtkaziZaglavlje
        '
        Me.btnOtkaziZaglavlje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZaglavlje.Location = New System.Drawing.Point(649, 456)
        Me.btnOtkaziZaglavlje.Name = "btnOtkaziZaglavlje"
        Me.btnOtkaziZaglavlje.Size = New System.Drawing.Size(92, 35)
        Me.btnOtkaziZaglavlje.TabIndex = 102
        Me.btnOtkaziZaglavlje.Text = "Otkaži"
        '
        'lblPLZ_LICNI_ODBITAK
        '
        Me.lblPLZ_LICNI_ODBITAK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPLZ_LICNI_ODBITAK.Location = New System.Drawing.Point(482, 78)
        Me.lblPLZ_LICNI_ODBITAK.Name = "lblPLZ_LICNI_ODBITAK"
        Me.lblPLZ_LICNI_ODBITAK.Size = New System.Drawing.Size(110, 13)
        Me.lblPLZ_LICNI_ODBITAK.TabIndex = 11
        Me.lblPLZ_LICNI_ODBITAK.Text = "lblPLZ_LICNI_ODBITAK"
        '
        'lblPLZ_OSNOV
        '
        Me.lblPLZ_OSNOV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPLZ_OSNOV.Location = New System.Drawing.Point(482, 52)
        Me.lblPLZ_OSNOV.Name = "lblPLZ_OSNOV"
        Me.lblPLZ_OSNOV.Size = New System.Drawing.Size(68, 13)
        Me.lblPLZ_OSNOV.TabIndex = 9
        Me.lblPLZ_OSNOV.Text = "lblPLZ_OSNOV"
        '
        'lblPLZ_FOND
        '
        Me.lblPLZ_FOND.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPLZ_FOND.Location = New System.Drawing.Point(482, 26)
        Me.lblPLZ_FOND.Name = "lblPLZ_FOND"
        Me.lblPLZ_FOND.Size = New System.Drawing.Size(61, 13)
        Me.lblPLZ_FOND.TabIndex = 7
        Me.lblPLZ_FOND.Text = "lblPLZ_FOND"
        '
        'lblPLZ_DIO
        '
        Me.lblPLZ_DIO.Location = New System.Drawing.Point(182, 78)
        Me.lblPLZ_DIO.Name = "lblPLZ_DIO"
        Me.lblPLZ_DIO.Size = New System.Drawing.Size(52, 13)
        Me.lblPLZ_DIO.TabIndex = 5
        Me.lblPLZ_DIO.Text = "lblPLZ_DIO"
        '
        'lblPLZ_MJESEC
        '
        Me.lblPLZ_MJESEC.Location = New System.Drawing.Point(182, 52)
        Me.lblPLZ_MJESEC.Name = "lblPLZ_MJESEC"
        Me.lblPLZ_MJESEC.Size = New System.Drawing.Size(71, 13)
        Me.lblPLZ_MJESEC.TabIndex = 3
        Me.lblPLZ_MJESEC.Text = "lblPLZ_MJESEC"
        '
        'lookupPLZ_MJESEC
        '
        Me.lookupPLZ_MJESEC.EditValue = ""
        Me.lookupPLZ_MJESEC.EnterMoveNextControl = True
        Me.lookupPLZ_MJESEC.Location = New System.Drawing.Point(324, 49)
        Me.lookupPLZ_MJESEC.Name = "lookupPLZ_MJESEC"
        Me.lookupPLZ_MJESEC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lookupPLZ_MJESEC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.lookupPLZ_MJESEC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupPLZ_MJESEC.Properties.DropDownRows = 12
        Me.lookupPLZ_MJESEC.Properties.MaxLength = 4
        Me.lookupPLZ_MJESEC.Properties.NullText = ""
        Me.lookupPLZ_MJESEC.Properties.ShowFooter = False
        Me.lookupPLZ_MJESEC.Properties.ShowHeader = False
        Me.lookupPLZ_MJESEC.Size = New System.Drawing.Size(120, 20)
        Me.lookupPLZ_MJESEC.TabIndex = 4
        '
        'pcKnjizenje
        '
        Me.pcKnjizenje.Controls.Add(Me.btnPosto)
        Me.pcKnjizenje.Controls.Add(Me.lblKomore2)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakKomore2)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaKomore2)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakKomore)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaKomore)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakInvalidi)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaInvalidi)
        Me.pcKnjizenje.Controls.Add(Me.lblKomore)
        Me.pcKnjizenje.Controls.Add(Me.lblInvalidi)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakDJE)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaDJE)
        Me.pcKnjizenje.Controls.Add(Me.lblDjecijaZastita)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNEZR)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakZDRR)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakPIOR)
        Me.pcKnjizenje.Controls.Add(Me.lblTroskovi)
        Me.pcKnjizenje.Controls.Add(Me.lblTrosakZaposleni)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakVODA)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaVODA)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNEPOG)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNEPOG)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakPOREZ)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaPOREZ)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNEZF)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNEZ)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakZDRF)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaZDR)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakPIOF)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaPIO)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaOBUST)
        Me.pcKnjizenje.Controls.Add(Me.txtTrosakNETO)
        Me.pcKnjizenje.Controls.Add(Me.txtObavezaNETO)
        Me.pcKnjizenje.Controls.Add(Me.lblNakVODAST)
        Me.pcKnjizenje.Controls.Add(Me.lblNakNEPST)
        Me.pcKnjizenje.Controls.Add(Me.lblPOREZST)
        Me.pcKnjizenje.Controls.Add(Me.lblNEZST)
        Me.pcKnjizenje.Controls.Add(Me.lblZdrST)
        Me.pcKnjizenje.Controls.Add(Me.lblPIOST)
        Me.pcKnjizenje.Controls.Add(Me.lblObustaveST)
        Me.pcKnjizenje.Controls.Add(Me.lblTrosakFirma)
        Me.pcKnjizenje.Controls.Add(Me.lblObaveza)
        Me.pcKnjizenje.Controls.Add(Me.lblNazivobaveze)
        Me.pcKnjizenje.Controls.Add(Me.lblDefkonta)
        Me.pcKnjizenje.Controls.Add(Me.lblNetoST)
        Me.pcKnjizenje.Location = New System.Drawing.Point(5, 24)
        Me.pcKnjizenje.Name = "pcKnjizenje"
        Me.pcKnjizenje.Size = New System.Drawing.Size(583, 449)
        Me.pcKnjizenje.TabIndex = 120
        '
        'btnPosto
        '
        Me.btnPosto.Location = New System.Drawing.Point(520, 408)
        Me.btnPosto.Name = "btnPosto"
        Me.btnPosto.Size = New System.Drawing.Size(47, 35)
        Me.btnPosto.TabIndex = 44
        Me.btnPosto.Text = "%"
        '
        'lblKomore2
        '
        Me.lblKomore2.Location = New System.Drawing.Point(18, 400)
        Me.lblKomore2.Name = "lblKomore2"
        Me.lblKomore2.Size = New System.Drawing.Size(35, 13)
        Me.lblKomore2.TabIndex = 43
        Me.lblKomore2.Text = "komore"
        '
        'txtTrosakKomore2
        '
        Me.txtTrosakKomore2.EditValue = ""
        Me.txtTrosakKomore2.EnterMoveNextControl = True
        Me.txtTrosakKomore2.Location = New System.Drawing.Point(284, 397)
        Me.txtTrosakKomore2.Name = "txtTrosakKomore2"
        Me.txtTrosakKomore2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakKomore2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakKomore2.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakKomore2.Properties.MaxLength = 10
        Me.txtTrosakKomore2.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakKomore2.TabIndex = 40
        Me.txtTrosakKomore2.ToolTipController = Me.ToolTipController1
        '
        'ToolTipController1
        '
        Me.ToolTipController1.AllowHtmlText = True
        Me.ToolTipController1.AutoPopDelay = 7000
        Me.ToolTipController1.InitialDelay = 300
        Me.ToolTipController1.Rounded = True
        '
        'txtObavezaKomore2
        '
        Me.txtObavezaKomore2.EditValue = ""
        Me.txtObavezaKomore2.EnterMoveNextControl = True
        Me.txtObavezaKomore2.Location = New System.Drawing.Point(142, 397)
        Me.txtObavezaKomore2.Name = "txtObavezaKomore2"
        Me.txtObavezaKomore2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaKomore2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaKomore2.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaKomore2.Properties.MaxLength = 10
        Me.txtObavezaKomore2.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaKomore2.TabIndex = 39
        Me.txtObavezaKomore2.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakKomore
        '
        Me.txtTrosakKomore.EditValue = ""
        Me.txtTrosakKomore.EnterMoveNextControl = True
        Me.txtTrosakKomore.Location = New System.Drawing.Point(284, 373)
        Me.txtTrosakKomore.Name = "txtTrosakKomore"
        Me.txtTrosakKomore.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakKomore.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakKomore.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakKomore.Properties.MaxLength = 10
        Me.txtTrosakKomore.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakKomore.TabIndex = 38
        Me.txtTrosakKomore.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaKomore
        '
        Me.txtObavezaKomore.EditValue = ""
        Me.txtObavezaKomore.EnterMoveNextControl = True
        Me.txtObavezaKomore.Location = New System.Drawing.Point(142, 373)
        Me.txtObavezaKomore.Name = "txtObavezaKomore"
        Me.txtObavezaKomore.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaKomore.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaKomore.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaKomore.Properties.MaxLength = 10
        Me.txtObavezaKomore.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaKomore.TabIndex = 37
        Me.txtObavezaKomore.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakInvalidi
        '
        Me.txtTrosakInvalidi.EditValue = ""
        Me.txtTrosakInvalidi.EnterMoveNextControl = True
        Me.txtTrosakInvalidi.Location = New System.Drawing.Point(284, 346)
        Me.txtTrosakInvalidi.Name = "txtTrosakInvalidi"
        Me.txtTrosakInvalidi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakInvalidi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakInvalidi.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakInvalidi.Properties.MaxLength = 10
        Me.txtTrosakInvalidi.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakInvalidi.TabIndex = 35
        Me.txtTrosakInvalidi.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaInvalidi
        '
        Me.txtObavezaInvalidi.EditValue = ""
        Me.txtObavezaInvalidi.EnterMoveNextControl = True
        Me.txtObavezaInvalidi.Location = New System.Drawing.Point(142, 346)
        Me.txtObavezaInvalidi.Name = "txtObavezaInvalidi"
        Me.txtObavezaInvalidi.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaInvalidi.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaInvalidi.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaInvalidi.Properties.MaxLength = 10
        Me.txtObavezaInvalidi.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaInvalidi.TabIndex = 34
        Me.txtObavezaInvalidi.ToolTipController = Me.ToolTipController1
        '
        'lblKomore
        '
        Me.lblKomore.Location = New System.Drawing.Point(18, 376)
        Me.lblKomore.Name = "lblKomore"
        Me.lblKomore.Size = New System.Drawing.Size(35, 13)
        Me.lblKomore.TabIndex = 36
        Me.lblKomore.Text = "komore"
        '
        'lblInvalidi
        '
        Me.lblInvalidi.Location = New System.Drawing.Point(18, 349)
        Me.lblInvalidi.Name = "lblInvalidi"
        Me.lblInvalidi.Size = New System.Drawing.Size(32, 13)
        Me.lblInvalidi.TabIndex = 33
        Me.lblInvalidi.Text = "invalidi"
        '
        'txtTrosakDJE
        '
        Me.txtTrosakDJE.EditValue = ""
        Me.txtTrosakDJE.EnterMoveNextControl = True
        Me.txtTrosakDJE.Location = New System.Drawing.Point(431, 209)
        Me.txtTrosakDJE.Name = "txtTrosakDJE"
        Me.txtTrosakDJE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakDJE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakDJE.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakDJE.Properties.MaxLength = 10
        Me.txtTrosakDJE.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakDJE.TabIndex = 23
        Me.txtTrosakDJE.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaDJE
        '
        Me.txtObavezaDJE.EditValue = ""
        Me.txtObavezaDJE.EnterMoveNextControl = True
        Me.txtObavezaDJE.Location = New System.Drawing.Point(142, 209)
        Me.txtObavezaDJE.Name = "txtObavezaDJE"
        Me.txtObavezaDJE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaDJE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaDJE.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaDJE.Properties.MaxLength = 10
        Me.txtObavezaDJE.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaDJE.TabIndex = 22
        Me.txtObavezaDJE.ToolTipController = Me.ToolTipController1
        '
        'lblDjecijaZastita
        '
        Me.lblDjecijaZastita.Location = New System.Drawing.Point(18, 212)
        Me.lblDjecijaZastita.Name = "lblDjecijaZastita"
        Me.lblDjecijaZastita.Size = New System.Drawing.Size(75, 13)
        Me.lblDjecijaZastita.TabIndex = 21
        Me.lblDjecijaZastita.Text = "lblDjecijaZastita"
        '
        'txtTrosakNEZR
        '
        Me.txtTrosakNEZR.EditValue = ""
        Me.txtTrosakNEZR.EnterMoveNextControl = True
        Me.txtTrosakNEZR.Location = New System.Drawing.Point(431, 174)
        Me.txtTrosakNEZR.Name = "txtTrosakNEZR"
        Me.txtTrosakNEZR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNEZR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNEZR.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakNEZR.Properties.MaxLength = 10
        Me.txtTrosakNEZR.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNEZR.TabIndex = 20
        Me.txtTrosakNEZR.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakZDRR
        '
        Me.txtTrosakZDRR.EditValue = ""
        Me.txtTrosakZDRR.EnterMoveNextControl = True
        Me.txtTrosakZDRR.Location = New System.Drawing.Point(431, 139)
        Me.txtTrosakZDRR.Name = "txtTrosakZDRR"
        Me.txtTrosakZDRR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakZDRR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakZDRR.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakZDRR.Properties.MaxLength = 10
        Me.txtTrosakZDRR.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakZDRR.TabIndex = 16
        Me.txtTrosakZDRR.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakPIOR
        '
        Me.txtTrosakPIOR.EditValue = ""
        Me.txtTrosakPIOR.EnterMoveNextControl = True
        Me.txtTrosakPIOR.Location = New System.Drawing.Point(431, 104)
        Me.txtTrosakPIOR.Name = "txtTrosakPIOR"
        Me.txtTrosakPIOR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakPIOR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakPIOR.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakPIOR.Properties.MaxLength = 10
        Me.txtTrosakPIOR.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakPIOR.TabIndex = 12
        Me.txtTrosakPIOR.ToolTipController = Me.ToolTipController1
        '
        'lblTroskovi
        '
        Me.lblTroskovi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTroskovi.Appearance.Options.UseFont = True
        Me.lblTroskovi.Location = New System.Drawing.Point(383, 27)
        Me.lblTroskovi.Name = "lblTroskovi"
        Me.lblTroskovi.Size = New System.Drawing.Size(62, 13)
        Me.lblTroskovi.TabIndex = 1
        Me.lblTroskovi.Text = "lblTroskovi"
        '
        'lblTrosakZaposleni
        '
        Me.lblTrosakZaposleni.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTrosakZaposleni.Appearance.Options.UseFont = True
        Me.lblTrosakZaposleni.Location = New System.Drawing.Point(431, 46)
        Me.lblTrosakZaposleni.Name = "lblTrosakZaposleni"
        Me.lblTrosakZaposleni.Size = New System.Drawing.Size(106, 13)
        Me.lblTrosakZaposleni.TabIndex = 5
        Me.lblTrosakZaposleni.Text = "lblTrosakZaposleni"
        '
        'txtTrosakVODA
        '
        Me.txtTrosakVODA.EditValue = ""
        Me.txtTrosakVODA.EnterMoveNextControl = True
        Me.txtTrosakVODA.Location = New System.Drawing.Point(284, 314)
        Me.txtTrosakVODA.Name = "txtTrosakVODA"
        Me.txtTrosakVODA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakVODA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakVODA.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakVODA.Properties.MaxLength = 10
        Me.txtTrosakVODA.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakVODA.TabIndex = 32
        Me.txtTrosakVODA.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaVODA
        '
        Me.txtObavezaVODA.EditValue = ""
        Me.txtObavezaVODA.EnterMoveNextControl = True
        Me.txtObavezaVODA.Location = New System.Drawing.Point(142, 314)
        Me.txtObavezaVODA.Name = "txtObavezaVODA"
        Me.txtObavezaVODA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaVODA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaVODA.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaVODA.Properties.MaxLength = 10
        Me.txtObavezaVODA.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaVODA.TabIndex = 31
        Me.txtObavezaVODA.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakNEPOG
        '
        Me.txtTrosakNEPOG.EditValue = ""
        Me.txtTrosakNEPOG.EnterMoveNextControl = True
        Me.txtTrosakNEPOG.Location = New System.Drawing.Point(284, 279)
        Me.txtTrosakNEPOG.Name = "txtTrosakNEPOG"
        Me.txtTrosakNEPOG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtTrosakNEPOG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTrosakNEPOG.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtTrosakNEPOG.Properties.MaxLength = 10
        Me.txtTrosakNEPOG.Size = New System.Drawing.Size(120, 20)
        Me.txtTrosakNEPOG.TabIndex = 29
        Me.txtTrosakNEPOG.ToolTipController = Me.ToolTipController1
        '
        'txtObavezaNEPOG
        '
        Me.txtObavezaNEPOG.EditValue = ""
        Me.txtObavezaNEPOG.EnterMoveNextControl = True
        Me.txtObavezaNEPOG.Location = New System.Drawing.Point(142, 279)
        Me.txtObavezaNEPOG.Name = "txtObavezaNEPOG"
        Me.txtObavezaNEPOG.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObavezaNEPOG.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObavezaNEPOG.Properties.CharacterCasing = CharacterCasing.Upper
        Me.txtObavezaNEPOG.Properties.MaxLength = 10
        Me.txtObavezaNEPOG.Size = New System.Drawing.Size(120, 20)
        Me.txtObavezaNEPOG.TabIndex = 28
        Me.txtObavezaNEPOG.ToolTipController = Me.ToolTipController1
        '
        'txtTrosakPOREZ
        '
        Me.txtTrosakPOREZ.EditValue = ""
        Me.txtTrosakPOREZ.EnterMoveNextControl = True
    End Sub


End Class
