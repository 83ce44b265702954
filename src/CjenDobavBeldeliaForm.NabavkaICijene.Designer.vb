Partial Class CjenDobavBeldeliaForm
    Inherits DevExpress.XtraEditors.XtraForm


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CjenDobavBeldeliaForm))
    Me.ceMarzaPosCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.ceMarzaPosCjen.Properties.Mask.EditMask = "n2"
    Me.ceMarzaPosCjen.Size = New System.Drawing.Size(124, 20)
    Me.ceMarzaPosCjen.TabIndex = 13
    Me.lblMarzaCjen.Location = New System.Drawing.Point(280, 130)
    Me.lblMarzaCjen.Name = "lblMarzaCjen"
    Me.lblMarzaCjen.Size = New System.Drawing.Size(61, 13)
    Me.lblMarzaCjen.TabIndex = 12
    Me.lblMarzaCjen.Text = "lblMarzaCjen"
    Me.ceNCNetoCjen.Enabled = False
    Me.ceNCNetoCjen.EnterMoveNextControl = True
    Me.ceNCNetoCjen.Location = New System.Drawing.Point(540, 51)
    Me.ceNCNetoCjen.Name = "ceNCNetoCjen"
    Me.ceNCNetoCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ceNCNetoCjen.Properties.Appearance.Options.UseFont = True
    Me.ceNCNetoCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.ceNCNetoCjen.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.ceNCNetoCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.ceNCNetoCjen.Properties.DisplayFormat.FormatString = "n2"
    Me.ceNCNetoCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.ceNCNetoCjen.Properties.EditFormat.FormatString = "n2"
    Me.ceNCNetoCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.ceNCNetoCjen.Properties.Mask.EditMask = "n2"
    Me.ceNCNetoCjen.Size = New System.Drawing.Size(38, 20)
    Me.ceNCNetoCjen.TabIndex = 11
    Me.ceNCNetoCjen.Visible = False
    Me.lblNCNetoCjen.Location = New System.Drawing.Point(463, 54)
    Me.lblNCNetoCjen.Name = "lblNCNetoCjen"
    Me.lblNCNetoCjen.Size = New System.Drawing.Size(69, 13)
    Me.lblNCNetoCjen.TabIndex = 10
    Me.lblNCNetoCjen.Text = "lblNCNetoCjen"
    Me.lblNCNetoCjen.Visible = False
    Me.lbnSifraCjen.Appearance.BackColor = System.Drawing.Color.Gray
    Me.lbnSifraCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.lbnSifraCjen.Appearance.ForeColor = System.Drawing.Color.White
    Me.lbnSifraCjen.Appearance.Options.UseBackColor = True
    Me.lbnSifraCjen.Appearance.Options.UseFont = True
    Me.lbnSifraCjen.Appearance.Options.UseForeColor = True
    Me.lbnSifraCjen.Appearance.Options.UseTextOptions = True
    Me.lbnSifraCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lbnSifraCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lbnSifraCjen.Location = New System.Drawing.Point(5, 24)
    Me.lbnSifraCjen.Name = "lbnSifraCjen"
    Me.lbnSifraCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.lbnSifraCjen.Size = New System.Drawing.Size(144, 22)
    Me.lbnSifraCjen.TabIndex = 0
    Me.lbnSifraCjen.Text = "lbnSifraCjen"
    Me.lbnKataloskiCjen.Appearance.BackColor = System.Drawing.Color.Gray
    Me.lbnKataloskiCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.lbnKataloskiCjen.Appearance.ForeColor = System.Drawing.Color.White
    Me.lbnKataloskiCjen.Appearance.Options.UseBackColor = True
    Me.lbnKataloskiCjen.Appearance.Options.UseFont = True
    Me.lbnKataloskiCjen.Appearance.Options.UseForeColor = True
    Me.lbnKataloskiCjen.Appearance.Options.UseTextOptions = True
    Me.lbnKataloskiCjen.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    Me.lbnKataloskiCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lbnKataloskiCjen.Location = New System.Drawing.Point(155, 24)
    Me.lbnKataloskiCjen.Name = "lbnKataloskiCjen"
    Me.lbnKataloskiCjen.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
    Me.lbnKataloskiCjen.Size = New System.Drawing.Size(202, 22)
    Me.lbnKataloskiCjen.TabIndex = 1
    Me.lbnKataloskiCjen.Text = "lbnKataloskiCjen"
    Me.chkProdajnaCijenaFiksiranaCjen.EnterMoveNextControl = True
    Me.chkProdajnaCijenaFiksiranaCjen.Location = New System.Drawing.Point(29, 129)
    Me.chkProdajnaCijenaFiksiranaCjen.Name = "chkProdajnaCijenaFiksiranaCjen"
    Me.chkProdajnaCijenaFiksiranaCjen.Properties.Caption = "chkProdajnaCijenaFiksiranaCjen"
    Me.chkProdajnaCijenaFiksiranaCjen.Size = New System.Drawing.Size(305, 20)
    Me.chkProdajnaCijenaFiksiranaCjen.TabIndex = 5
    Me.cePopustPosCjen.Enabled = False
    Me.cePopustPosCjen.EnterMoveNextControl = True
    Me.cePopustPosCjen.Location = New System.Drawing.Point(409, 51)
    Me.cePopustPosCjen.Name = "cePopustPosCjen"
    Me.cePopustPosCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.cePopustPosCjen.Properties.Appearance.Options.UseFont = True
    Me.cePopustPosCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.cePopustPosCjen.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.cePopustPosCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cePopustPosCjen.Properties.DisplayFormat.FormatString = "n2"
    Me.cePopustPosCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.cePopustPosCjen.Properties.EditFormat.FormatString = "n2"
    Me.cePopustPosCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.cePopustPosCjen.Properties.Mask.EditMask = "n2"
    Me.cePopustPosCjen.Size = New System.Drawing.Size(39, 20)
    Me.cePopustPosCjen.TabIndex = 9
    Me.cePopustPosCjen.Visible = False
    Me.lblPopustPosCjen.Location = New System.Drawing.Point(321, 54)
    Me.lblPopustPosCjen.Name = "lblPopustPosCjen"
    Me.lblPopustPosCjen.Size = New System.Drawing.Size(82, 13)
    Me.lblPopustPosCjen.TabIndex = 8
    Me.lblPopustPosCjen.Text = "lblPopustPosCjen"
    Me.lblPopustPosCjen.Visible = False
    Me.ceNCCjen.Enabled = False
    Me.ceNCCjen.EnterMoveNextControl = True
    Me.ceNCCjen.Location = New System.Drawing.Point(123, 179)
    Me.ceNCCjen.Name = "ceNCCjen"
    Me.ceNCCjen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ceNCCjen.Properties.Appearance.Options.UseFont = True
    Me.ceNCCjen.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.ceNCCjen.Properties.AppearanceFocused.Options.UseBackColor = True
    Me.ceNCCjen.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.ceNCCjen.Properties.DisplayFormat.FormatString = "n2"
    Me.ceNCCjen.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.ceNCCjen.Properties.EditFormat.FormatString = "n2"
    Me.ceNCCjen.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.ceNCCjen.Properties.Mask.EditMask = "n2"
    Me.ceNCCjen.Size = New System.Drawing.Size(124, 20)
    Me.ceNCCjen.TabIndex = 7
    Me.lblNCCjen.Location = New System.Drawing.Point(30, 182)
    Me.lblNCCjen.Name = "lblNCCjen"
    Me.lblNCCjen.Size = New System.Drawing.Size(46, 13)
    Me.lblNCCjen.TabIndex = 6
    Me.lblNCCjen.Text = "lblNCCjen"
    Me.chkReferentnaCijenaCjen.EnterMoveNextControl = True
    Me.chkReferentnaCijenaCjen.Location = New System.Drawing.Point(29, 104)
    Me.chkReferentnaCijenaCjen.Name = "chkReferentnaCijenaCjen"
    Me.chkReferentnaCijenaCjen.Properties.Caption = "chkReferentnaCijenaCjen"
    Me.chkReferentnaCijenaCjen.Size = New System.Drawing.Size(305, 20)
    Me.chkReferentnaCijenaCjen.TabIndex = 4
    Me.chkDogovorenaCijenaCjen.EnterMoveNextControl = True
    Me.chkDogovorenaCijenaCjen.Location = New System.Drawing.Point(29, 79)
    Me.chkDogovorenaCijenaCjen.Name = "chkDogovorenaCijenaCjen"
    Me.chkDogovorenaCijenaCjen.Properties.Caption = "chkDogovorenaCijenaCjen"
    Me.chkDogovorenaCijenaCjen.Size = New System.Drawing.Size(305, 20)
    Me.chkDogovorenaCijenaCjen.TabIndex = 3
    Me.lblNazivArtiklaCjen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblNazivArtiklaCjen.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.lblNazivArtiklaCjen.Appearance.Options.UseFont = True
    Me.lblNazivArtiklaCjen.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
    Me.lblNazivArtiklaCjen.Location = New System.Drawing.Point(21, 47)
    Me.lblNazivArtiklaCjen.Name = "lblNazivArtiklaCjen"
    Me.lblNazivArtiklaCjen.Size = New System.Drawing.Size(557, 26)
    Me.lblNazivArtiklaCjen.TabIndex = 2
    Me.lblNazivArtiklaCjen.Text = "lblNazivArtiklaCjen"
    Me.btnSnimiCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnSnimiCjen.Location = New System.Drawing.Point(480, 206)
    Me.btnSnimiCjen.Name = "btnSnimiCjen"
    Me.btnSnimiCjen.Size = New System.Drawing.Size(112, 32)
    Me.btnSnimiCjen.TabIndex = 18
    Me.btnSnimiCjen.Text = "snimI"
    Me.btnOtkazCjen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnOtkazCjen.Location = New System.Drawing.Point(5, 206)
    Me.btnOtkazCjen.Name = "btnOtkazCjen"
    Me.btnOtkazCjen.Size = New System.Drawing.Size(112, 32)
    Me.btnOtkazCjen.TabIndex = 19
    Me.btnOtkazCjen.Text = "otaz"
    Me.xTCArtikal.Dock = System.Windows.Forms.DockStyle.Fill
    Me.xTCArtikal.Location = New System.Drawing.Point(0, 0)
    Me.xTCArtikal.Name = "xTCArtikal"
    Me.xTCArtikal.SelectedTabPage = Me.xTPArtikalInfo
    Me.xTCArtikal.Size = New System.Drawing.Size(694, 205)
    Me.xTCArtikal.TabIndex = 18
    Me.xTCArtikal.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTPArtikalInfo, Me.xTPNabavka, Me.xTPCjenDobav})
    Me.xTPArtikalInfo.Controls.Add(Me.lblNajnizaNC)
    Me.xTPArtikalInfo.Controls.Add(Me.GCArtikalInfo)
    Me.xTPArtikalInfo.Name = "xTPArtikalInfo"
    Me.xTPArtikalInfo.Size = New System.Drawing.Size(692, 180)
    Me.xTPArtikalInfo.Text = "xTPArtikalInfo"
    Me.lblNajnizaNC.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblNajnizaNC.Location = New System.Drawing.Point(447, 13)
    Me.lblNajnizaNC.Name = "lblNajnizaNC"
    Me.lblNajnizaNC.Size = New System.Drawing.Size(59, 13)
    Me.lblNajnizaNC.TabIndex = 11
    Me.lblNajnizaNC.Text = "lblNajnizaNC"
    Me.GCArtikalInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCArtikalInfo.ContextMenuStrip = Me.cm2
    Me.GCArtikalInfo.Location = New System.Drawing.Point(0, 0)
    Me.GCArtikalInfo.MainView = Me.gvArtikalInfo
    Me.GCArtikalInfo.Name = "GCArtikalInfo"
    Me.GCArtikalInfo.Size = New System.Drawing.Size(429, 148)
    Me.GCArtikalInfo.TabIndex = 10
    Me.GCArtikalInfo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArtikalInfo})
    '
    'cm2
    '
    Me.cm2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_PregledprodajeArtiklA, Me.cm_pregledRezervacijA})
    Me.cm2.Name = "cm2"
    Me.cm2.Size = New System.Drawing.Size(213, 48)
    '
    'cm_PregledprodajeArtiklA
    '
    Me.cm_PregledprodajeArtiklA.Name = "cm_PregledprodajeArtiklA"
    Me.cm_PregledprodajeArtiklA.Size = New System.Drawing.Size(212, 22)
    Me.cm_PregledprodajeArtiklA.Text = "cm_PregledprodajeArtiklA"
    '
    'cm_pregledRezervacijA
    '
    Me.cm_pregledRezervacijA.Name = "cm_pregledRezervacijA"
    Me.cm_pregledRezervacijA.Size = New System.Drawing.Size(212, 22)
    Me.cm_pregledRezervacijA.Text = "cm_pregledRezervacijA"
    '
    'gvArtikalInfo
    '
    Me.gvArtikalInfo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKLADISTE, Me.colSKLADISTENAZIV, Me.colART_SIFRA, Me.colRASPOLOZIVO, Me.colPOC, Me.colSTANJE, Me.colIZLAZ, Me.colPRODAJA, Me.colDNEVNIULAZ, Me.colREZERVACIJA, Me.colDNEVNIIZLAZ, Me.colMPC})
    Me.gvArtikalInfo.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
    Me.gvArtikalInfo.GridControl = Me.GCArtikalInfo
    Me.gvArtikalInfo.Name = "gvArtikalInfo"
    Me.gvArtikalInfo.OptionsBehavior.FocusLeaveOnTab = True
    Me.gvArtikalInfo.OptionsCustomization.AllowGroup = False
    Me.gvArtikalInfo.OptionsFilter.AllowFilterEditor = False
    Me.gvArtikalInfo.OptionsLayout.StoreAppearance = True
    Me.gvArtikalInfo.OptionsNavigation.UseTabKey = False
    Me.gvArtikalInfo.OptionsView.ShowFooter = True
    Me.gvArtikalInfo.OptionsView.ShowGroupPanel = False
    Me.gvArtikalInfo.OptionsView.ShowIndicator = False
    '
    'colSKLADISTE
    '
    Me.colSKLADISTE.FieldName = "SKLADISTE"
    Me.colSKLADISTE.Name = "colSKLADISTE"
    Me.colSKLADISTE.OptionsColumn.AllowEdit = False
    Me.colSKLADISTE.OptionsColumn.AllowFocus = False
    Me.colSKLADISTE.OptionsColumn.FixedWidth = True
    Me.colSKLADISTE.OptionsColumn.ShowInCustomizationForm = False
    '
    'colSKLADISTENAZIV
    '
    Me.colSKLADISTENAZIV.FieldName = "SKLADISTENAZIV"
    Me.colSKLADISTENAZIV.Name = "colSKLADISTENAZIV"
    Me.colSKLADISTENAZIV.OptionsColumn.AllowEdit = False
    Me.colSKLADISTENAZIV.OptionsColumn.AllowFocus = False
    Me.colSKLADISTENAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colSKLADISTENAZIV.Visible = True
    Me.colSKLADISTENAZIV.VisibleIndex = 0
    Me.colSKLADISTENAZIV.Width = 90
    '
    'colART_SIFRA
    '
    Me.colART_SIFRA.FieldName = "ART_SIFRA"
    Me.colART_SIFRA.Name = "colART_SIFRA"
    Me.colART_SIFRA.OptionsColumn.AllowEdit = False
    Me.colART_SIFRA.OptionsColumn.AllowFocus = False
    Me.colART_SIFRA.Visible = True
    Me.colART_SIFRA.VisibleIndex = 1
    Me.colART_SIFRA.Width = 87
    '
    'colRASPOLOZIVO
    '
    Me.colRASPOLOZIVO.AppearanceHeader.Options.UseTextOptions = True
    Me.colRASPOLOZIVO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRASPOLOZIVO.DisplayFormat.FormatString = "n2"
    Me.colRASPOLOZIVO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRASPOLOZIVO.FieldName = "RASPOLOZIVO"
    Me.colRASPOLOZIVO.Name = "colRASPOLOZIVO"
    Me.colRASPOLOZIVO.OptionsColumn.AllowEdit = False
    Me.colRASPOLOZIVO.OptionsColumn.AllowFocus = False
    Me.colRASPOLOZIVO.OptionsFilter.AllowAutoFilter = False
    Me.colRASPOLOZIVO.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RASPOLOZIVO", "{0:n2}", CType(0, Decimal))})
    Me.colRASPOLOZIVO.Visible = True
    Me.colRASPOLOZIVO.VisibleIndex = 2
    Me.colRASPOLOZIVO.Width = 70
    '
    'colPOC
    '
    Me.colPOC.AppearanceHeader.Options.UseTextOptions = True
    Me.colPOC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPOC.Caption = "poč"
    Me.colPOC.DisplayFormat.FormatString = "n2"
    Me.colPOC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPOC.FieldName = "POC"
    Me.colPOC.Name = "colPOC"
    Me.colPOC.OptionsColumn.AllowEdit = False
    Me.colPOC.OptionsColumn.AllowFocus = False
    Me.colPOC.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "POC", "{0:n2}", CType(0, Decimal))})
    Me.colPOC.Visible = True
    Me.colPOC.VisibleIndex = 3
    Me.colPOC.Width = 70
    '
    'colSTANJE
    '
    Me.colSTANJE.AppearanceHeader.Options.UseTextOptions = True
    Me.colSTANJE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colSTANJE.DisplayFormat.FormatString = "n2"
    Me.colSTANJE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colSTANJE.FieldName = "STANJE"
    Me.colSTANJE.Name = "colSTANJE"
    Me.colSTANJE.OptionsColumn.AllowEdit = False
    Me.colSTANJE.OptionsColumn.AllowFocus = False
    Me.colSTANJE.OptionsFilter.AllowAutoFilter = False
    Me.colSTANJE.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "STANJE", "{0:n2}", CType(0, Decimal))})
    Me.colSTANJE.Visible = True
    Me.colSTANJE.VisibleIndex = 4
    Me.colSTANJE.Width = 70
    '
    'colIZLAZ
    '
    Me.colIZLAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colIZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colIZLAZ.DisplayFormat.FormatString = "n2"
    Me.colIZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colIZLAZ.FieldName = "IZLAZ"
    Me.colIZLAZ.Name = "colIZLAZ"
    Me.colIZLAZ.OptionsColumn.AllowEdit = False
    Me.colIZLAZ.OptionsColumn.AllowFocus = False
    Me.colIZLAZ.OptionsFilter.AllowAutoFilter = False
    Me.colIZLAZ.Visible = True
    Me.colIZLAZ.VisibleIndex = 5
    Me.colIZLAZ.Width = 70
    '
    'colPRODAJA
    '
    Me.colPRODAJA.AppearanceHeader.Options.UseTextOptions = True
    Me.colPRODAJA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colPRODAJA.DisplayFormat.FormatString = "n2"
    Me.colPRODAJA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colPRODAJA.FieldName = "PRODAJA"
    Me.colPRODAJA.Name = "colPRODAJA"
    Me.colPRODAJA.OptionsColumn.AllowEdit = False
    Me.colPRODAJA.OptionsColumn.AllowFocus = False
    Me.colPRODAJA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PRODAJA", "{0:n2}", CType(0, Decimal))})
    Me.colPRODAJA.Visible = True
    Me.colPRODAJA.VisibleIndex = 6
    Me.colPRODAJA.Width = 94
    '
    'colDNEVNIULAZ
    '
    Me.colDNEVNIULAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colDNEVNIULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colDNEVNIULAZ.DisplayFormat.FormatString = "n2"
    Me.colDNEVNIULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colDNEVNIULAZ.FieldName = "DNEVNIULAZ"
    Me.colDNEVNIULAZ.Name = "colDNEVNIULAZ"
    Me.colDNEVNIULAZ.OptionsColumn.AllowEdit = False
    Me.colDNEVNIULAZ.OptionsColumn.AllowFocus = False
    Me.colDNEVNIULAZ.OptionsFilter.AllowAutoFilter = False
    Me.colDNEVNIULAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DNEVNIULAZ", "{0:n2}", CType(0, Decimal))})
    Me.colDNEVNIULAZ.Visible = True
    Me.colDNEVNIULAZ.VisibleIndex = 7
    Me.colDNEVNIULAZ.Width = 69
    '
    'colREZERVACIJA
    '
    Me.colREZERVACIJA.AppearanceHeader.Options.UseTextOptions = True
    Me.colREZERVACIJA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colREZERVACIJA.DisplayFormat.FormatString = "n2"
    Me.colREZERVACIJA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colREZERVACIJA.FieldName = "REZERVACIJA"
    Me.colREZERVACIJA.Name = "colREZERVACIJA"
    Me.colREZERVACIJA.OptionsColumn.AllowEdit = False
    Me.colREZERVACIJA.OptionsColumn.AllowFocus = False
    Me.colREZERVACIJA.OptionsFilter.AllowAutoFilter = False
    Me.colREZERVACIJA.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "REZERVACIJA", "{0:n2}", CType(0, Decimal))})
    Me.colREZERVACIJA.Visible = True
    Me.colREZERVACIJA.VisibleIndex = 8
    Me.colREZERVACIJA.Width = 69
    '
    'colDNEVNIIZLAZ
    '
    Me.colDNEVNIIZLAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colDNEVNIIZLAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colDNEVNIIZLAZ.DisplayFormat.FormatString = "n2"
    Me.colDNEVNIIZLAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colDNEVNIIZLAZ.FieldName = "DNEVNIIZLAZ"
    Me.colDNEVNIIZLAZ.Name = "colDNEVNIIZLAZ"
    Me.colDNEVNIIZLAZ.OptionsColumn.AllowEdit = False
    Me.colDNEVNIIZLAZ.OptionsColumn.AllowFocus = False
    Me.colDNEVNIIZLAZ.OptionsFilter.AllowAutoFilter = False
    Me.colDNEVNIIZLAZ.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DNEVNIIZLAZ", "{0:n2}", CType(0, Decimal))})
    Me.colDNEVNIIZLAZ.Visible = True
    Me.colDNEVNIIZLAZ.VisibleIndex = 9
    Me.colDNEVNIIZLAZ.Width = 69
    '
    'colMPC
    '
    Me.colMPC.AppearanceHeader.Options.UseTextOptions = True
    Me.colMPC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colMPC.DisplayFormat.FormatString = "n2"
    Me.colMPC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colMPC.FieldName = "MPC"
    Me.colMPC.Name = "colMPC"
    Me.colMPC.OptionsColumn.AllowEdit = False
    Me.colMPC.OptionsColumn.AllowFocus = False
    Me.colMPC.OptionsFilter.AllowAutoFilter = False
    Me.colMPC.Visible = True
    Me.colMPC.VisibleIndex = 10
    Me.colMPC.Width = 82
    '
    'xTPNabavka
    '
    Me.xTPNabavka.Controls.Add(Me.GCNabavka)
    Me.xTPNabavka.Name = "xTPNabavka"
    Me.xTPNabavka.Size = New System.Drawing.Size(1080, 254)
    Me.xTPNabavka.Text = "xTPNabavka"
    '
    'GCNabavka
    '
    Me.GCNabavka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCNabavka.Location = New System.Drawing.Point(0, 0)
    Me.GCNabavka.MainView = Me.GViewNabavka
    Me.GCNabavka.Name = "GCNabavka"
    Me.GCNabavka.Size = New System.Drawing.Size(1057, 222)
    Me.GCNabavka.TabIndex = 11
    Me.GCNabavka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GViewNabavka})
    '
    'GViewNabavka
    '
    Me.GViewNabavka.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colRMZ_DOKPRATECI, Me.colRMS_ULAZ, Me.colRMS_FC, Me.colRMS_POPUSTPOS, Me.colRMS_NC})
    Me.GViewNabavka.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
    Me.GViewNabavka.GridControl = Me.GCNabavka
    Me.GViewNabavka.Name = "GViewNabavka"
    Me.GViewNabavka.OptionsBehavior.FocusLeaveOnTab = True
    Me.GViewNabavka.OptionsCustomization.AllowGroup = False
    Me.GViewNabavka.OptionsFilter.AllowFilterEditor = False
    Me.GViewNabavka.OptionsLayout.StoreAppearance = True
    Me.GViewNabavka.OptionsNavigation.UseTabKey = False
    Me.GViewNabavka.OptionsView.ShowFooter = True
    Me.GViewNabavka.OptionsView.ShowGroupPanel = False
    Me.GViewNabavka.OptionsView.ShowIndicator = False
    '
    'colRMZ_DOK
    '
    Me.colRMZ_DOK.FieldName = "RMZ_DOK"
    Me.colRMZ_DOK.Name = "colRMZ_DOK"
    Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
    Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
    Me.colRMZ_DOK.OptionsColumn.FixedWidth = True
    Me.colRMZ_DOK.Visible = True
    Me.colRMZ_DOK.VisibleIndex = 0
    Me.colRMZ_DOK.Width = 101
    '
    'colRMZ_DATDOK
    '
    Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
    Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
    Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
    Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
    Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
    Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
    Me.colRMZ_DATDOK.Visible = True
    Me.colRMZ_DATDOK.VisibleIndex = 1
    Me.colRMZ_DATDOK.Width = 121
    '
    'colRMZ_PARTNER
    '
    Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
    Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
    Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
    Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
    Me.colRMZ_PARTNER.Visible = True
    Me.colRMZ_PARTNER.VisibleIndex = 2
    Me.colRMZ_PARTNER.Width = 175
    '
    'colRMZ_DOKPRATECI
    '
    Me.colRMZ_DOKPRATECI.FieldName = "RMZ_DOKPRATECI"
    Me.colRMZ_DOKPRATECI.Name = "colRMZ_DOKPRATECI"
    Me.colRMZ_DOKPRATECI.OptionsColumn.AllowEdit = False
    Me.colRMZ_DOKPRATECI.OptionsColumn.AllowFocus = False
    Me.colRMZ_DOKPRATECI.Visible = True
    Me.colRMZ_DOKPRATECI.VisibleIndex = 3
    Me.colRMZ_DOKPRATECI.Width = 167
    '
    'colRMS_ULAZ
    '
    Me.colRMS_ULAZ.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMS_ULAZ.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_ULAZ.DisplayFormat.FormatString = "n2"
    Me.colRMS_ULAZ.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRMS_ULAZ.FieldName = "RMS_ULAZ"
    Me.colRMS_ULAZ.Name = "colRMS_ULAZ"
    Me.colRMS_ULAZ.OptionsColumn.AllowEdit = False
    Me.colRMS_ULAZ.OptionsColumn.AllowFocus = False
    Me.colRMS_ULAZ.Visible = True
    Me.colRMS_ULAZ.VisibleIndex = 4
    Me.colRMS_ULAZ.Width = 113
    '
    'colRMS_FC
    '
    Me.colRMS_FC.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMS_FC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_FC.DisplayFormat.FormatString = "n2"
    Me.colRMS_FC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRMS_FC.FieldName = "RMS_FC"
    Me.colRMS_FC.Name = "colRMS_FC"
    Me.colRMS_FC.OptionsColumn.AllowEdit = False
    Me.colRMS_FC.OptionsColumn.AllowFocus = False
    Me.colRMS_FC.Visible = True
    Me.colRMS_FC.VisibleIndex = 5
    Me.colRMS_FC.Width = 113
    '
    'colRMS_POPUSTPOS
    '
    Me.colRMS_POPUSTPOS.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMS_POPUSTPOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_POPUSTPOS.DisplayFormat.FormatString = "n2"
    Me.colRMS_POPUSTPOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRMS_POPUSTPOS.FieldName = "RMS_POPUSTPOS"
    Me.colRMS_POPUSTPOS.Name = "colRMS_POPUSTPOS"
    Me.colRMS_POPUSTPOS.OptionsColumn.AllowEdit = False
    Me.colRMS_POPUSTPOS.OptionsColumn.AllowFocus = False
    Me.colRMS_POPUSTPOS.Visible = True
    Me.colRMS_POPUSTPOS.VisibleIndex = 6
    Me.colRMS_POPUSTPOS.Width = 113
    '
    'colRMS_NC
    '
    Me.colRMS_NC.AppearanceHeader.Options.UseTextOptions = True
    Me.colRMS_NC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
    Me.colRMS_NC.DisplayFormat.FormatString = "n2"
    Me.colRMS_NC.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colRMS_NC.FieldName = "RMS_NC"
    Me.colRMS_NC.Name = "colRMS_NC"
    Me.colRMS_NC.OptionsColumn.AllowEdit = False
    Me.colRMS_NC.OptionsColumn.AllowFocus = False
    Me.colRMS_NC.Visible = True
    Me.colRMS_NC.VisibleIndex = 7
    Me.colRMS_NC.Width = 113
    '
    'xTPCjenDobav
    '
    Me.xTPCjenDobav.Controls.Add(Me.GCCjenDobav2)
    Me.xTPCjenDobav.Name = "xTPCjenDobav"
    Me.xTPCjenDobav.Size = New System.Drawing.Size(1080, 254)
    Me.xTPCjenDobav.Text = "xTPCjenDobav"
    '
    'GCCjenDobav2
    '
    Me.GCCjenDobav2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.GCCjenDobav2.ContextMenuStrip = Me.cm4
    Me.GCCjenDobav2.Location = New System.Drawing.Point(0, 0)
    Me.GCCjenDobav2.MainView = Me.gvCjenDobav2
    Me.GCCjenDobav2.Name = "GCCjenDobav2"
    Me.GCCjenDobav2.Size = New System.Drawing.Size(1079, 251)
    Me.GCCjenDobav2.TabIndex = 20
    Me.GCCjenDobav2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCjenDobav2})
    '
    'cm4
    '
    Me.cm4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm4_UparivanjeSifre, Me.cm4_RazduziParSifri})
    Me.cm4.Name = "cm4"
    Me.cm4.Size = New System.Drawing.Size(182, 48)
    '
    'cm4_UparivanjeSifre
    '
    Me.cm4_UparivanjeSifre.Image = CType(resources.GetObject("cm4_UparivanjeSifre.Image"), System.Drawing.Image)
    Me.cm4_UparivanjeSifre.Name = "cm4_UparivanjeSifre"
    Me.cm4_UparivanjeSifre.Size = New System.Drawing.Size(181, 22)
    Me.cm4_UparivanjeSifre.Text = "cm4_UparivanjeSifre"
    '
    'cm4_RazduziParSifri
    '
    Me.cm4_RazduziParSifri.Image = CType(resources.GetObject("cm4_RazduziParSifri.Image"), System.Drawing.Image)
    Me.cm4_RazduziParSifri.Name = "cm4_RazduziParSifri"
    Me.cm4_RazduziParSifri.Size = New System.Drawing.Size(181, 22)
    Me.cm4_RazduziParSifri.Text = "cm4_RazduziParSifri"
    '
    'gvCjenDobav2
    '
    Me.gvCjenDobav2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCD_ID2, Me.colCD_DOBAVLJAC2, Me.colDobavljac2, Me.colCD_SIFRA2, Me.colCD_KATBR2, Me.colCD_ORGBROJ2, Me.colCD_NC2, Me.colCD_POPUSTPOS2, Me.colCD_NCNETO2, Me.colCD_MARZAPOS2, Me.colCD_CIJENABEZ2, Me.colCD_CIJENASA2, Me.colCD_DATUM2, Me.colCD_STARANC2, Me.colCD_PROMJENANC2, Me.colCD_FIKSNANC2, Me.colCD_DOSTUPNOST2, Me.colCD_GARANCIJA2, Me.colCD_NAZIV2})
    Me.gvCjenDobav2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
    Me.gvCjenDobav2.GridControl = Me.GCCjenDobav2
    Me.gvCjenDobav2.Name = "gvCjenDobav2"
    Me.gvCjenDobav2.OptionsBehavior.Editable = False
    Me.gvCjenDobav2.OptionsCustomization.AllowFilter = False
    Me.gvCjenDobav2.OptionsCustomization.AllowGroup = False
    Me.gvCjenDobav2.OptionsFilter.AllowFilterEditor = False
    Me.gvCjenDobav2.OptionsLayout.StoreAppearance = True
    Me.gvCjenDobav2.OptionsNavigation.UseTabKey = False
    Me.gvCjenDobav2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
    Me.gvCjenDobav2.OptionsView.ShowGroupedColumns = True
    Me.gvCjenDobav2.OptionsView.ShowGroupPanel = False
    Me.gvCjenDobav2.OptionsView.ShowIndicator = False
    '
    'colCD_ID2
    '
    Me.colCD_ID2.FieldName = "CD_ID"
    Me.colCD_ID2.Name = "colCD_ID2"
    Me.colCD_ID2.OptionsColumn.AllowEdit = False
    Me.colCD_ID2.OptionsColumn.AllowFocus = False
    Me.colCD_ID2.OptionsColumn.ShowInCustomizationForm = False
    '
    'colCD_DOBAVLJAC2
    '
    Me.colCD_DOBAVLJAC2.FieldName = "CD_DOBAVLJAC"
    Me.colCD_DOBAVLJAC2.Name = "colCD_DOBAVLJAC2"
    Me.colCD_DOBAVLJAC2.OptionsColumn.AllowEdit = False
    Me.colCD_DOBAVLJAC2.OptionsColumn.AllowFocus = False
    Me.colCD_DOBAVLJAC2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colCD_DOBAVLJAC2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    '
    'colDobavljac2
    '
    Me.colDobavljac2.FieldName = "Dobavljac"
    Me.colDobavljac2.Name = "colDobavljac2"
    Me.colDobavljac2.OptionsColumn.AllowEdit = False
    Me.colDobavljac2.OptionsColumn.AllowFocus = False
    Me.colDobavljac2.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
    Me.colDobavljac2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colDobavljac2.Visible = True
    Me.colDobavljac2.VisibleIndex = 0
    Me.colDobavljac2.Width = 88
    '
    'colCD_SIFRA2
    '
    Me.colCD_SIFRA2.FieldName = "CD_SIFRA"
    Me.colCD_SIFRA2.Name = "colCD_SIFRA2"
    Me.colCD_SIFRA2.OptionsColumn.AllowEdit = False
    Me.colCD_SIFRA2.OptionsColumn.AllowFocus = False
    Me.colCD_SIFRA2.Visible = True
    Me.colCD_SIFRA2.VisibleIndex = 1
    '
    'colCD_KATBR2
    '
    Me.colCD_KATBR2.FieldName = "CD_KATBR"
    Me.colCD_KATBR2.Name = "colCD_KATBR2"
    Me.colCD_KATBR2.OptionsColumn.AllowEdit = False
    Me.colCD_KATBR2.OptionsColumn.AllowFocus = False
    Me.colCD_KATBR2.Visible = True
    Me.colCD_KATBR2.VisibleIndex = 2
    Me.colCD_KATBR2.Width = 88
    '
    'colCD_ORGBROJ2
    '
    Me.colCD_ORGBROJ2.FieldName = "CD_ORGBROJ"
    Me.colCD_ORGBROJ2.Name = "colCD_ORGBROJ2"
    Me.colCD_ORGBROJ2.OptionsColumn.AllowEdit = False
    Me.colCD_ORGBROJ2.OptionsColumn.AllowFocus = False
    Me.colCD_ORGBROJ2.Visible = True
    Me.colCD_ORGBROJ2.VisibleIndex = 3
    '
    'colCD_NC2
    '
    Me.colCD_NC2.DisplayFormat.FormatString = "n2"
    Me.colCD_NC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_NC2.FieldName = "CD_NC"
    Me.colCD_NC2.Name = "colCD_NC2"
    Me.colCD_NC2.OptionsColumn.AllowEdit = False
    Me.colCD_NC2.OptionsColumn.AllowFocus = False
    Me.colCD_NC2.Visible = True
    Me.colCD_NC2.VisibleIndex = 4
    Me.colCD_NC2.Width = 86
    '
    'colCD_POPUSTPOS2
    '
    Me.colCD_POPUSTPOS2.DisplayFormat.FormatString = "n2"
    Me.colCD_POPUSTPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_POPUSTPOS2.FieldName = "CD_POPUSTPOS"
    Me.colCD_POPUSTPOS2.Name = "colCD_POPUSTPOS2"
    Me.colCD_POPUSTPOS2.OptionsColumn.AllowEdit = False
    Me.colCD_POPUSTPOS2.OptionsColumn.AllowFocus = False
    Me.colCD_POPUSTPOS2.Visible = True
    Me.colCD_POPUSTPOS2.VisibleIndex = 5
    '
    'colCD_NCNETO2
    '
    Me.colCD_NCNETO2.DisplayFormat.FormatString = "n2"
    Me.colCD_NCNETO2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_NCNETO2.FieldName = "CD_NCNETO"
    Me.colCD_NCNETO2.Name = "colCD_NCNETO2"
    Me.colCD_NCNETO2.OptionsColumn.AllowEdit = False
    Me.colCD_NCNETO2.OptionsColumn.AllowFocus = False
    Me.colCD_NCNETO2.Visible = True
    Me.colCD_NCNETO2.VisibleIndex = 6
    '
    'colCD_MARZAPOS2
    '
    Me.colCD_MARZAPOS2.DisplayFormat.FormatString = "n2"
    Me.colCD_MARZAPOS2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_MARZAPOS2.FieldName = "CD_MARZAPOS"
    Me.colCD_MARZAPOS2.Name = "colCD_MARZAPOS2"
    Me.colCD_MARZAPOS2.OptionsColumn.AllowEdit = False
    Me.colCD_MARZAPOS2.OptionsColumn.AllowFocus = False
    Me.colCD_MARZAPOS2.Visible = True
    Me.colCD_MARZAPOS2.VisibleIndex = 7
    Me.colCD_MARZAPOS2.Width = 98
    '
    'colCD_CIJENABEZ2
    '
    Me.colCD_CIJENABEZ2.Caption = "cijenabez"
    Me.colCD_CIJENABEZ2.DisplayFormat.FormatString = "n2"
    Me.colCD_CIJENABEZ2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_CIJENABEZ2.FieldName = "CD_CIJENABEZ"
    Me.colCD_CIJENABEZ2.Name = "colCD_CIJENABEZ2"
    Me.colCD_CIJENABEZ2.OptionsColumn.AllowEdit = False
    Me.colCD_CIJENABEZ2.OptionsColumn.AllowFocus = False
    Me.colCD_CIJENABEZ2.Visible = True
    Me.colCD_CIJENABEZ2.VisibleIndex = 8
    Me.colCD_CIJENABEZ2.Width = 86
    '
    'colCD_CIJENASA2
    '
    Me.colCD_CIJENASA2.Caption = "cijenasa"
    Me.colCD_CIJENASA2.DisplayFormat.FormatString = "n2"
    Me.colCD_CIJENASA2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_CIJENASA2.FieldName = "CD_CIJENASA"
    Me.colCD_CIJENASA2.Name = "colCD_CIJENASA2"
    Me.colCD_CIJENASA2.OptionsColumn.AllowEdit = False
    Me.colCD_CIJENASA2.OptionsColumn.AllowFocus = False
    Me.colCD_CIJENASA2.Visible = True
    Me.colCD_CIJENASA2.VisibleIndex = 9
    Me.colCD_CIJENASA2.Width = 86
    '
    'colCD_DATUM2
    '
    Me.colCD_DATUM2.DisplayFormat.FormatString = "d"
    Me.colCD_DATUM2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
    Me.colCD_DATUM2.FieldName = "CD_DATUM"
    Me.colCD_DATUM2.Name = "colCD_DATUM2"
    Me.colCD_DATUM2.OptionsColumn.AllowEdit = False
    Me.colCD_DATUM2.OptionsColumn.AllowFocus = False
    Me.colCD_DATUM2.Visible = True
    Me.colCD_DATUM2.VisibleIndex = 10
    Me.colCD_DATUM2.Width = 86
    '
    'colCD_STARANC2
    '
    Me.colCD_STARANC2.DisplayFormat.FormatString = "n2"
    Me.colCD_STARANC2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
    Me.colCD_STARANC2.FieldName = "CD_STARANC"
    Me.colCD_STARANC2.Name = "colCD_STARANC2"
    Me.colCD_STARANC2.OptionsColumn.AllowEdit = False
    Me.colCD_STARANC2.OptionsColumn.AllowFocus = False
    Me.colCD_STARANC2.Visible = True
    Me.colCD_STARANC2.VisibleIndex = 11
    '
    'colCD_PROMJENANC2
    '
    Me.colCD_PROMJENANC2.FieldName = "CD_PROMJENANC"
    Me.colCD_PROMJENANC2.Name = "colCD_PROMJENANC2"
    Me.colCD_PROMJENANC2.OptionsColumn.AllowEdit = False
    Me.colCD_PROMJENANC2.OptionsColumn.AllowFocus = False
    Me.colCD_PROMJENANC2.Visible = True
    Me.colCD_PROMJENANC2.VisibleIndex = 12
    '
    'colCD_FIKSNANC2
    '
    Me.colCD_FIKSNANC2.FieldName = "CD_FIKSNANC"
    Me.colCD_FIKSNANC2.Name = "colCD_FIKSNANC2"
    Me.colCD_FIKSNANC2.OptionsColumn.AllowEdit = False
    Me.colCD_FIKSNANC2.OptionsColumn.AllowFocus = False
    Me.colCD_FIKSNANC2.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
    Me.colCD_FIKSNANC2.Visible = True
    Me.colCD_FIKSNANC2.VisibleIndex = 13
    '
    'colCD_DOSTUPNOST2
    '
    Me.colCD_DOSTUPNOST2.FieldName = "CD_DOSTUPNOST"
    Me.colCD_DOSTUPNOST2.Name = "colCD_DOSTUPNOST2"
    Me.colCD_DOSTUPNOST2.OptionsColumn.AllowEdit = False
    Me.colCD_DOSTUPNOST2.OptionsColumn.AllowFocus = False
    Me.colCD_DOSTUPNOST2.Visible = True
    Me.colCD_DOSTUPNOST2.VisibleIndex = 14
    '
    'colCD_GARANCIJA2
    '
    Me.colCD_GARANCIJA2.FieldName = "CD_GARANCIJA"
    Me.colCD_GARANCIJA2.Name = "colCD_GARANCIJA2"
    Me.colCD_GARANCIJA2.OptionsColumn.AllowEdit = False
    Me.colCD_GARANCIJA2.OptionsColumn.AllowFocus = False
    Me.colCD_GARANCIJA2.Visible = True
    Me.colCD_GARANCIJA2.VisibleIndex = 15
    '
    'colCD_NAZIV2
    '
    Me.colCD_NAZIV2.FieldName = "CD_NAZIV"
    Me.colCD_NAZIV2.Name = "colCD_NAZIV2"
    Me.colCD_NAZIV2.OptionsColumn.AllowEdit = False
    Me.colCD_NAZIV2.OptionsColumn.AllowFocus = False
    Me.colCD_NAZIV2.OptionsColumn.ShowInCustomizationForm = False
    '
    'gcOdredivanjeSkladistaCijena
    '
    Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.btnSnimiSkladiste)
    Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.btnOtkazSkladista)
    Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.LookUpSkladista)
    Me.gcOdredivanjeSkladistaCijena.Controls.Add(Me.lblSkladiste)
    Me.gcOdredivanjeSkladistaCijena.Location = New System.Drawing.Point(698, 121)
    Me.gcOdredivanjeSkladistaCijena.Name = "gcOdredivanjeSkladistaCijena"
    Me.gcOdredivanjeSkladistaCijena.Size = New System.Drawing.Size(385, 122)
    Me.gcOdredivanjeSkladistaCijena.TabIndex = 17
    Me.gcOdredivanjeSkladistaCijena.Text = "gcOdredivanjeSkladistaCijena"
    Me.gcOdredivanjeSkladistaCijena.Visible = False
    '
    'btnSnimiSkladiste
    '
    Me.btnSnimiSkladiste.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnSnimiSkladiste.Location = New System.Drawing.Point(268, 85)
    Me.btnSnimiSkladiste.Name = "btnSnimiSkladiste"
    Me.btnSnimiSkladiste.Size = New System.Drawing.Size(112, 32)
    Me.btnSnimiSkladiste.TabIndex = 2
    Me.btnSnimiSkladiste.Text = "snajmi"
    '
    'btnOtkazSkladista
    '
    Me.btnOtkazSkladista.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnOtkazSkladista.Location = New System.Drawing.Point(5, 85)
    Me.btnOtkazSkladista.Name = "btnOtkazSkladista"
    Me.btnOtkazSkladista.Size = New System.Drawing.Size(112, 32)
    Me.btnOtkazSkladista.TabIndex = 3
    Me.btnOtkazSkladista.Text = "otaz"
    '
    'LookUpSkladista
    '
    Me.LookUpSkladista.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.LookUpSkladista.EnterMoveNextControl = True
    Me.LookUpSkladista.Location = New System.Drawing.Point(18, 43)
    Me.LookUpSkladista.Name = "LookUpSkladista"
    Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.LookUpSkladista.Properties.DropDownRows = 10
    Me.LookUpSkladista.Properties.ImmediatePopup = True
    Me.LookUpSkladista.Properties.NullText = ""
    Me.LookUpSkladista.Properties.ShowFooter = False
    Me.LookUpSkladista.Properties.ShowHeader = False
    Me.LookUpSkladista.Size = New System.Drawing.Size(352, 20)
    Me.LookUpSkladista.TabIndex = 1
    '
    'lblSkladiste
    '
    Me.lblSkladiste.Location = New System.Drawing.Point(18, 24)
    Me.lblSkladiste.Name = "lblSkladiste"
    Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
    Me.lblSkladiste.TabIndex = 0
    Me.lblSkladiste.Text = "lblSkladiste"
    '
    'GCCijene
    '
    Me.GCCijene.ContextMenuStrip = Me.cm3
    Me.GCCijene.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GCCijene.Location = New System.Drawing.Point(0, 0)
    Me.GCCijene.MainView = Me.gvCijene
    Me.GCCijene.Name = "GCCijene"
    Me.GCCijene.Size = New System.Drawing.Size(694, 279)
    Me.GCCijene.TabIndex = 16
    Me.GCCijene.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCijene})
    '
    'cm3
    '
    Me.cm3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_UparivanjeArtikalaCjenovnik, Me.cm_SetovanjeArtiklaCjenovnik, Me.cm_stanjeKodDobavljaca, Me.cm_OdredjivanjeMinimumMaximum})
    Me.cm3.Name = "cm3"
    Me.cm3.Size = New System.Drawing.Size(272, 92)
    '
    'cm_UparivanjeArtikalaCjenovnik
    '
    Me.cm_UparivanjeArtikalaCjenovnik.Image = CType(resources.GetObject("cm_UparivanjeArtikalaCjenovnik.Image"), System.Drawing.Image)
    Me.cm_UparivanjeArtikalaCjenovnik.Name = "cm_UparivanjeArtikalaCjenovnik"
    Me.cm_UparivanjeArtikalaCjenovnik.Size = New System.Drawing.Size(271, 22)
    Me.cm_UparivanjeArtikalaCjenovnik.Text = "cm_UparivanjeArtikalaCjenovnik"
    '
    'cm_SetovanjeArtiklaCjenovnik
    '
    Me.cm_SetovanjeArtiklaCjenovnik.Image = CType(resources.GetObject("cm_SetovanjeArtiklaCjenovnik.Image"), System.Drawing.Image)
    Me.cm_SetovanjeArtiklaCjenovnik.Name = "cm_SetovanjeArtiklaCjenovnik"
    Me.cm_SetovanjeArtiklaCjenovnik.Size = New System.Drawing.Size(271, 22)
    Me.cm_SetovanjeArtiklaCjenovnik.Text = "cm_SetovanjeArtiklaCjenovnik"
    '
    'cm_stanjeKodDobavljaca
    '
    Me.cm_stanjeKodDobavljaca.Image = CType(resources.GetObject("cm_stanjeKodDobavljaca.Image"), System.Drawing.Image)
    Me.cm_stanjeKodDobavljaca.Name = "cm_stanjeKodDobavljaca"
    Me.cm_stanjeKodDobavljaca.Size = New System.Drawing.Size(271, 22)
    Me.cm_stanjeKodDobavljaca.Text = "cm_stanjeKodDobavljaca_nijeVisible"
    Me.cm_stanjeKodDobavljaca.Visible = False
    '
    'cm_OdredjivanjeMinimumMaximum
    '
    Me.cm_OdredjivanjeMinimumMaximum.Image = CType(resources.GetObject("cm_OdredjivanjeMinimumMaximum.Image"), System.Drawing.Image)
    Me.cm_OdredjivanjeMinimumMaximum.Name = "cm_OdredjivanjeMinimumMaximum"
    Me.cm_OdredjivanjeMinimumMaximum.Size = New System.Drawing.Size(271, 22)
    Me.cm_OdredjivanjeMinimumMaximum.Text = "cm_OdredjivanjeMinimumMaximum"
    '
    'gvCijene
    '
    Me.gvCijene.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSKC_SKLADISTE, Me.colSKC_SIFRA, Me.colART_KATBR, Me.colART_NAZIV, Me.colART_JM, Me.colSKC_NC, Me.colSKC_MARZA, Me.colSKC_CIJENABEZ, Me.colSKC_CIJENASA, Me.colTAR_POSTO, Me.colSKC_MINKOL, Me.colSKC_MAXKOL, Me.colSKC_AKTIVNO, Me.colSKC_ATRAKTIVANOD, Me.colSKC_ATRAKTIVANDO, Me.colGRUPA, Me.colKategorija, Me.colProizvodjac, Me.colUvoznik, Me.colZemljaPorijekla, Me.colART_PAKOVANJE, Me.colART_VRSTA, Me.colSKC_MINMARZA, Me.colART_MARKA, Me.colART_RANG, Me.colART_ZAMJENSKI, Me.colART_CARINSKATARIFA, Me.colSKC_ROKDATUM, Me.colSKC_VS, Me.colART_DATUMPRIJAVE, Me.colART_NAZIV2, Me.colART_GARANCIJA, Me.colART_ORGBROJ, Me.colSKC_STANJE})
    Me.gvCijene.GridControl = Me.GCCijene
    Me.gvCijene.Name = "gvCijene"
    Me.gvCijene.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
    Me.gvCijene.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
    Me.gvCijene.OptionsLayout.StoreAllOptions = True
    Me.gvCijene.OptionsLayout.StoreAppearance = True
    Me.gvCijene.OptionsSelection.InvertSelection = True
    Me.gvCijene.OptionsSelection.MultiSelect = True
    Me.gvCijene.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
    Me.gvCijene.OptionsView.ShowAutoFilterRow = True
    Me.gvCijene.OptionsView.ShowGroupedColumns = True
    Me.gvCijene.OptionsView.ShowIndicator = False
    '
    'colSKC_SKLADISTE
    '
    Me.colSKC_SKLADISTE.FieldName = "SKC_SKLADISTE"
    Me.colSKC_SKLADISTE.Name = "colSKC_SKLADISTE"
    Me.colSKC_SKLADISTE.OptionsColumn.AllowEdit = False
    Me.colSKC_SKLADISTE.OptionsColumn.ShowInCustomizationForm = False
    '
    'colSKC_SIFRA
    '
    Me.colSKC_SIFRA.Caption = "sifra"
    Me.colSKC_SIFRA.FieldName = "SKC_SIFRA"
    Me.colSKC_SIFRA.Name = "colSKC_SIFRA"
    Me.colSKC_SIFRA.OptionsColumn.AllowEdit = False
    Me.colSKC_SIFRA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
    Me.colSKC_SIFRA.Visible = True
    Me.colSKC_SIFRA.VisibleIndex = 0
    '
    'colART_KATBR
    '
    Me.colART_KATBR.Caption = "katbr"
    Me.colART_KATBR.FieldName = "ART_KATBR"
    Me.colART_KATBR.Name = "colART_KATBR"
    Me.colART_KATBR.OptionsColumn.AllowEdit = False
    Me.colART_KATBR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.EndsWith
    '
    'colART_NAZIV
    '
    Me.colART_NAZIV.Caption = "naziv"
    Me.colART_NAZIV.FieldName = "ART_NAZIV"
    End Sub

End Class
