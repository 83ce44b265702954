Partial Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm

    <Global.System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavBeldeliaForm))
        Me.GLEDobav.TabIndex = 18
        Me.GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        Me.GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        Me.lblDobavljac.Location = New System.Drawing.Point(26, 308)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 17
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'btnPregled
        '
        Me.btnPregled.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPregled.Location = New System.Drawing.Point(340, 355)
        Me.btnPregled.Name = "btnPregled"
        Me.btnPregled.Size = New System.Drawing.Size(112, 32)
        Me.btnPregled.TabIndex = 19
        Me.btnPregled.Text = "pregled"
        '
        'btnOtkazImport
        '
        Me.btnOtkazImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazImport.Location = New System.Drawing.Point(5, 355)
        Me.btnOtkazImport.Name = "btnOtkazImport"
        Me.btnOtkazImport.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkazImport.TabIndex = 20
        Me.btnOtkazImport.Text = "otaz"
        '
        'chkHeader
        '
        Me.chkHeader.EditValue = True
        Me.chkHeader.Enabled = False
        Me.chkHeader.EnterMoveNextControl = True
        Me.chkHeader.Location = New System.Drawing.Point(49, 283)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Properties.Caption = "Excel ima header"
        Me.chkHeader.Size = New System.Drawing.Size(156, 20)
        Me.chkHeader.TabIndex = 16
        '
        'btnBrowse
        '
        Me.btnBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse.Enabled = False
        Me.btnBrowse.Location = New System.Drawing.Point(401, 223)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 21)
        Me.btnBrowse.TabIndex = 14
        Me.btnBrowse.TabStop = False
        Me.btnBrowse.Text = "..."
        '
        'txtDatoteka
        '
        Me.txtDatoteka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDatoteka.Enabled = False
        Me.txtDatoteka.Location = New System.Drawing.Point(26, 224)
        Me.txtDatoteka.Name = "txtDatoteka"
        Me.txtDatoteka.Size = New System.Drawing.Size(369, 20)
        Me.txtDatoteka.TabIndex = 13
        '
        'lblOdabirDatoteke
        '
        Me.lblOdabirDatoteke.Enabled = False
        Me.lblOdabirDatoteke.Location = New System.Drawing.Point(26, 205)
        Me.lblOdabirDatoteke.Name = "lblOdabirDatoteke"
        Me.lblOdabirDatoteke.Size = New System.Drawing.Size(86, 13)
        Me.lblOdabirDatoteke.TabIndex = 12
        Me.lblOdabirDatoteke.Text = "lblOdabirDatoteke"
        '
        'OpenFD
        '
        Me.OpenFD.FileName = "OpenFileDialog1"
        '
        'cboIzborDobavljaca
        '
        Me.cboIzborDobavljaca.Location = New System.Drawing.Point(12, 10)
        Me.cboIzborDobavljaca.Name = "cboIzborDobavljaca"
        Me.cboIzborDobavljaca.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIzborDobavljaca.Properties.DropDownRows = 11
        Me.cboIzborDobavljaca.Properties.NullText = ""
        Me.cboIzborDobavljaca.Properties.PopupResizeMode = DevExpress.XtraEditors.Controls.ResizeMode.LiveResize
        Me.cboIzborDobavljaca.Properties.PopupSizeable = False
        Me.cboIzborDobavljaca.Properties.PopupWidth = 145
        Me.cboIzborDobavljaca.Properties.ShowFooter = False
        Me.cboIzborDobavljaca.Properties.ShowHeader = False
        Me.cboIzborDobavljaca.Size = New System.Drawing.Size(175, 20)
        Me.cboIzborDobavljaca.TabIndex = 2
        '
        'lblCount
        '
        Me.lblCount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCount.Appearance.Options.UseFont = True
        Me.lblCount.Location = New System.Drawing.Point(203, 16)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(52, 14)
        Me.lblCount.TabIndex = 22
        Me.lblCount.Text = "lblCount"
        '
        'gcSetovanjeArtikla
        '
        Me.gcSetovanjeArtikla.Controls.Add(Me.lbnOriginalBroj)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblTarifa)
        Me.gcSetovanjeArtikla.Controls.Add(Me.rgNacinCijena)
        Me.gcSetovanjeArtikla.Controls.Add(Me.ceMPC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblMPC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.ceVPC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblVPC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.ceMarza)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblMarza)
        Me.gcSetovanjeArtikla.Controls.Add(Me.ceNCNeto)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblNCNeto)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lbnSifra)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lbnKataloski)
        Me.gcSetovanjeArtikla.Controls.Add(Me.chkProdajnaCijenaFiksirana)
        Me.gcSetovanjeArtikla.Controls.Add(Me.cePopust)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblPopustPos)
        Me.gcSetovanjeArtikla.Controls.Add(Me.ceNC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblNC)
        Me.gcSetovanjeArtikla.Controls.Add(Me.chkReferentnaCijena)
        Me.gcSetovanjeArtikla.Controls.Add(Me.chkDogovorenaCijena)
        Me.gcSetovanjeArtikla.Controls.Add(Me.lblNazivArtikla)
        Me.gcSetovanjeArtikla.Controls.Add(Me.btnSnimiSetovanje)
        Me.gcSetovanjeArtikla.Controls.Add(Me.btnOtkaziSetovanje)
        Me.gcSetovanjeArtikla.Location = New System.Drawing.Point(48, 156)
        Me.gcSetovanjeArtikla.Name = "gcSetovanjeArtikla"
        Me.gcSetovanjeArtikla.Size = New System.Drawing.Size(595, 300)
        Me.gcSetovanjeArtikla.TabIndex = 23
        Me.gcSetovanjeArtikla.Text = "gcSetovanjeArtikla"
        Me.gcSetovanjeArtikla.Visible = False
        '
        'lbnOriginalBroj
        '
        Me.lbnOriginalBroj.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnOriginalBroj.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnOriginalBroj.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnOriginalBroj.Appearance.Options.UseBackColor = True
        Me.lbnOriginalBroj.Appearance.Options.UseFont = True
        Me.lbnOriginalBroj.Appearance.Options.UseForeColor = True
        Me.lbnOriginalBroj.Appearance.Options.UseTextOptions = True
        Me.lbnOriginalBroj.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnOriginalBroj.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnOriginalBroj.Location = New System.Drawing.Point(363, 24)
        Me.lbnOriginalBroj.Name = "lbnOriginalBroj"
        Me.lbnOriginalBroj.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnOriginalBroj.Size = New System.Drawing.Size(202, 22)
        Me.lbnOriginalBroj.TabIndex = 31
        Me.lbnOriginalBroj.Text = "lbnOriginalBroj"
        '
        'lblTarifa
        '
        Me.lblTarifa.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblTarifa.Appearance.Options.UseBackColor = True
        Me.lblTarifa.Location = New System.Drawing.Point(351, 99)
        Me.lblTarifa.Name = "lblTarifa"
        Me.lblTarifa.Size = New System.Drawing.Size(38, 13)
        Me.lblTarifa.TabIndex = 30
        Me.lblTarifa.Text = "lblTarifa"
        Me.lblTarifa.Visible = False
        '
        'rgNacinCijena
        '
        Me.rgNacinCijena.EditValue = CType(1, Byte)
        Me.rgNacinCijena.EnterMoveNextControl = True
        Me.rgNacinCijena.Location = New System.Drawing.Point(344, 119)
        Me.rgNacinCijena.Name = "rgNacinCijena"
        Me.rgNacinCijena.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNacinCijena.Properties.Appearance.Options.UseBackColor = True
        Me.rgNacinCijena.Properties.Columns = 2
        Me.rgNacinCijena.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "vp režim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "mprežim")})
        Me.rgNacinCijena.Size = New System.Drawing.Size(226, 28)
        Me.rgNacinCijena.TabIndex = 29
        Me.rgNacinCijena.Visible = False
        '
        'ceMPC
        '
        Me.ceMPC.EnterMoveNextControl = True
        Me.ceMPC.Location = New System.Drawing.Point(344, 205)
        Me.ceMPC.Name = "ceMPC"
        Me.ceMPC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMPC.Properties.Appearance.Options.UseFont = True
        Me.ceMPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.EditFormat.FormatString = "n2"
        Me.ceMPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPC.Properties.Mask.EditMask = "n2"
        Me.ceMPC.Size = New System.Drawing.Size(124, 20)
        Me.ceMPC.TabIndex = 17
        Me.ceMPC.Visible = False
        '
        'lblMPC
        '
        Me.lblMPC.Location = New System.Drawing.Point(280, 208)
        Me.lblMPC.Name = "lblMPC"
        Me.lblMPC.Size = New System.Drawing.Size(31, 13)
        Me.lblMPC.TabIndex = 16
        Me.lblMPC.Text = "lblMPC"
        Me.lblMPC.Visible = False
        '
        'ceVPC
        '
        Me.ceVPC.EnterMoveNextControl = True
        Me.ceVPC.Location = New System.Drawing.Point(344, 179)
        Me.ceVPC.Name = "ceVPC"
        Me.ceVPC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVPC.Properties.Appearance.Options.UseFont = True
        Me.ceVPC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.EditFormat.FormatString = "n2"
        Me.ceVPC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPC.Properties.Mask.EditMask = "n2"
        Me.ceVPC.Size = New System.Drawing.Size(124, 20)
        Me.ceVPC.TabIndex = 15
        Me.ceVPC.Visible = False
        '
        'lblVPC
        '
        Me.lblVPC.Location = New System.Drawing.Point(280, 182)
        Me.lblVPC.Name = "lblVPC"
        Me.lblVPC.Size = New System.Drawing.Size(29, 13)
        Me.lblVPC.TabIndex = 14
        Me.lblVPC.Text = "lblVPC"
        Me.lblVPC.Visible = False
        '
        'ceMarza
        '
        Me.ceMarza.EnterMoveNextControl = True
        Me.ceMarza.Location = New System.Drawing.Point(344, 153)
        Me.ceMarza.Name = "ceMarza"
        Me.ceMarza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMarza.Properties.Appearance.Options.UseFont = True
        Me.ceMarza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarza.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarza.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.EditFormat.FormatString = "n2"
        Me.ceMarza.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarza.Properties.Mask.EditMask = "n2"
        Me.ceMarza.Size = New System.Drawing.Size(124, 20)
        Me.ceMarza.TabIndex = 13
        Me.ceMarza.Visible = False
        '
        'lblMarza
        '
        Me.lblMarza.Location = New System.Drawing.Point(280, 156)
        Me.lblMarza.Name = "lblMarza"
        Me.lblMarza.Size = New System.Drawing.Size(39, 13)
        Me.lblMarza.TabIndex = 12
        Me.lblMarza.Text = "lblMarza"
        Me.lblMarza.Visible = False
        '
        'ceNCNeto
        '
        Me.ceNCNeto.Enabled = False
        Me.ceNCNeto.EnterMoveNextControl = True
        Me.ceNCNeto.Location = New System.Drawing.Point(124, 205)
        Me.ceNCNeto.Name = "ceNCNeto"
        Me.ceNCNeto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceNCNeto.Properties.Appearance.Options.UseFont = True
        Me.ceNCNeto.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNCNeto.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNCNeto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNCNeto.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNCNeto.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCNeto.Properties.EditFormat.FormatString = "n2"
        Me.ceNCNeto.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNCNeto.Properties.Mask.EditMask = "n2"
        Me.ceNCNeto.Size = New System.Drawing.Size(124, 20)
        Me.ceNCNeto.TabIndex = 11
        Me.ceNCNeto.Visible = False
        '
        'lblNCNeto
        '
        Me.lblNCNeto.Location = New System.Drawing.Point(31, 208)
        Me.lblNCNeto.Name = "lblNCNeto"
        Me.lblNCNeto.Size = New System.Drawing.Size(47, 13)
        Me.lblNCNeto.TabIndex = 10
        Me.lblNCNeto.Text = "lblNCNeto"
        Me.lblNCNeto.Visible = False
        '
        'lbnSifra
        '
        Me.lbnSifra.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnSifra.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnSifra.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnSifra.Appearance.Options.UseBackColor = True
        Me.lbnSifra.Appearance.Options.UseFont = True
        Me.lbnSifra.Appearance.Options.UseForeColor = True
        Me.lbnSifra.Appearance.Options.UseTextOptions = True
        Me.lbnSifra.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnSifra.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnSifra.Location = New System.Drawing.Point(5, 24)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnSifra.Size = New System.Drawing.Size(144, 22)
        Me.lbnSifra.TabIndex = 0
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lbnKataloski
        '
        Me.lbnKataloski.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnKataloski.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnKataloski.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnKataloski.Appearance.Options.UseBackColor = True
        Me.lbnKataloski.Appearance.Options.UseFont = True
        Me.lbnKataloski.Appearance.Options.UseForeColor = True
        Me.lbnKataloski.Appearance.Options.UseTextOptions = True
        Me.lbnKataloski.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnKataloski.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnKataloski.Location = New System.Drawing.Point(155, 24)
        Me.lbnKataloski.Name = "lbnKataloski"
        Me.lbnKataloski.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnKataloski.Size = New System.Drawing.Size(202, 22)
        Me.lbnKataloski.TabIndex = 1
        Me.lbnKataloski.Text = "lbnKataloski"
        '
        'chkProdajnaCijenaFiksirana
        '
        Me.chkProdajnaCijenaFiksirana.EnterMoveNextControl = True
        Me.chkProdajnaCijenaFiksirana.Location = New System.Drawing.Point(29, 129)
        Me.chkProdajnaCijenaFiksirana.Name = "chkProdajnaCijenaFiksirana"
        Me.chkProdajnaCijenaFiksirana.Properties.Caption = "chkProdajnaCijenaFiksirana"
        Me.chkProdajnaCijenaFiksirana.Size = New System.Drawing.Size(305, 20)
        Me.chkProdajnaCijenaFiksirana.TabIndex = 5
        Me.chkProdajnaCijenaFiksirana.Visible = False
        '
        'cePopust
        '
        Me.cePopust.Enabled = False
        Me.cePopust.EnterMoveNextControl = True
        Me.cePopust.Location = New System.Drawing.Point(124, 179)
        Me.cePopust.Name = "cePopust"
        Me.cePopust.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cePopust.Properties.Appearance.Options.UseFont = True
        Me.cePopust.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePopust.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePopust.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePopust.Properties.DisplayFormat.FormatString = "n2"
        Me.cePopust.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.EditFormat.FormatString = "n2"
        Me.cePopust.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePopust.Properties.Mask.EditMask = "n2"
        Me.cePopust.Size = New System.Drawing.Size(124, 20)
        Me.cePopust.TabIndex = 9
        Me.cePopust.Visible = False
        '
        'lblPopustPos
        '
        Me.lblPopustPos.Location = New System.Drawing.Point(31, 182)
        Me.lblPopustPos.Name = "lblPopustPos"
        Me.lblPopustPos.Size = New System.Drawing.Size(60, 13)
        Me.lblPopustPos.TabIndex = 8
        Me.lblPopustPos.Text = "lblPopustPos"
        Me.lblPopustPos.Visible = False
        '
        'ceNC
        '
        Me.ceNC.Enabled = False
        Me.ceNC.EnterMoveNextControl = True
        Me.ceNC.Location = New System.Drawing.Point(124, 153)
        Me.ceNC.Name = "ceNC"
        Me.ceNC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceNC.Properties.Appearance.Options.UseFont = True
        Me.ceNC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceNC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceNC.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceNC.Properties.DisplayFormat.FormatString = "n2"
        Me.ceNC.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.EditFormat.FormatString = "n2"
        Me.ceNC.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceNC.Properties.Mask.EditMask = "n2"
        Me.ceNC.Size = New System.Drawing.Size(124, 20)
        Me.ceNC.TabIndex = 7
        '
        'lblNC
        '
        Me.lblNC.Location = New System.Drawing.Point(31, 156)
        Me.lblNC.Name = "lblNC"
        Me.lblNC.Size = New System.Drawing.Size(24, 13)
        Me.lblNC.TabIndex = 6
        Me.lblNC.Text = "lblNC"
        '
        'chkReferentnaCijena
        '
        Me.chkReferentnaCijena.EnterMoveNextControl = True
        Me.chkReferentnaCijena.Location = New System.Drawing.Point(29, 104)
        Me.chkReferentnaCijena.Name = "chkReferentnaCijena"
        Me.chkReferentnaCijena.Properties.Caption = "chkReferentnaCijena"
        Me.chkReferentnaCijena.Size = New System.Drawing.Size(305, 20)
        Me.chkReferentnaCijena.TabIndex = 4
        '
        'chkDogovorenaCijena
        '
        Me.chkDogovorenaCijena.EnterMoveNextControl = True
        Me.chkDogovorenaCijena.Location = New System.Drawing.Point(29, 79)
        Me.chkDogovorenaCijena.Name = "chkDogovorenaCijena"
        Me.chkDogovorenaCijena.Properties.Caption = "chkDogovorenaCijena"
        Me.chkDogovorenaCijena.Size = New System.Drawing.Size(305, 20)
        Me.chkDogovorenaCijena.TabIndex = 3
        '
        'lblNazivArtikla
        '
        Me.lblNazivArtikla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNazivArtikla.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNazivArtikla.Appearance.Options.UseFont = True
        Me.lblNazivArtikla.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNazivArtikla.Location = New System.Drawing.Point(21, 47)
        Me.lblNazivArtikla.Name = "lblNazivArtikla"
        Me.lblNazivArtikla.Size = New System.Drawing.Size(555, 26)
        Me.lblNazivArtikla.TabIndex = 2
        Me.lblNazivArtikla.Text = "lblNazivArtikla"
        '
        'btnSnimiSetovanje
        '
        Me.btnSnimiSetovanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiSetovanje.Location = New System.Drawing.Point(478, 263)
        Me.btnSnimiSetovanje.Name = "btnSnimiSetovanje"
        Me.btnSnimiSetovanje.Size = New System.Drawing.Size(112, 32)
        Me.btnSnimiSetovanje.TabIndex = 18
        Me.btnSnimiSetovanje.Text = "snimI"
        '
        'btnOtkaziSetovanje
        '
        Me.btnOtkaziSetovanje.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziSetovanje.Location = New System.Drawing.Point(5, 263)
        Me.btnOtkaziSetovanje.Name = "btnOtkaziSetovanje"
        Me.btnOtkaziSetovanje.Size = New System.Drawing.Size(112, 32)
        Me.btnOtkaziSetovanje.TabIndex = 19
        Me.btnOtkaziSetovanje.Text = "otaz"
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(12, 40)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(1092, 627)
        Me.xTC.TabIndex = 24
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1, Me.xTP2, Me.xTP3})
        '
        'xTP1
        '
        Me.xTP1.Controls.Add(Me.ProgresStanjaCjen)
        Me.xTP1.Controls.Add(Me.gcSetovanjeArtiklaCjen)
        Me.xTP1.Controls.Add(Me.gcOdredivanjeSkladistaCijena)
        Me.xTP1.Controls.Add(Me.SplitContainerTP1)
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(1090, 602)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'ProgresStanjaCjen
        '
        Me.ProgresStanjaCjen.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgresStanjaCjen.Appearance.Options.UseBackColor = True
        Me.ProgresStanjaCjen.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgresStanjaCjen.AppearanceCaption.Options.UseFont = True
        Me.ProgresStanjaCjen.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgresStanjaCjen.AppearanceDescription.Options.UseFont = True
        Me.ProgresStanjaCjen.AutoHeight = True
        Me.ProgresStanjaCjen.AutoWidth = True
        Me.ProgresStanjaCjen.Caption = "Pričekajte"
        Me.ProgresStanjaCjen.Description = "Učitavanje..."
        Me.ProgresStanjaCjen.Location = New System.Drawing.Point(541, 256)
        Me.ProgresStanjaCjen.Name = "ProgresStanjaCjen"
        Me.ProgresStanjaCjen.Size = New System.Drawing.Size(112, 35)
        Me.ProgresStanjaCjen.TabIndex = 81
        Me.ProgresStanjaCjen.TabStop = False
        Me.ProgresStanjaCjen.Text = "učitavanje"
        Me.ProgresStanjaCjen.Visible = False
        '
        'gcSetovanjeArtiklaCjen
        '
        Me.gcSetovanjeArtiklaCjen.CaptionImageOptions.Image = CType(resources.GetObject("gcSetovanjeArtiklaCjen.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lbnMPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lbnVPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblGrupaArtikla)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.chkPrenesiDogovorenuuCjenDobav)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.chkAktivan)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblRowHandleCjenDobav2)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblReferentniID)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lbnOriginalBrojCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblTarifaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.rgNacinCijenaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.ceMPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblMPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.ceVPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblVPCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.ceMarzaPosCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblMarzaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.ceNCNetoCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblNCNetoCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lbnSifraCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lbnKataloskiCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.chkProdajnaCijenaFiksiranaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.cePopustPosCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblPopustPosCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.ceNCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblNCCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.chkReferentnaCijenaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.chkDogovorenaCijenaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.lblNazivArtiklaCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.btnSnimiCjen)
        Me.gcSetovanjeArtiklaCjen.Controls.Add(Me.btnOtkazCjen)
        Me.gcSetovanjeArtiklaCjen.Location = New System.Drawing.Point(21, 74)
        Me.gcSetovanjeArtiklaCjen.Name = "gcSetovanjeArtiklaCjen"
        Me.gcSetovanjeArtiklaCjen.Size = New System.Drawing.Size(597, 243)
        Me.gcSetovanjeArtiklaCjen.TabIndex = 24
        Me.gcSetovanjeArtiklaCjen.Text = "gcSetovanjeArtiklaCjen"
        Me.gcSetovanjeArtiklaCjen.Visible = False
        '
        'lbnMPCCjen
        '
        Me.lbnMPCCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnMPCCjen.Appearance.Options.UseFont = True
        Me.lbnMPCCjen.Location = New System.Drawing.Point(474, 182)
        Me.lbnMPCCjen.Name = "lbnMPCCjen"
        Me.lbnMPCCjen.Size = New System.Drawing.Size(66, 13)
        Me.lbnMPCCjen.TabIndex = 36
        Me.lbnMPCCjen.Text = "lbnMPCCjen"
        '
        'lbnVPCCjen
        '
        Me.lbnVPCCjen.Location = New System.Drawing.Point(474, 157)
        Me.lbnVPCCjen.Name = "lbnVPCCjen"
        Me.lbnVPCCjen.Size = New System.Drawing.Size(55, 13)
        Me.lbnVPCCjen.TabIndex = 35
        Me.lbnVPCCjen.Text = "lbnVPCCjen"
        '
        'lblGrupaArtikla
        '
        Me.lblGrupaArtikla.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblGrupaArtikla.Appearance.Options.UseBackColor = True
        Me.lblGrupaArtikla.Location = New System.Drawing.Point(268, 79)
        Me.lblGrupaArtikla.Name = "lblGrupaArtikla"
        Me.lblGrupaArtikla.Size = New System.Drawing.Size(69, 13)
        Me.lblGrupaArtikla.TabIndex = 34
        Me.lblGrupaArtikla.Text = "lblGrupaArtikla"
        Me.lblGrupaArtikla.Visible = False
        '
        'chkPrenesiDogovorenuuCjenDobav
        '
        Me.chkPrenesiDogovorenuuCjenDobav.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPrenesiDogovorenuuCjenDobav.EnterMoveNextControl = True
        Me.chkPrenesiDogovorenuuCjenDobav.Location = New System.Drawing.Point(170, 212)
        Me.chkPrenesiDogovorenuuCjenDobav.Name = "chkPrenesiDogovorenuuCjenDobav"
        Me.chkPrenesiDogovorenuuCjenDobav.Properties.Caption = "chkPrenesiDogovorenuuCjenDobav"
        Me.chkPrenesiDogovorenuuCjenDobav.Size = New System.Drawing.Size(278, 20)
        Me.chkPrenesiDogovorenuuCjenDobav.TabIndex = 20
        '
        'chkAktivan
        '
        Me.chkAktivan.EnterMoveNextControl = True
        Me.chkAktivan.Location = New System.Drawing.Point(29, 154)
        Me.chkAktivan.Name = "chkAktivan"
        Me.chkAktivan.Properties.Caption = "chkAktivan"
        Me.chkAktivan.Size = New System.Drawing.Size(218, 20)
        Me.chkAktivan.TabIndex = 6
        '
        'lblRowHandleCjenDobav2
        '
        Me.lblRowHandleCjenDobav2.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblRowHandleCjenDobav2.Appearance.Options.UseBackColor = True
        Me.lblRowHandleCjenDobav2.Location = New System.Drawing.Point(214, 104)
        Me.lblRowHandleCjenDobav2.Name = "lblRowHandleCjenDobav2"
        Me.lblRowHandleCjenDobav2.Size = New System.Drawing.Size(123, 13)
        Me.lblRowHandleCjenDobav2.TabIndex = 33
        Me.lblRowHandleCjenDobav2.Text = "lblRowHandleCjenDobav2"
        Me.lblRowHandleCjenDobav2.Visible = False
        '
        'lblReferentniID
        '
        Me.lblReferentniID.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblReferentniID.Appearance.Options.UseBackColor = True
        Me.lblReferentniID.Location = New System.Drawing.Point(363, 77)
        Me.lblReferentniID.Name = "lblReferentniID"
        Me.lblReferentniID.Size = New System.Drawing.Size(72, 13)
        Me.lblReferentniID.TabIndex = 32
        Me.lblReferentniID.Text = "lblReferentniID"
        Me.lblReferentniID.Visible = False
        '
        'lbnOriginalBrojCjen
        '
        Me.lbnOriginalBrojCjen.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lbnOriginalBrojCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnOriginalBrojCjen.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbnOriginalBrojCjen.Appearance.Options.UseBackColor = True
        Me.lbnOriginalBrojCjen.Appearance.Options.UseFont = True
        Me.lbnOriginalBrojCjen.Appearance.Options.UseForeColor = True
        Me.lbnOriginalBrojCjen.Appearance.Options.UseTextOptions = True
        Me.lbnOriginalBrojCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbnOriginalBrojCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbnOriginalBrojCjen.Location = New System.Drawing.Point(363, 24)
        Me.lbnOriginalBrojCjen.Name = "lbnOriginalBrojCjen"
        Me.lbnOriginalBrojCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbnOriginalBrojCjen.Size = New System.Drawing.Size(229, 22)
        Me.lbnOriginalBrojCjen.TabIndex = 31
        Me.lbnOriginalBrojCjen.Text = "lbnOriginalBrojCjen"
        '
        'lblTarifaCjen
        '
        Me.lblTarifaCjen.Appearance.BackColor = System.Drawing.Color.Lime
        Me.lblTarifaCjen.Appearance.Options.UseBackColor = True
        Me.lblTarifaCjen.Location = New System.Drawing.Point(441, 77)
        Me.lblTarifaCjen.Name = "lblTarifaCjen"
        Me.lblTarifaCjen.Size = New System.Drawing.Size(60, 13)
        Me.lblTarifaCjen.TabIndex = 30
        Me.lblTarifaCjen.Text = "lblTarifaCjen"
        Me.lblTarifaCjen.Visible = False
        '
        'rgNacinCijenaCjen
        '
        Me.rgNacinCijenaCjen.EditValue = CType(1, Byte)
        Me.rgNacinCijenaCjen.EnterMoveNextControl = True
        Me.rgNacinCijenaCjen.Location = New System.Drawing.Point(344, 93)
        Me.rgNacinCijenaCjen.Name = "rgNacinCijenaCjen"
        Me.rgNacinCijenaCjen.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNacinCijenaCjen.Properties.Appearance.Options.UseBackColor = True
        Me.rgNacinCijenaCjen.Properties.Columns = 2
        Me.rgNacinCijenaCjen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0, Byte), "vp režim"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Byte), "mprežim")})
        Me.rgNacinCijenaCjen.Size = New System.Drawing.Size(226, 28)
        Me.rgNacinCijenaCjen.TabIndex = 29
        '
        'ceMPCCjen
        '
        Me.ceMPCCjen.EnterMoveNextControl = True
        Me.ceMPCCjen.Location = New System.Drawing.Point(344, 179)
        Me.ceMPCCjen.Name = "ceMPCCjen"
        Me.ceMPCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMPCCjen.Properties.Appearance.Options.UseFont = True
        Me.ceMPCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMPCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMPCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMPCCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMPCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceMPCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMPCCjen.Properties.Mask.EditMask = "n2"
        Me.ceMPCCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceMPCCjen.TabIndex = 17
        '
        'lblMPCCjen
        '
        Me.lblMPCCjen.Location = New System.Drawing.Point(280, 182)
        Me.lblMPCCjen.Name = "lblMPCCjen"
        Me.lblMPCCjen.Size = New System.Drawing.Size(53, 13)
        Me.lblMPCCjen.TabIndex = 16
        Me.lblMPCCjen.Text = "lblMPCCjen"
        '
        'ceVPCCjen
        '
        Me.ceVPCCjen.EnterMoveNextControl = True
        Me.ceVPCCjen.Location = New System.Drawing.Point(344, 153)
        Me.ceVPCCjen.Name = "ceVPCCjen"
        Me.ceVPCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceVPCCjen.Properties.Appearance.Options.UseFont = True
        Me.ceVPCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceVPCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceVPCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceVPCCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceVPCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCCjen.Properties.EditFormat.FormatString = "n2"
        Me.ceVPCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceVPCCjen.Properties.Mask.EditMask = "n2"
        Me.ceVPCCjen.Size = New System.Drawing.Size(124, 20)
        Me.ceVPCCjen.TabIndex = 15
        '
        'lblVPCCjen
        '
        Me.lblVPCCjen.Location = New System.Drawing.Point(280, 156)
        Me.lblVPCCjen.Name = "lblVPCCjen"
        Me.lblVPCCjen.Size = New System.Drawing.Size(51, 13)
        Me.lblVPCCjen.TabIndex = 14
        Me.lblVPCCjen.Text = "lblVPCCjen"
        '
        'ceMarzaPosCjen
        '
        Me.ceMarzaPosCjen.EnterMoveNextControl = True
        Me.ceMarzaPosCjen.Location = New System.Drawing.Point(344, 127)
        Me.ceMarzaPosCjen.Name = "ceMarzaPosCjen"
        Me.ceMarzaPosCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceMarzaPosCjen.Properties.Appearance.Options.UseFont = True
        Me.ceMarzaPosCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceMarzaPosCjen.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceMarzaPosCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ceMarzaPosCjen.Properties.DisplayFormat.FormatString = "n2"
        Me.ceMarzaPosCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ceMarzaPosCjen.Properties.EditFormat.FormatString = "n2"
    End Sub

End Class
