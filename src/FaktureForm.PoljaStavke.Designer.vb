Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'lblSkladKonto
        '
        Me.lblSkladKonto.Appearance.Options.UseTextOptions = True
        Me.lblSkladKonto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladKonto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSkladKonto.Location = New System.Drawing.Point(417, 188)
        Me.lblSkladKonto.Name = "lblSkladKonto"
        Me.lblSkladKonto.Size = New System.Drawing.Size(121, 13)
        Me.lblSkladKonto.StyleController = Me.LayoutStavki
        Me.lblSkladKonto.TabIndex = 34
        Me.lblSkladKonto.Text = "LabelControl2"
        '
        'lblSkladPredracuni
        '
        Me.lblSkladPredracuni.Appearance.Options.UseTextOptions = True
        Me.lblSkladPredracuni.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladPredracuni.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSkladPredracuni.Location = New System.Drawing.Point(759, 188)
        Me.lblSkladPredracuni.Name = "lblSkladPredracuni"
        Me.lblSkladPredracuni.Size = New System.Drawing.Size(103, 13)
        Me.lblSkladPredracuni.StyleController = Me.LayoutStavki
        Me.lblSkladPredracuni.TabIndex = 33
        Me.lblSkladPredracuni.Text = "LabelControl1"
        '
        'chkKolicina
        '
        Me.chkKolicina.AutoSizeInLayoutControl = True
        Me.chkKolicina.Location = New System.Drawing.Point(380, 28)
        Me.chkKolicina.MenuManager = Me.BarManager1
        Me.chkKolicina.Name = "chkKolicina"
        Me.chkKolicina.Properties.Caption = ""
        Me.chkKolicina.Size = New System.Drawing.Size(20, 20)
        Me.chkKolicina.StyleController = Me.LayoutStavki
        Me.chkKolicina.TabIndex = 31
        Me.chkKolicina.TabStop = False
        '
        'txtRokIsporuke
        '
        Me.txtRokIsporuke.EnterMoveNextControl = True
        Me.txtRokIsporuke.Location = New System.Drawing.Point(270, 318)
        Me.txtRokIsporuke.MenuManager = Me.BarManager1
        Me.txtRokIsporuke.Name = "txtRokIsporuke"
        Me.txtRokIsporuke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtRokIsporuke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtRokIsporuke.Properties.DisplayFormat.FormatString = "n0"
        Me.txtRokIsporuke.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRokIsporuke.Properties.EditFormat.FormatString = "n0"
        Me.txtRokIsporuke.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRokIsporuke.Properties.Mask.EditMask = "n0"
        Me.txtRokIsporuke.Size = New System.Drawing.Size(130, 20)
        Me.txtRokIsporuke.StyleController = Me.LayoutStavki
        Me.txtRokIsporuke.TabIndex = 12
        '
        'deRokTrajanja
        '
        Me.deRokTrajanja.EditValue = Nothing
        Me.deRokTrajanja.EnterMoveNextControl = True
        Me.deRokTrajanja.Location = New System.Drawing.Point(108, 318)
        Me.deRokTrajanja.MenuManager = Me.BarManager1
        Me.deRokTrajanja.Name = "deRokTrajanja"
        Me.deRokTrajanja.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deRokTrajanja.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deRokTrajanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deRokTrajanja.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deRokTrajanja.Properties.Mask.EditMask = ""
        Me.deRokTrajanja.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deRokTrajanja.Properties.MinValue = New Date(1939, 7, 7, 15, 33, 30, 0)
        Me.deRokTrajanja.Properties.NullDate = New Date(1939, 7, 7, 15, 33, 30, 0)
        Me.deRokTrajanja.Size = New System.Drawing.Size(54, 20)
        Me.deRokTrajanja.StyleController = Me.LayoutStavki
        Me.deRokTrajanja.TabIndex = 11
        '
        'txtDodatniOpis
        '
        Me.txtDodatniOpis.EnterMoveNextControl = True
        Me.txtDodatniOpis.Location = New System.Drawing.Point(108, 342)
        Me.txtDodatniOpis.MenuManager = Me.BarManager1
        Me.txtDodatniOpis.Name = "txtDodatniOpis"
        Me.txtDodatniOpis.Properties.MaxLength = 500
        Me.txtDodatniOpis.Size = New System.Drawing.Size(292, 60)
        Me.txtDodatniOpis.StyleController = Me.LayoutStavki
        Me.txtDodatniOpis.TabIndex = 13
        '
        'txtGarancija
        '
        Me.txtGarancija.EnterMoveNextControl = True
        Me.txtGarancija.Location = New System.Drawing.Point(108, 294)
        Me.txtGarancija.MenuManager = Me.BarManager1
        Me.txtGarancija.Name = "txtGarancija"
        Me.txtGarancija.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtGarancija.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGarancija.Properties.MaxLength = 50
        Me.txtGarancija.Size = New System.Drawing.Size(292, 20)
        Me.txtGarancija.StyleController = Me.LayoutStavki
        Me.txtGarancija.TabIndex = 10
        '
        'txtSerBr
        '
        Me.txtSerBr.EnterMoveNextControl = True
        Me.txtSerBr.Location = New System.Drawing.Point(108, 270)
        Me.txtSerBr.MenuManager = Me.BarManager1
        Me.txtSerBr.Name = "txtSerBr"
        Me.txtSerBr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSerBr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerBr.Properties.MaxLength = 3000
        Me.txtSerBr.Size = New System.Drawing.Size(292, 20)
        Me.txtSerBr.StyleController = Me.LayoutStavki
        Me.txtSerBr.TabIndex = 9
        '
        'txtPopustOpis
        '
        Me.txtPopustOpis.EnterMoveNextControl = True
        Me.txtPopustOpis.Location = New System.Drawing.Point(108, 222)
        Me.txtPopustOpis.MenuManager = Me.BarManager1
        Me.txtPopustOpis.Name = "txtPopustOpis"
        Me.txtPopustOpis.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopustOpis.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopustOpis.Properties.ReadOnly = True
        Me.txtPopustOpis.Size = New System.Drawing.Size(292, 20)
        Me.txtPopustOpis.StyleController = Me.LayoutStavki
        Me.txtPopustOpis.TabIndex = 23
        Me.txtPopustOpis.TabStop = False
        '
        'txtPopustRacunica
        '
        Me.txtPopustRacunica.EnterMoveNextControl = True
        Me.txtPopustRacunica.Location = New System.Drawing.Point(108, 198)
        Me.txtPopustRacunica.MenuManager = Me.BarManager1
        Me.txtPopustRacunica.Name = "txtPopustRacunica"
        Me.txtPopustRacunica.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPopustRacunica.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPopustRacunica.Properties.ReadOnly = True
        Me.txtPopustRacunica.Size = New System.Drawing.Size(292, 20)
        Me.txtPopustRacunica.StyleController = Me.LayoutStavki
        Me.txtPopustRacunica.TabIndex = 22
        Me.txtPopustRacunica.TabStop = False
        '
        'btnPopustOpis
        '
        Me.btnPopustOpis.Location = New System.Drawing.Point(224, 172)
        Me.btnPopustOpis.Name = "btnPopustOpis"
        Me.btnPopustOpis.Size = New System.Drawing.Size(42, 22)
        Me.btnPopustOpis.StyleController = Me.LayoutStavki
        Me.btnPopustOpis.TabIndex = 21
        Me.btnPopustOpis.TabStop = False
        Me.btnPopustOpis.Text = "..."
        '
        'ceIznos
        '
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(224, 246)
        Me.ceIznos.MenuManager = Me.BarManager1
        Me.ceIznos.Name = "ceIznos"
        Me.ceIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.Mask.EditMask = "n2"
        Me.ceIznos.Properties.Precision = 2
        Me.ceIznos.Properties.ReadOnly = True
        Me.ceIznos.Size = New System.Drawing.Size(176, 20)
        Me.ceIznos.StyleController = Me.LayoutStavki
        Me.ceIznos.TabIndex = 19
        Me.ceIznos.TabStop = False
        '
        'cePopust
        '
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(270, 172)
        Me.cePopust.MenuManager = Me.BarManager1
        Me.cePopust.Name = "cePopust"
        Me.cePopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.EditFormat.FormatString = "n2"
        Me.cePopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.Mask.EditMask = "n2"
        Me.cePopust.Properties.Precision = 2
        Me.cePopust.Size = New System.Drawing.Size(130, 20)
        Me.cePopust.StyleController = Me.LayoutStavki
        Me.cePopust.TabIndex = 7
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(108, 172)
        Me.cePopustPos.MenuManager = Me.BarManager1
        Me.cePopustPos.Name = "cePopustPos"
        Me.cePopustPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopustPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopustPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopustPos.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopustPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.EditFormat.FormatString = "n2"
        Me.cePopustPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopustPos.Properties.Mask.EditMask = "n2"
        Me.cePopustPos.Properties.Precision = 2
        Me.cePopustPos.Size = New System.Drawing.Size(112, 20)
        Me.cePopustPos.StyleController = Me.LayoutStavki
        Me.cePopustPos.TabIndex = 6
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(108, 148)
        Me.ceMPC.MenuManager = Me.BarManager1
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceMPC.Properties.Precision = 2
        Me.ceMPC.Size = New System.Drawing.Size(112, 20)
        Me.ceMPC.StyleController = Me.LayoutStavki
        Me.ceMPC.TabIndex = 5
        '
        'txtPorez
        '
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(227, 124)
        Me.txtPorez.MenuManager = Me.BarManager1
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.EditFormat.FormatString = "n2"
        Me.txtPorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.Mask.EditMask = "n2"
        Me.txtPorez.Properties.ReadOnly = True
        Me.txtPorez.Size = New System.Drawing.Size(173, 20)
        Me.txtPorez.StyleController = Me.LayoutStavki
        Me.txtPorez.TabIndex = 15
        Me.txtPorez.TabStop = False
        '
        'txtPorezPos
        '
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(170, 124)
        Me.txtPorezPos.MenuManager = Me.BarManager1
        Me.txtPorezPos.MinimumSize = New System.Drawing.Size(30, 0)
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPorezPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.EditFormat.FormatString = "n2"
        Me.txtPorezPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.Mask.EditMask = "n2"
        Me.txtPorezPos.Properties.ReadOnly = True
        Me.txtPorezPos.Size = New System.Drawing.Size(53, 20)
        Me.txtPorezPos.StyleController = Me.LayoutStavki
        Me.txtPorezPos.TabIndex = 14
        Me.txtPorezPos.TabStop = False
        '
        'GCUkupno
        '
        Me.GCUkupno.Controls.Add(Me.lbnMinMarza)
        Me.GCUkupno.Controls.Add(Me.lblMPCCijen)
        Me.GCUkupno.Controls.Add(Me.lblVPCCijen)
        Me.GCUkupno.Controls.Add(Me.lblUkupnoFakturaBez)
        Me.GCUkupno.Controls.Add(Me.lblUkupnoFaktura)
        Me.GCUkupno.Location = New System.Drawing.Point(1059, 4)
        Me.GCUkupno.Name = "GCUkupno"
        Me.GCUkupno.Size = New System.Drawing.Size(129, 180)
        Me.GCUkupno.TabIndex = 11
        Me.GCUkupno.Text = "GCUkupno"
        '
        'lbnMinMarza
        '
        Me.lbnMinMarza.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbnMinMarza.Appearance.Options.UseTextOptions = True
        Me.lbnMinMarza.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbnMinMarza.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnMinMarza.Location = New System.Drawing.Point(5, 121)
        Me.lbnMinMarza.Name = "lbnMinMarza"
        Me.lbnMinMarza.Size = New System.Drawing.Size(119, 13)
        Me.lbnMinMarza.TabIndex = 4
        Me.lbnMinMarza.Text = "lbnMinMarza"
        '
        'lblMPCCijen
        '
        Me.lblMPCCijen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMPCCijen.Appearance.Options.UseTextOptions = True
        Me.lblMPCCijen.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMPCCijen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMPCCijen.Location = New System.Drawing.Point(5, 157)
        Me.lblMPCCijen.Name = "lblMPCCijen"
        Me.lblMPCCijen.Size = New System.Drawing.Size(119, 13)
        Me.lblMPCCijen.TabIndex = 3
        Me.lblMPCCijen.Text = "lblMPCCijen"
        '
        'lblVPCCijen
        '
        Me.lblVPCCijen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVPCCijen.Appearance.Options.UseTextOptions = True
        Me.lblVPCCijen.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVPCCijen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVPCCijen.Location = New System.Drawing.Point(5, 137)
        Me.lblVPCCijen.Name = "lblVPCCijen"
        Me.lblVPCCijen.Size = New System.Drawing.Size(119, 13)
        Me.lblVPCCijen.TabIndex = 2
        Me.lblVPCCijen.Text = "lblVPCCijen"
        '
        'lblUkupnoFakturaBez
        '
        Me.lblUkupnoFakturaBez.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUkupnoFakturaBez.Appearance.BackColor = System.Drawing.SystemColors.Highlight
        Me.lblUkupnoFakturaBez.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkupnoFakturaBez.Appearance.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblUkupnoFakturaBez.Appearance.Options.UseBackColor = True
        Me.lblUkupnoFakturaBez.Appearance.Options.UseFont = True
        Me.lblUkupnoFakturaBez.Appearance.Options.UseForeColor = True
        Me.lblUkupnoFakturaBez.Appearance.Options.UseTextOptions = True
        Me.lblUkupnoFakturaBez.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUkupnoFakturaBez.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUkupnoFakturaBez.Location = New System.Drawing.Point(5, 27)
        Me.lblUkupnoFakturaBez.Name = "lblUkupnoFakturaBez"
        Me.lblUkupnoFakturaBez.Padding = New System.Windows.Forms.Padding(2, 2, 4, 2)
        Me.lblUkupnoFakturaBez.Size = New System.Drawing.Size(119, 42)
        Me.lblUkupnoFakturaBez.TabIndex = 1
        Me.lblUkupnoFakturaBez.Text = "0,00"
        '
        'lblUkupnoFaktura
        '
        Me.lblUkupnoFaktura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUkupnoFaktura.Appearance.BackColor = System.Drawing.SystemColors.Highlight
        Me.lblUkupnoFaktura.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkupnoFaktura.Appearance.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblUkupnoFaktura.Appearance.Options.UseBackColor = True
        Me.lblUkupnoFaktura.Appearance.Options.UseFont = True
        Me.lblUkupnoFaktura.Appearance.Options.UseForeColor = True
        Me.lblUkupnoFaktura.Appearance.Options.UseTextOptions = True
        Me.lblUkupnoFaktura.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUkupnoFaktura.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUkupnoFaktura.Location = New System.Drawing.Point(5, 75)
        Me.lblUkupnoFaktura.Name = "lblUkupnoFaktura"
        Me.lblUkupnoFaktura.Padding = New System.Windows.Forms.Padding(2, 2, 4, 2)
        Me.lblUkupnoFaktura.Size = New System.Drawing.Size(119, 42)
        Me.lblUkupnoFaktura.TabIndex = 0
        Me.lblUkupnoFaktura.Text = "0,00"
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(108, 100)
        Me.ceVPC.MenuManager = Me.BarManager1
        Me.ceVPC.Name = "ceVPC"
        Me.ceVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPC.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceVPC.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceVPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.EditFormat.FormatString = "n2"
        Me.ceVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceVPC.Properties.Precision = 2
        Me.ceVPC.Size = New System.Drawing.Size(112, 20)
        Me.ceVPC.StyleController = Me.LayoutStavki
        Me.ceVPC.TabIndex = 4
        '
        'ceMarza
        '
        Me.ceMarza.EnterMoveNextControl = True
        Me.ceMarza.Location = New System.Drawing.Point(302, 76)
        Me.ceMarza.MenuManager = Me.BarManager1
        Me.ceMarza.Name = "ceMarza"
        Me.ceMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.EditFormat.FormatString = "n2"
        Me.ceMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.Mask.EditMask = "n2"
        Me.ceMarza.Size = New System.Drawing.Size(98, 20)
        Me.ceMarza.StyleController = Me.LayoutStavki
        Me.ceMarza.TabIndex = 3
        '
        'ceMarzaPos
        '
        Me.ceMarzaPos.EnterMoveNextControl = True
        Me.ceMarzaPos.Location = New System.Drawing.Point(108, 76)
        Me.ceMarzaPos.MenuManager = Me.BarManager1
        Me.ceMarzaPos.Name = "ceMarzaPos"
        Me.ceMarzaPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPos.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPos.Properties.Mask.EditMask = "n2"
        Me.ceMarzaPos.Size = New System.Drawing.Size(85, 20)
        Me.ceMarzaPos.StyleController = Me.LayoutStavki
        Me.ceMarzaPos.TabIndex = 2
        '
        'ceNC
        '
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(108, 52)
        Me.ceNC.MenuManager = Me.BarManager1
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.EditMask = "n2"
        Me.ceNC.Properties.Precision = 2
        Me.ceNC.Properties.ReadOnly = True
        Me.ceNC.Size = New System.Drawing.Size(292, 20)
        Me.ceNC.StyleController = Me.LayoutStavki
        Me.ceNC.TabIndex = 7
        Me.ceNC.TabStop = False
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(108, 28)
        Me.ceKolicina.MenuManager = Me.BarManager1
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(268, 20)
        Me.ceKolicina.StyleController = Me.LayoutStavki
        Me.ceKolicina.TabIndex = 1
        '
        'txtSifra
        '
        Me.txtSifra.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(108, 4)
        Me.txtSifra.MenuManager = Me.BarManager1
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSifra.Properties.Appearance.Options.UseFont = True
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 31
        Me.txtSifra.Size = New System.Drawing.Size(292, 20)
        Me.txtSifra.StyleController = Me.LayoutStavki
        Me.txtSifra.TabIndex = 0
        '
        'GCSkladista
        '
        Me.GCSkladista.Location = New System.Drawing.Point(421, 233)
        Me.GCSkladista.MainView = Me.GVSkladista
        Me.GCSkladista.MenuManager = Me.BarManager1
        Me.GCSkladista.Name = "GCSkladista"
        Me.GCSkladista.Size = New System.Drawing.Size(763, 198)
        Me.GCSkladista.TabIndex = 8
        Me.GCSkladista.TabStop = False
        Me.GCSkladista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVSkladista})
        '
        'GVSkladista
        '
        Me.GVSkladista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colStanje, Me.colUlazi, Me.colPREDRACUNI, Me.colIZLAZI, Me.colRASPOLOZIVO, Me.colPREUZETO})
        Me.GVSkladista.GridControl = Me.GCSkladista
        Me.GVSkladista.Name = "GVSkladista"
        Me.GVSkladista.OptionsBehavior.ReadOnly = True
        Me.GVSkladista.OptionsFilter.AllowFilterEditor = False
        Me.GVSkladista.OptionsNavigation.UseTabKey = False
        Me.GVSkladista.OptionsView.ShowGroupPanel = False
        Me.GVSkladista.OptionsView.ShowIndicator = False
        '
        'colSKLADISTE
        '
        Me.colSKLADISTE.Caption = "SKLADISTE"
        Me.colSKLADISTE.FieldName = "RMZ_SKLADISTE"
        Me.colSKLADISTE.Name = "colSKLADISTE"
        Me.colSKLADISTE.OptionsColumn.AllowEdit = False
        Me.colSKLADISTE.OptionsColumn.AllowFocus = False
        Me.colSKLADISTE.OptionsColumn.AllowMove = False
        Me.colSKLADISTE.OptionsColumn.AllowSize = False
        Me.colSKLADISTE.Visible = True
        Me.colSKLADISTE.VisibleIndex = 0
        '
        'colStanje
        '
        Me.colStanje.AppearanceHeader.Options.UseTextOptions = True
        Me.colStanje.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colStanje.Caption = "Stanje"
        Me.colStanje.DisplayFormat.FormatString = "n2"
        Me.colStanje.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colStanje.FieldName = "STANJE"
        Me.colStanje.Name = "colStanje"
        Me.colStanje.OptionsColumn.AllowEdit = False
        Me.colStanje.OptionsColumn.AllowFocus = False
        Me.colStanje.OptionsColumn.AllowMove = False
        Me.colStanje.OptionsColumn.AllowSize = False
        Me.colStanje.Visible = True
        Me.colStanje.VisibleIndex = 1
        '
        'colUlazi
        '
        Me.colUlazi.AppearanceHeader.Options.UseTextOptions = True
        Me.colUlazi.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUlazi.Caption = "Ulazi"
        Me.colUlazi.DisplayFormat.FormatString = "n2"
        Me.colUlazi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colUlazi.FieldName = "ULAZI"
        Me.colUlazi.Name = "colUlazi"
        Me.colUlazi.OptionsColumn.AllowEdit = False
        Me.colUlazi.OptionsColumn.AllowFocus = False
        Me.colUlazi.OptionsColumn.AllowMove = False
        Me.colUlazi.OptionsColumn.AllowSize = False
        Me.colUlazi.Visible = True
        Me.colUlazi.VisibleIndex = 2
        '
        'colPREDRACUNI
        '
        Me.colPREDRACUNI.AppearanceHeader.Options.UseTextOptions = True
        Me.colPREDRACUNI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPREDRACUNI.Caption = "PREDRACUNI"
        Me.colPREDRACUNI.DisplayFormat.FormatString = "n2"
        Me.colPREDRACUNI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPREDRACUNI.FieldName = "PREDRACUNI"
        Me.colPREDRACUNI.Name = "colPREDRACUNI"
        Me.colPREDRACUNI.OptionsColumn.AllowEdit = False
        Me.colPREDRACUNI.OptionsColumn.AllowFocus = False
        Me.colPREDRACUNI.OptionsColumn.AllowMove = False
        Me.colPREDRACUNI.OptionsColumn.AllowSize = False
        Me.colPREDRACUNI.Visible = True
        Me.colPREDRACUNI.VisibleIndex = 3
        '
        'colIZLAZI
        '
        Me.colIZLAZI.AppearanceHeader.Options.UseTextOptions = True
        Me.colIZLAZI.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colIZLAZI.Caption = "IZLAZI"
        Me.colIZLAZI.DisplayFormat.FormatString = "n2"
        Me.colIZLAZI.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colIZLAZI.FieldName = "IZLAZI"
        Me.colIZLAZI.Name = "colIZLAZI"
        Me.colIZLAZI.OptionsColumn.AllowEdit = False
        Me.colIZLAZI.OptionsColumn.AllowFocus = False
        Me.colIZLAZI.OptionsColumn.AllowMove = False
        Me.colIZLAZI.OptionsColumn.AllowSize = False
        Me.colIZLAZI.Visible = True
        Me.colIZLAZI.VisibleIndex = 4
        '
        'colRASPOLOZIVO
        '
        Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
        Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colRASPOLOZIVO.Caption = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
        Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
        Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
        Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowMove = False
        Me.colRASPOLOZIVO.OptionsColumn.AllowSize = False
        Me.colRASPOLOZIVO.Visible = True
        Me.colRASPOLOZIVO.VisibleIndex = 5
        '
        'colPREUZETO
        '
        Me.colPREUZETO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPREUZETO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPREUZETO.Caption = "PREUZETO"
        Me.colPREUZETO.DisplayFormat.FormatString = "n2"
        Me.colPREUZETO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPREUZETO.FieldName = "PREUZETO"
        Me.colPREUZETO.Name = "colPREUZETO"
        Me.colPREUZETO.OptionsColumn.AllowEdit = False
        Me.colPREUZETO.OptionsColumn.AllowFocus = False
        Me.colPREUZETO.OptionsColumn.AllowMove = False
        Me.colPREUZETO.OptionsColumn.AllowSize = False
        Me.colPREUZETO.Visible = True
        Me.colPREUZETO.VisibleIndex = 6
        '
        'lblPOSUdioZavoda
        '
        Me.lblPOSUdioZavoda.Control = Me.cePOSUdioZavoda
        Me.lblPOSUdioZavoda.CustomizationFormText = "lblPOSUdioZavoda"
        Me.lblPOSUdioZavoda.Location = New System.Drawing.Point(0, 290)
        Me.lblPOSUdioZavoda.Name = "lblPOSUdioZavoda"
        Me.lblPOSUdioZavoda.Size = New System.Drawing.Size(400, 24)
        Me.lblPOSUdioZavoda.TextSize = New System.Drawing.Size(50, 20)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSifra, Me.lblKolicina, Me.lblNC, Me.lblMarza, Me.lblMarzaIznos, Me.lblVPC, Me.lblUkupno, Me.lblPorez2, Me.lblPorez3, Me.lblMPC, Me.lblPopustPos, Me.lblPopustIznos, Me.btnPopustOpisLabla, Me.lblPopustRacunica, Me.lblPopustOpis, Me.lblSerijskiBrojevi, Me.lblGarancija, Me.lblDodatniOpis, Me.lblRokTrajanja, Me.lblRokIsporuke, Me.chkKolicinalbl, Me.lblSkladPredracuni1, Me.lblSkladKonto1, Me.lblSkladStanje1, Me.lblSkladUlazi1, Me.lblSkladPreuzeto1, Me.lblSkladIzlazi1, Me.lblSkladRaspolozivo1, Me.lblVPCPopust, Me.lblMPCPopust, Me.lblIznosBez, Me.lblTarifa, Me.lblIznos, Me.TabbedControlGroup1, Me.GCZadnjaFakturaKontrola, Me.EmptySpaceItem1, Me.ZadnjaDonjaEmptyLinija, Me.lblMarzaPosPopust})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1192, 437)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblSifra
        '
        Me.lblSifra.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSifra.AppearanceItemCaption.Options.UseFont = True
        Me.lblSifra.Control = Me.txtSifra
        Me.lblSifra.CustomizationFormText = "LayoutControlItem2"
        Me.lblSifra.Location = New System.Drawing.Point(0, 0)
        Me.lblSifra.MaxSize = New System.Drawing.Size(400, 40)
        Me.lblSifra.MinSize = New System.Drawing.Size(329, 24)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(400, 24)
        Me.lblSifra.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblSifra.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblKolicina
        '
        Me.lblKolicina.Control = Me.ceKolicina
        Me.lblKolicina.CustomizationFormText = "lblKolicina"
        Me.lblKolicina.Location = New System.Drawing.Point(0, 24)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(376, 24)
        Me.lblKolicina.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblNC
        '
        Me.lblNC.Control = Me.ceNC
        Me.lblNC.CustomizationFormText = "LayoutControlItem3"
        Me.lblNC.Location = New System.Drawing.Point(0, 48)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(400, 24)
        Me.lblNC.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblMarza
        '
        Me.lblMarza.Control = Me.ceMarzaPos
        Me.lblMarza.CustomizationFormText = "lblMarza"
        Me.lblMarza.Location = New System.Drawing.Point(0, 72)
        Me.lblMarza.MaxSize = New System.Drawing.Size(0, 40)
        Me.lblMarza.MinSize = New System.Drawing.Size(171, 24)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(193, 24)
        Me.lblMarza.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblMarza.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblMarzaIznos
        '
        Me.lblMarzaIznos.Control = Me.ceMarza
        Me.lblMarzaIznos.CustomizationFormText = "lblMarzaIznos"
        Me.lblMarzaIznos.Location = New System.Drawing.Point(298, 72)
        Me.lblMarzaIznos.Name = "lblMarzaIznos"
        Me.lblMarzaIznos.Size = New System.Drawing.Size(102, 24)
        Me.lblMarzaIznos.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMarzaIznos.TextVisible = False
        '
        'lblVPC
        '
        Me.lblVPC.Control = Me.ceVPC
        Me.lblVPC.CustomizationFormText = "lblCijenaBezPDVa"
        Me.lblVPC.Location = New System.Drawing.Point(0, 96)
        Me.lblVPC.MaxSize = New System.Drawing.Size(0, 40)
        Me.lblVPC.MinSize = New System.Drawing.Size(220, 24)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(220, 24)
        Me.lblVPC.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblVPC.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblUkupno
        '
        Me.lblUkupno.Control = Me.GCUkupno
    End Sub

End Class
