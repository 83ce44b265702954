Partial Class FaktureForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureForm))
        Me.txtDpoDani.Size = New System.Drawing.Size(39, 20)
        Me.txtDpoDani.TabIndex = 22
        Me.lblDPO.Location = New System.Drawing.Point(16, 307)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 21
        Me.lblDPO.Text = "lblDPO"
        Me.lblVrstaFakture.Location = New System.Drawing.Point(16, 359)
        Me.lblVrstaFakture.Name = "lblVrstaFakture"
        Me.lblVrstaFakture.Size = New System.Drawing.Size(72, 13)
        Me.lblVrstaFakture.TabIndex = 26
        Me.lblVrstaFakture.Text = "lblVrstaFakture"
        Me.lbnKontoPar.Location = New System.Drawing.Point(284, 70)
        Me.lbnKontoPar.Name = "lbnKontoPar"
        Me.lbnKontoPar.Size = New System.Drawing.Size(58, 13)
        Me.lbnKontoPar.TabIndex = 9
        Me.lbnKontoPar.Text = "lbnKontoPar"
        Me.txtKontoPar.EnterMoveNextControl = True
        Me.txtKontoPar.Location = New System.Drawing.Point(134, 67)
        Me.txtKontoPar.MenuManager = Me.BarManager1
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
        Me.lblKontoPar.Location = New System.Drawing.Point(16, 70)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Size = New System.Drawing.Size(54, 13)
        Me.lblKontoPar.TabIndex = 7
        Me.lblKontoPar.Text = "lblKontoPar"
        Me.txtPrimalac.EnterMoveNextControl = True
        Me.txtPrimalac.Location = New System.Drawing.Point(134, 93)
        Me.txtPrimalac.MenuManager = Me.BarManager1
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
        Me.lblPrimalac.Location = New System.Drawing.Point(16, 96)
        Me.lblPrimalac.Name = "lblPrimalac"
        Me.lblPrimalac.Size = New System.Drawing.Size(49, 13)
        Me.lblPrimalac.TabIndex = 10
        Me.lblPrimalac.Text = "lblPrimalac"
        Me.lbnKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKupac.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbnKupac.Appearance.Options.UseFont = True
        Me.lbnKupac.Appearance.Options.UseForeColor = True
        Me.lbnKupac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnKupac.Location = New System.Drawing.Point(284, 44)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 6
        Me.lbnKupac.Text = "lbnKupac"
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(134, 41)
        Me.txtKupac.MenuManager = Me.BarManager1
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
        Me.lblKupac.Location = New System.Drawing.Point(16, 44)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 4
        Me.lblKupac.Text = "lblKupac"
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(390, 15)
        Me.deDatum.MenuManager = Me.BarManager1
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 2, 35, 0)
        Me.deDatum.Size = New System.Drawing.Size(129, 20)
        Me.deDatum.TabIndex = 3
        Me.lblDatum.Location = New System.Drawing.Point(284, 18)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(134, 15)
        Me.txtBroj.MenuManager = Me.BarManager1
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.MaxLength = 30
        Me.txtBroj.Size = New System.Drawing.Size(129, 20)
        Me.txtBroj.TabIndex = 1
        Me.lblBroj.Location = New System.Drawing.Point(16, 18)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = resources.GetObject("PictureEdit2.EditValue")
        Me.PictureEdit2.Location = New System.Drawing.Point(1058, 71)
        Me.PictureEdit2.MenuManager = Me.BarManager1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowMenu = False
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit2.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit2.TabIndex = 57
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(1058, 3)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 56
        Me.lblUpozorenje.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUpozorenje.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUpozorenje.Appearance.Options.UseForeColor = True
        Me.lblUpozorenje.Appearance.Options.UseTextOptions = True
        Me.lblUpozorenje.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUpozorenje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUpozorenje.Location = New System.Drawing.Point(16, 526)
        Me.lblUpozorenje.Name = "lblUpozorenje"
        Me.lblUpozorenje.Size = New System.Drawing.Size(886, 15)
        Me.lblUpozorenje.TabIndex = 40
        Me.lblUpozorenje.Text = "lblUpozorenje"
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(1012, 517)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 61
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(903, 517)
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
        Me.pnlSta.Size = New System.Drawing.Size(1196, 648)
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
        Me.lbnLokacija.Location = New System.Drawing.Point(1085, 140)
        Me.lbnLokacija.Name = "lbnLokacija"
        Me.lbnLokacija.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.lbnLokacija.Size = New System.Drawing.Size(104, 22)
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
        Me.lbnPakovanje.Location = New System.Drawing.Point(1032, 140)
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
        Me.lbnGrupa.Location = New System.Drawing.Point(764, 140)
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
        Me.lbnNaziv.Size = New System.Drawing.Size(608, 22)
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
        Me.btnSnimiSta.DropDownControl = Me.PopupSnimi
        Me.btnSnimiSta.Location = New System.Drawing.Point(974, 604)
        Me.btnSnimiSta.MenuManager = Me.BarManager1
        Me.btnSnimiSta.Name = "btnSnimiSta"
        Me.btnSnimiSta.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiSta.TabIndex = 59
        Me.btnSnimiSta.Text = "snimista"
        Me.PopupSnimi.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSnimiStaZatvori)})
        Me.PopupSnimi.Manager = Me.BarManager1
        Me.PopupSnimi.Name = "PopupSnimi"
        Me.LayoutStavki.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutStavki.Controls.Add(Me.cePOSUdioZavoda)
        Me.LayoutStavki.Controls.Add(Me.ceMarzaPosPopust)
        Me.LayoutStavki.Controls.Add(Me.GCZadnjaFaktura)
        Me.LayoutStavki.Controls.Add(Me.LookUpTarifa)
        Me.LayoutStavki.Controls.Add(Me.ceIznosBez)
        Me.LayoutStavki.Controls.Add(Me.ceMPCPopust)
        Me.LayoutStavki.Controls.Add(Me.ceVPCPopust)
        Me.LayoutStavki.Controls.Add(Me.lblSkladRaspolozivo)
        Me.LayoutStavki.Controls.Add(Me.lblSkladIzlazi)
        Me.LayoutStavki.Controls.Add(Me.lblSkladPreuzeto)
        Me.LayoutStavki.Controls.Add(Me.lblSkladUlazi)
        Me.LayoutStavki.Controls.Add(Me.lblSkladStanje)
        Me.LayoutStavki.Controls.Add(Me.lblSkladKonto)
        Me.LayoutStavki.Controls.Add(Me.lblSkladPredracuni)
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
        Me.LayoutStavki.Controls.Add(Me.GCSkladista)
        Me.LayoutStavki.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPOSUdioZavoda})
        Me.LayoutStavki.Location = New System.Drawing.Point(2, 162)
        Me.LayoutStavki.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutStavki.Name = "LayoutStavki"
        Me.LayoutStavki.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(588, 405, 250, 350)
        Me.LayoutStavki.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutStavki.Root = Me.LayoutControlGroup1
        Me.LayoutStavki.Size = New System.Drawing.Size(1192, 437)
        Me.LayoutStavki.TabIndex = 58
        Me.LayoutStavki.Text = "LayoutControl1"
        Me.cePOSUdioZavoda.EnterMoveNextControl = True
        Me.cePOSUdioZavoda.Location = New System.Drawing.Point(99, 294)
        Me.cePOSUdioZavoda.MenuManager = Me.BarManager1
        Me.cePOSUdioZavoda.Name = "cePOSUdioZavoda"
        Me.cePOSUdioZavoda.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePOSUdioZavoda.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePOSUdioZavoda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePOSUdioZavoda.Properties.DisplayFormat.FormatString = "n6"
        Me.cePOSUdioZavoda.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePOSUdioZavoda.Properties.EditFormat.FormatString = "n6"
        Me.cePOSUdioZavoda.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePOSUdioZavoda.Properties.Mask.EditMask = "n6"
        Me.cePOSUdioZavoda.Size = New System.Drawing.Size(301, 20)
        Me.cePOSUdioZavoda.StyleController = Me.LayoutStavki
        Me.cePOSUdioZavoda.TabIndex = 44
        Me.ceMarzaPosPopust.EnterMoveNextControl = True
        Me.ceMarzaPosPopust.Location = New System.Drawing.Point(197, 76)
        Me.ceMarzaPosPopust.MenuManager = Me.BarManager1
        Me.ceMarzaPosPopust.Name = "ceMarzaPosPopust"
        Me.ceMarzaPosPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPosPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPosPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceMarzaPosPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosPopust.Properties.Mask.EditMask = "n2"
        Me.ceMarzaPosPopust.Properties.Precision = 2
        Me.ceMarzaPosPopust.Properties.ReadOnly = True
        Me.ceMarzaPosPopust.Size = New System.Drawing.Size(101, 20)
        Me.ceMarzaPosPopust.StyleController = Me.LayoutStavki
        Me.ceMarzaPosPopust.TabIndex = 43
        Me.ceMarzaPosPopust.TabStop = False
        Me.GCZadnjaFaktura.Controls.Add(Me.memoInfoArtikla)
        Me.GCZadnjaFaktura.Controls.Add(Me.comboInfoArtikla)
        Me.GCZadnjaFaktura.Location = New System.Drawing.Point(417, 4)
        Me.GCZadnjaFaktura.Name = "GCZadnjaFaktura"
        Me.GCZadnjaFaktura.Size = New System.Drawing.Size(638, 180)
        Me.GCZadnjaFaktura.TabIndex = 12
        Me.GCZadnjaFaktura.Text = "GCZadnjaFaktura"
        Me.memoInfoArtikla.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoInfoArtikla.Location = New System.Drawing.Point(5, 51)
        Me.memoInfoArtikla.MenuManager = Me.BarManager1
        Me.memoInfoArtikla.Name = "memoInfoArtikla"
        Me.memoInfoArtikla.Properties.Appearance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.memoInfoArtikla.Properties.Appearance.Options.UseFont = True
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.memoInfoArtikla.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.memoInfoArtikla.Properties.ReadOnly = True
        Me.memoInfoArtikla.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.memoInfoArtikla.Size = New System.Drawing.Size(628, 120)
        Me.memoInfoArtikla.TabIndex = 1
        Me.memoInfoArtikla.TabStop = False
        Me.comboInfoArtikla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboInfoArtikla.EditValue = "Sa odabranog skladišta/prodavnice"
        Me.comboInfoArtikla.Location = New System.Drawing.Point(5, 25)
        Me.comboInfoArtikla.MenuManager = Me.BarManager1
        Me.comboInfoArtikla.Name = "comboInfoArtikla"
        Me.comboInfoArtikla.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.comboInfoArtikla.Properties.DropDownRows = 2
        Me.comboInfoArtikla.Size = New System.Drawing.Size(628, 20)
        Me.comboInfoArtikla.TabIndex = 0
        Me.comboInfoArtikla.TabStop = False
        Me.LookUpTarifa.EnterMoveNextControl = True
        Me.LookUpTarifa.Location = New System.Drawing.Point(108, 124)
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
        Me.LookUpTarifa.Size = New System.Drawing.Size(58, 20)
        Me.LookUpTarifa.StyleController = Me.LayoutStavki
        Me.LookUpTarifa.TabIndex = 4
        Me.LookUpTarifa.TabStop = False
        Me.ceIznosBez.EnterMoveNextControl = True
        Me.ceIznosBez.Location = New System.Drawing.Point(108, 246)
        Me.ceIznosBez.MenuManager = Me.BarManager1
        Me.ceIznosBez.Name = "ceIznosBez"
        Me.ceIznosBez.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceIznosBez.Properties.AppearanceFocused.Options.UseBackColor = True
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
        Me.ceIznosBez.TabStop = False
        Me.ceMPCPopust.EnterMoveNextControl = True
        Me.ceMPCPopust.Location = New System.Drawing.Point(224, 148)
        Me.ceMPCPopust.MenuManager = Me.BarManager1
        Me.ceMPCPopust.Name = "ceMPCPopust"
        Me.ceMPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceMPCPopust.Properties.Precision = 2
        Me.ceMPCPopust.Properties.ReadOnly = True
        Me.ceMPCPopust.Size = New System.Drawing.Size(176, 20)
        Me.ceMPCPopust.StyleController = Me.LayoutStavki
        Me.ceMPCPopust.TabIndex = 41
        Me.ceMPCPopust.TabStop = False
        Me.ceVPCPopust.EnterMoveNextControl = True
        Me.ceVPCPopust.Location = New System.Drawing.Point(224, 100)
        Me.ceVPCPopust.MenuManager = Me.BarManager1
        Me.ceVPCPopust.Name = "ceVPCPopust"
        Me.ceVPCPopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCPopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCPopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCPopust.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCPopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCPopust.Properties.Mask.EditMask = "n2"
        Me.ceVPCPopust.Properties.Precision = 2
        Me.ceVPCPopust.Properties.ReadOnly = True
        Me.ceVPCPopust.Size = New System.Drawing.Size(176, 20)
        Me.ceVPCPopust.StyleController = Me.LayoutStavki
        Me.ceVPCPopust.TabIndex = 5
        Me.ceVPCPopust.TabStop = False
        Me.lblSkladRaspolozivo.Appearance.Options.UseTextOptions = True
        Me.lblSkladRaspolozivo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladRaspolozivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladRaspolozivo.Location = New System.Drawing.Point(972, 188)
        Me.lblSkladRaspolozivo.Name = "lblSkladRaspolozivo"
        Me.lblSkladRaspolozivo.Size = New System.Drawing.Size(103, 13)
        Me.lblSkladRaspolozivo.StyleController = Me.LayoutStavki
        Me.lblSkladRaspolozivo.TabIndex = 39
        Me.lblSkladRaspolozivo.Text = "LabelControl7"
        Me.lblSkladIzlazi.Appearance.Options.UseTextOptions = True
        Me.lblSkladIzlazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladIzlazi.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladIzlazi.Location = New System.Drawing.Point(866, 188)
        Me.lblSkladIzlazi.Name = "lblSkladIzlazi"
        Me.lblSkladIzlazi.Size = New System.Drawing.Size(102, 13)
        Me.lblSkladIzlazi.StyleController = Me.LayoutStavki
        Me.lblSkladIzlazi.TabIndex = 38
        Me.lblSkladIzlazi.Text = "LabelControl6"
        Me.lblSkladPreuzeto.Appearance.Options.UseTextOptions = True
        Me.lblSkladPreuzeto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladPreuzeto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladPreuzeto.Location = New System.Drawing.Point(1079, 188)
        Me.lblSkladPreuzeto.Name = "lblSkladPreuzeto"
        Me.lblSkladPreuzeto.Size = New System.Drawing.Size(109, 13)
        Me.lblSkladPreuzeto.StyleController = Me.LayoutStavki
        Me.lblSkladPreuzeto.TabIndex = 37
        Me.lblSkladPreuzeto.Text = "LabelControl5"
        Me.lblSkladUlazi.Appearance.Options.UseTextOptions = True
        Me.lblSkladUlazi.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladUlazi.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladUlazi.Location = New System.Drawing.Point(651, 188)
        Me.lblSkladUlazi.Name = "lblSkladUlazi"
        Me.lblSkladUlazi.Size = New System.Drawing.Size(104, 13)
        Me.lblSkladUlazi.StyleController = Me.LayoutStavki
        Me.lblSkladUlazi.TabIndex = 36
        Me.lblSkladUlazi.Text = "LabelControl4"
        Me.lblSkladStanje.Appearance.Options.UseTextOptions = True
        Me.lblSkladStanje.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSkladStanje.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSkladStanje.Location = New System.Drawing.Point(542, 188)
        Me.lblSkladStanje.Name = "lblSkladStanje"
        Me.lblSkladStanje.Size = New System.Drawing.Size(105, 13)
        Me.lblSkladStanje.StyleController = Me.LayoutStavki
        Me.lblSkladStanje.TabIndex = 35
        Me.lblSkladStanje.Text = "LabelControl3"
    End Sub

End Class
