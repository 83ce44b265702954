Partial Class FUFaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FUFaktureForm))
        Me.txtDpoDani.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDpoDani.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.EditFormat.FormatString = "n0"
        Me.txtDpoDani.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDpoDani.Properties.MaxLength = 4
        Me.txtDpoDani.Size = New System.Drawing.Size(53, 20)
        Me.txtDpoDani.TabIndex = 14
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(16, 96)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 13
        Me.lblDPO.Text = "lblDPO"
        '
        'lblVrstaFakture
        '
        Me.lblVrstaFakture.Location = New System.Drawing.Point(16, 148)
        Me.lblVrstaFakture.Name = "lblVrstaFakture"
        Me.lblVrstaFakture.Size = New System.Drawing.Size(72, 13)
        Me.lblVrstaFakture.TabIndex = 18
        Me.lblVrstaFakture.Text = "lblVrstaFakture"
        '
        'lbnKontoPar
        '
        Me.lbnKontoPar.Location = New System.Drawing.Point(498, 44)
        Me.lbnKontoPar.Name = "lbnKontoPar"
        Me.lbnKontoPar.Size = New System.Drawing.Size(58, 13)
        Me.lbnKontoPar.TabIndex = 9
        Me.lbnKontoPar.Text = "lbnKontoPar"
        '
        'txtKontoPar
        '
        Me.txtKontoPar.EnterMoveNextControl = True
        Me.txtKontoPar.Location = New System.Drawing.Point(379, 41)
        Me.txtKontoPar.MenuManager = Me.BarManager1
        Me.txtKontoPar.Name = "txtKontoPar"
        Me.txtKontoPar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPar.Properties.MaxLength = 10
        Me.txtKontoPar.Size = New System.Drawing.Size(100, 20)
        Me.txtKontoPar.TabIndex = 8
        '
        'lblKontoPar
        '
        Me.lblKontoPar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPar.Appearance.Options.UseFont = True
        Me.lblKontoPar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoPar.Location = New System.Drawing.Point(307, 44)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Size = New System.Drawing.Size(54, 13)
        Me.lblKontoPar.TabIndex = 7
        Me.lblKontoPar.Text = "lblKontoPar"
        '
        'lbnKupac
        '
        Me.lbnKupac.Location = New System.Drawing.Point(498, 18)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 6
        Me.lbnKupac.Text = "lbnKupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(379, 15)
        Me.txtKupac.MenuManager = Me.BarManager1
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKupac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Properties.MaxLength = 13
        Me.txtKupac.Size = New System.Drawing.Size(100, 20)
        Me.txtKupac.TabIndex = 5
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKupac.Location = New System.Drawing.Point(307, 18)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 4
        Me.lblKupac.Text = "lblKupac"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(134, 41)
        Me.deDatum.MenuManager = Me.BarManager1
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 16, 45, 6, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(16, 44)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(134, 15)
        Me.txtBroj.MenuManager = Me.BarManager1
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(16, 18)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(824, 71)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit2.TabIndex = 57
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(824, 3)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        '
        'lblPoslovnePolitike
        '
        Me.lblPoslovnePolitike.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPoslovnePolitike.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblPoslovnePolitike.Appearance.Options.UseForeColor = True
        Me.lblPoslovnePolitike.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPoslovnePolitike.Location = New System.Drawing.Point(16, 381)
        Me.lblPoslovnePolitike.Name = "lblPoslovnePolitike"
        Me.lblPoslovnePolitike.Size = New System.Drawing.Size(770, 22)
        Me.lblPoslovnePolitike.TabIndex = 50
        Me.lblPoslovnePolitike.Text = "lblPoslovnePolitike"
        '
        'lblUpozorenje
        '
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUpozorenje.Location = New System.Drawing.Point(16, 350)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(769, 22)
        Me.lblUpozorenje.TabIndex = 49
        Me.lblUpozorenje.Text = "lblUpozorenje"
        '
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(785, 485)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 30
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(676, 485)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 29
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Controls.Add(Me.LayoutStavki)
        Me.pnlSta.Controls.Add(Me.lbnSifra)
        Me.pnlSta.Controls.Add(Me.GCSta2)
        Me.pnlSta.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.Location = New System.Drawing.Point(10, 540)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(896, 608)
        Me.pnlSta.TabIndex = 19
        Me.pnlSta.Visible = False
        '
        'LayoutStavki
        '
        Me.LayoutStavki.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavki.Controls.Add(Me.LookUpTarifa)
        Me.LayoutStavki.Controls.Add(Me.ceIznosBez)
        Me.LayoutStavki.Controls.Add(Me.ceMPCPopust)
        Me.LayoutStavki.Controls.Add(Me.ceVPCPopust)
        Me.LayoutStavki.Controls.Add(Me.txtDodatniOpis)
        Me.LayoutStavki.Controls.Add(Me.ceIznos)
        Me.LayoutStavki.Controls.Add(Me.cePopust)
        Me.LayoutStavki.Controls.Add(Me.cePopustPos)
        Me.LayoutStavki.Controls.Add(Me.ceMPC)
        Me.LayoutStavki.Controls.Add(Me.txtPorez)
        Me.LayoutStavki.Controls.Add(Me.txtPorezPos)
        Me.LayoutStavki.Controls.Add(Me.GCZadnjaFaktura)
        Me.LayoutStavki.Controls.Add(Me.GCUkupno)
        Me.LayoutStavki.Controls.Add(Me.ceVPC)
        Me.LayoutStavki.Controls.Add(Me.ceKolicina)
        Me.LayoutStavki.Controls.Add(Me.txtSifra)
        Me.LayoutStavki.Location = New System.Drawing.Point(8, 132)
        Me.LayoutStavki.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutStavki.Name = "LayoutStavki"
        Me.LayoutStavki.Root = Me.LayoutControlGroup1
        Me.LayoutStavki.Size = New System.Drawing.Size(886, 430)
        Me.LayoutStavki.TabIndex = 58
        Me.LayoutStavki.Text = "LayoutControl1"
        '
        'LookUpTarifa
        '
        Me.LookUpTarifa.EnterMoveNextControl = True
        Me.LookUpTarifa.Location = New System.Drawing.Point(100, 78)
        Me.LookUpTarifa.MenuManager = Me.BarManager1
        Me.LookUpTarifa.Name = "LookUpTarifa"
        Me.LookUpTarifa.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpTarifa.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpTarifa.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpTarifa.Properties.DropDownRows = 4
        Me.LookUpTarifa.Properties.NullText = ""
        Me.LookUpTarifa.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpTarifa.Properties.ShowFooter = False
        Me.LookUpTarifa.Properties.ShowHeader = False
        Me.LookUpTarifa.Size = New System.Drawing.Size(55, 20)
        Me.LookUpTarifa.StyleController = Me.LayoutStavki
        Me.LookUpTarifa.TabIndex = 43
        '
        'ceIznosBez
        '
        Me.ceIznosBez.Enabled = False
        Me.ceIznosBez.EnterMoveNextControl = True
        Me.ceIznosBez.Location = New System.Drawing.Point(219, 150)
        Me.ceIznosBez.MenuManager = Me.BarManager1
        Me.ceIznosBez.Name = "ceIznosBez"
        Me.ceIznosBez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosBez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznosBez.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceIznosBez.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceIznosBez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznosBez.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznosBez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosBez.Properties.EditFormat.FormatString = "n2"
        Me.ceIznosBez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznosBez.Properties.Mask.EditMask = "n2"
        Me.ceIznosBez.Properties.Precision = 2
        Me.ceIznosBez.Properties.ReadOnly = True
        Me.ceIznosBez.Size = New System.Drawing.Size(112, 20)
        Me.ceIznosBez.StyleController = Me.LayoutStavki
        Me.ceIznosBez.TabIndex = 42
        '
        'ceMPCPopust
        '
        Me.ceMPCPopust.Enabled = False
        Me.ceMPCPopust.EnterMoveNextControl = True
        Me.ceMPCPopust.Location = New System.Drawing.Point(219, 102)
        Me.ceMPCPopust.MenuManager = Me.BarManager1
        Me.ceMPCPopust.Name = "ceMPCPopust"
        Me.ceMPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCPopust.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceMPCPopust.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceMPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceMPCPopust.Properties.Precision = 2
        Me.ceMPCPopust.Properties.ReadOnly = True
        Me.ceMPCPopust.Size = New System.Drawing.Size(112, 20)
        Me.ceMPCPopust.StyleController = Me.LayoutStavki
        Me.ceMPCPopust.TabIndex = 41
        '
        'ceVPCPopust
        '
        Me.ceVPCPopust.Enabled = False
        Me.ceVPCPopust.EnterMoveNextControl = True
        Me.ceVPCPopust.Location = New System.Drawing.Point(219, 54)
        Me.ceVPCPopust.MenuManager = Me.BarManager1
        Me.ceVPCPopust.Name = "ceVPCPopust"
        Me.ceVPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCPopust.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceVPCPopust.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceVPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceVPCPopust.Properties.Precision = 2
        Me.ceVPCPopust.Properties.ReadOnly = True
        Me.ceVPCPopust.Size = New System.Drawing.Size(112, 20)
        Me.ceVPCPopust.StyleController = Me.LayoutStavki
        Me.ceVPCPopust.TabIndex = 40
        '
        'txtDodatniOpis
        '
        Me.txtDodatniOpis.EnterMoveNextControl = True
        Me.txtDodatniOpis.Location = New System.Drawing.Point(100, 174)
        Me.txtDodatniOpis.MenuManager = Me.BarManager1
        Me.txtDodatniOpis.Name = "txtDodatniOpis"
        Me.txtDodatniOpis.Size = New System.Drawing.Size(231, 212)
        Me.txtDodatniOpis.StyleController = Me.LayoutStavki
        Me.txtDodatniOpis.TabIndex = 26
        '
        'ceIznos
        '
        Me.ceIznos.Enabled = False
        Me.ceIznos.EnterMoveNextControl = True
        Me.ceIznos.Location = New System.Drawing.Point(100, 150)
        Me.ceIznos.MenuManager = Me.BarManager1
        Me.ceIznos.Name = "ceIznos"
        Me.ceIznos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceIznos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.ceIznos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.ceIznos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceIznos.Properties.DisplayFormat.FormatString = "n2"
        Me.ceIznos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.EditFormat.FormatString = "n2"
        Me.ceIznos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceIznos.Properties.Mask.EditMask = "n2"
        Me.ceIznos.Properties.Precision = 2
        Me.ceIznos.Properties.ReadOnly = True
        Me.ceIznos.Size = New System.Drawing.Size(115, 20)
        Me.ceIznos.StyleController = Me.LayoutStavki
        Me.ceIznos.TabIndex = 19
        Me.ceIznos.TabStop = False
        '
        'cePopust
        '
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(219, 126)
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
        Me.cePopust.Size = New System.Drawing.Size(112, 20)
        Me.cePopust.StyleController = Me.LayoutStavki
        Me.cePopust.TabIndex = 18
        '
        'cePopustPos
        '
        Me.cePopustPos.EnterMoveNextControl = True
        Me.cePopustPos.Location = New System.Drawing.Point(100, 126)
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
        Me.cePopustPos.Size = New System.Drawing.Size(115, 20)
        Me.cePopustPos.StyleController = Me.LayoutStavki
        Me.cePopustPos.TabIndex = 17
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(100, 102)
        Me.ceMPC.MenuManager = Me.BarManager1
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.EditMask = "n2"
        Me.ceMPC.Properties.Precision = 2
        Me.ceMPC.Size = New System.Drawing.Size(115, 20)
        Me.ceMPC.StyleController = Me.LayoutStavki
        Me.ceMPC.TabIndex = 16
        '
        'txtPorez
        '
        Me.txtPorez.Enabled = False
        Me.txtPorez.EnterMoveNextControl = True
        Me.txtPorez.Location = New System.Drawing.Point(219, 78)
        Me.txtPorez.MenuManager = Me.BarManager1
        Me.txtPorez.Name = "txtPorez"
        Me.txtPorez.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorez.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorez.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorez.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPorez.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorez.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPorez.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.EditFormat.FormatString = "n2"
        Me.txtPorez.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorez.Properties.Mask.EditMask = "n2"
        Me.txtPorez.Properties.ReadOnly = True
        Me.txtPorez.Size = New System.Drawing.Size(112, 20)
        Me.txtPorez.StyleController = Me.LayoutStavki
        Me.txtPorez.TabIndex = 15
        Me.txtPorez.TabStop = False
        '
        'txtPorezPos
        '
        Me.txtPorezPos.Enabled = False
        Me.txtPorezPos.EnterMoveNextControl = True
        Me.txtPorezPos.Location = New System.Drawing.Point(159, 78)
        Me.txtPorezPos.MenuManager = Me.BarManager1
        Me.txtPorezPos.Name = "txtPorezPos"
        Me.txtPorezPos.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorezPos.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPorezPos.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtPorezPos.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPorezPos.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPorezPos.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPorezPos.Properties.DisplayFormat.FormatString = "n2"
        Me.txtPorezPos.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.EditFormat.FormatString = "n2"
        Me.txtPorezPos.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPorezPos.Properties.Mask.EditMask = "n2"
        Me.txtPorezPos.Properties.ReadOnly = True
        Me.txtPorezPos.Size = New System.Drawing.Size(56, 20)
        Me.txtPorezPos.StyleController = Me.LayoutStavki
        Me.txtPorezPos.TabIndex = 14
        Me.txtPorezPos.TabStop = False
        '
        'GCZadnjaFaktura
        '
        Me.GCZadnjaFaktura.Controls.Add(Me.lblInfoFaktura)
        Me.GCZadnjaFaktura.Location = New System.Drawing.Point(575, 6)
        Me.GCZadnjaFaktura.Name = "GCZadnjaFaktura"
        Me.GCZadnjaFaktura.Size = New System.Drawing.Size(301, 160)
        Me.GCZadnjaFaktura.TabIndex = 12
        Me.GCZadnjaFaktura.Text = "GCZadnjaFaktura"
        '
        'lblInfoFaktura
        '
        Me.lblInfoFaktura.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfoFaktura.Appearance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblInfoFaktura.Appearance.Options.UseFont = True
        Me.lblInfoFaktura.Appearance.Options.UseTextOptions = True
        Me.lblInfoFaktura.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblInfoFaktura.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblInfoFaktura.Location = New System.Drawing.Point(5, 27)
        Me.lblInfoFaktura.Name = "lblInfoFaktura"
        Me.lblInfoFaktura.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblInfoFaktura.Size = New System.Drawing.Size(291, 128)
        Me.lblInfoFaktura.TabIndex = 1
        Me.lblInfoFaktura.Text = "faktura"
        '
        'GCUkupno
        '
        Me.GCUkupno.Controls.Add(Me.lblUkupnoFaktura)
        Me.GCUkupno.Location = New System.Drawing.Point(389, 6)
        Me.GCUkupno.Name = "GCUkupno"
        Me.GCUkupno.Size = New System.Drawing.Size(182, 160)
        Me.GCUkupno.TabIndex = 11
        Me.GCUkupno.Text = "GCUkupno"
        '
        'lblUkupnoFaktura
        '
        Me.lblUkupnoFaktura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUkupnoFaktura.Appearance.BackColor = System.Drawing.SystemColors.Highlight
        Me.lblUkupnoFaktura.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkupnoFaktura.Appearance.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblUkupnoFaktura.Appearance.Options.UseBackColor = True
        Me.lblUkupnoFaktura.Appearance.Options.UseFont = True
        Me.lblUkupnoFaktura.Appearance.Options.UseForeColor = True
        Me.lblUkupnoFaktura.Appearance.Options.UseTextOptions = True
        Me.lblUkupnoFaktura.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUkupnoFaktura.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUkupnoFaktura.Location = New System.Drawing.Point(5, 27)
        Me.lblUkupnoFaktura.Name = "lblUkupnoFaktura"
        Me.lblUkupnoFaktura.Padding = New System.Windows.Forms.Padding(2, 2, 4, 2)
        Me.lblUkupnoFaktura.Size = New System.Drawing.Size(172, 47)
        Me.lblUkupnoFaktura.TabIndex = 0
        Me.lblUkupnoFaktura.Text = "0,00"
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(100, 54)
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
        Me.ceVPC.Properties.Mask.EditMask = "n2"
        Me.ceVPC.Properties.Precision = 2
        Me.ceVPC.Size = New System.Drawing.Size(115, 20)
        Me.ceVPC.StyleController = Me.LayoutStavki
        Me.ceVPC.TabIndex = 10
        '
        'ceKolicina
        '
        Me.ceKolicina.EnterMoveNextControl = True
        Me.ceKolicina.Location = New System.Drawing.Point(100, 30)
        Me.ceKolicina.MenuManager = Me.BarManager1
        Me.ceKolicina.Name = "ceKolicina"
        Me.ceKolicina.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKolicina.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKolicina.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceKolicina.Properties.DisplayFormat.FormatString = "n2"
        Me.ceKolicina.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.EditFormat.FormatString = "n2"
        Me.ceKolicina.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceKolicina.Properties.Mask.EditMask = "n2"
        Me.ceKolicina.Properties.Precision = 2
        Me.ceKolicina.Size = New System.Drawing.Size(231, 20)
        Me.ceKolicina.StyleController = Me.LayoutStavki
        Me.ceKolicina.TabIndex = 6
        '
        'txtSifra
        '
        Me.txtSifra.EnterMoveNextControl = True
        Me.txtSifra.Location = New System.Drawing.Point(100, 6)
        Me.txtSifra.MenuManager = Me.BarManager1
        Me.txtSifra.Name = "txtSifra"
        Me.txtSifra.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtSifra.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSifra.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSifra.Properties.MaxLength = 13
        Me.txtSifra.Size = New System.Drawing.Size(231, 20)
        Me.txtSifra.StyleController = Me.LayoutStavki
        Me.txtSifra.TabIndex = 5
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSifra, Me.lblKolicina, Me.lblCijenaBezPDVa, Me.lblUkupno, Me.lblZadnjaFaktura, Me.lblPorez2, Me.lblPorez3, Me.lblCijenaSaPDV, Me.lblPopustPos, Me.lblPopustIznos, Me.lblIznos, Me.lblDodatniOpis, Me.EmptySpaceItem1, Me.lblCijenaBezPDVaPopust, Me.lblCijnenaSaPDVPopust, Me.lblIznosBez, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.lblTarifa})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 8, 4, 4)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(886, 430)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lblSifra
        '
        Me.lblSifra.Control = Me.txtSifra
        Me.lblSifra.CustomizationFormText = "LayoutControlItem2"
        Me.lblSifra.Location = New System.Drawing.Point(0, 0)
        Me.lblSifra.MaxSize = New System.Drawing.Size(329, 24)
        Me.lblSifra.MinSize = New System.Drawing.Size(329, 24)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(329, 24)
        Me.lblSifra.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblSifra.TextSize = New System.Drawing.Size(82, 13)
        '
        'lblKolicina
        '
        Me.lblKolicina.Control = Me.ceKolicina
        Me.lblKolicina.CustomizationFormText = "lblKolicina"
        Me.lblKolicina.Location = New System.Drawing.Point(0, 24)
        Me.lblKolicina.Name = "lblKolicina"
        Me.lblKolicina.Size = New System.Drawing.Size(329, 24)
        Me.lblKolicina.TextSize = New System.Drawing.Size(82, 13)
        '
        'lblCijenaBezPDVa
        '
        Me.lblCijenaBezPDVa.Control = Me.ceVPC
        Me.lblCijenaBezPDVa.CustomizationFormText = "lblCijenaBezPDVa"
        Me.lblCijenaBezPDVa.Location = New System.Drawing.Point(0, 48)
        Me.lblCijenaBezPDVa.MaxSize = New System.Drawing.Size(213, 24)
        Me.lblCijenaBezPDVa.MinSize = New System.Drawing.Size(213, 24)
        Me.lblCijenaBezPDVa.Name = "lblCijenaBezPDVa"
        Me.lblCijenaBezPDVa.Size = New System.Drawing.Size(213, 24)
        Me.lblCijenaBezPDVa.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblCijenaBezPDVa.TextSize = New System.Drawing.Size(82, 13)
        '
        'lblUkupno
        '
        Me.lblUkupno.Control = Me.GCUkupno
        Me.lblUkupno.CustomizationFormText = "lblUkupno"
        Me.lblUkupno.Location = New System.Drawing.Point(383, 0)
        Me.lblUkupno.Name = "lblUkupno"
        Me.lblUkupno.Size = New System.Drawing.Size(186, 164)
        Me.lblUkupno.TextSize = New System.Drawing.Size(0, 0)
        Me.lblUkupno.TextVisible = False
        '
        'lblZadnjaFaktura
        '
        Me.lblZadnjaFaktura.Control = Me.GCZadnjaFaktura
        Me.lblZadnjaFaktura.CustomizationFormText = "lblZadnjaFaktura"
        Me.lblZadnjaFaktura.Location = New System.Drawing.Point(569, 0)
        Me.lblZadnjaFaktura.Name = "lblZadnjaFaktura"
        Me.lblZadnjaFaktura.Size = New System.Drawing.Size(305, 164)
        Me.lblZadnjaFaktura.TextSize = New System.Drawing.Size(0, 0)
        Me.lblZadnjaFaktura.TextVisible = False
        '
        'lblPorez2
        '
        Me.lblPorez2.Control = Me.txtPorezPos
        Me.lblPorez2.CustomizationFormText = "lblPorez2"
        Me.lblPorez2.Location = New System.Drawing.Point(153, 72)
        Me.lblPorez2.MaxSize = New System.Drawing.Size(69, 24)
        Me.lblPorez2.MinSize = New System.Drawing.Size(44, 24)
        Me.lblPorez2.Name = "lblPorez2"
        Me.lblPorez2.Size = New System.Drawing.Size(60, 24)
        Me.lblPorez2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblPorez2.TextSize = New System.Drawing.Size(0, 0)
        Me.lblPorez2.TextVisible = False
        '
        'lblPorez3
        '
        Me.lblPorez3.Control = Me.txtPorez
        Me.lblPorez3.CustomizationFormText = "lblPorez3"
        Me.lblPorez3.Location = New System.Drawing.Point(213, 72)
        Me.lblPorez3.Name = "lblPorez3"
        Me.lblPorez3.Size = New System.Drawing.Size(116, 24)

    End Sub

End Class
