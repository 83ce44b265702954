Partial Class KalkulacijeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KalkulacijeForm))
        Me.cePDVDA.Location = New System.Drawing.Point(156, 271)
        Me.cePDVDA.Name = "cePDVDA"
        Me.cePDVDA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cePDVDA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cePDVDA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cePDVDA.Properties.DisplayFormat.FormatString = "n2"
        Me.cePDVDA.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVDA.Properties.EditFormat.FormatString = "n2"
        Me.cePDVDA.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cePDVDA.Properties.Mask.EditMask = "n2"
        Me.cePDVDA.Properties.Precision = 2
        Me.cePDVDA.Size = New System.Drawing.Size(159, 20)
        Me.cePDVDA.TabIndex = 26
        '
        'lblPDVDA
        '
        Me.lblPDVDA.Location = New System.Drawing.Point(13, 274)
        Me.lblPDVDA.Name = "lblPDVDA"
        Me.lblPDVDA.Size = New System.Drawing.Size(43, 13)
        Me.lblPDVDA.TabIndex = 25
        Me.lblPDVDA.Text = "lblPDVDA"
        '
        'lbnKontoUlazniPDV
        '
        Me.lbnKontoUlazniPDV.Location = New System.Drawing.Point(321, 248)
        Me.lbnKontoUlazniPDV.Name = "lbnKontoUlazniPDV"
        Me.lbnKontoUlazniPDV.Size = New System.Drawing.Size(89, 13)
        Me.lbnKontoUlazniPDV.TabIndex = 24
        Me.lbnKontoUlazniPDV.Text = "lbnKontoUlazniPDV"
        '
        'txtKontoUlazniPDV
        '
        Me.txtKontoUlazniPDV.EnterMoveNextControl = True
        Me.txtKontoUlazniPDV.Location = New System.Drawing.Point(156, 245)
        Me.txtKontoUlazniPDV.Name = "txtKontoUlazniPDV"
        Me.txtKontoUlazniPDV.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoUlazniPDV.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoUlazniPDV.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoUlazniPDV.Properties.MaxLength = 20
        Me.txtKontoUlazniPDV.Size = New System.Drawing.Size(159, 20)
        Me.txtKontoUlazniPDV.TabIndex = 23
        Me.txtKontoUlazniPDV.TabStop = False
        '
        'lblKontoUlazniPDV
        '
        Me.lblKontoUlazniPDV.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoUlazniPDV.Appearance.Options.UseFont = True
        Me.lblKontoUlazniPDV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoUlazniPDV.Location = New System.Drawing.Point(13, 248)
        Me.lblKontoUlazniPDV.Name = "lblKontoUlazniPDV"
        Me.lblKontoUlazniPDV.Size = New System.Drawing.Size(85, 13)
        Me.lblKontoUlazniPDV.TabIndex = 22
        Me.lblKontoUlazniPDV.Text = "lblKontoUlazniPDV"
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(156, 379)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpValuta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(159, 20)
        Me.LookUpValuta.TabIndex = 34
        Me.LookUpValuta.Visible = False
        '
        'GCZavTroskovi
        '
        Me.GCZavTroskovi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GCZavTroskovi.Location = New System.Drawing.Point(13, 431)
        Me.GCZavTroskovi.MainView = Me.GVZavTroskovi
        Me.GCZavTroskovi.MenuManager = Me.BarManager1
        Me.GCZavTroskovi.Name = "GCZavTroskovi"
        Me.GCZavTroskovi.Size = New System.Drawing.Size(956, 80)
        Me.GCZavTroskovi.TabIndex = 41
        Me.GCZavTroskovi.TabStop = False
        Me.GCZavTroskovi.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVZavTroskovi})
        Me.GCZavTroskovi.Visible = False
        '
        'GVZavTroskovi
        '
        Me.GVZavTroskovi.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colKZ_ID, Me.colKZ_TRO_ID, Me.colTRO_NAZIV, Me.colKZ_DOBAVLJAC, Me.colP_NAZIV, Me.colKZ_DOK, Me.colKZ_DATDOK, Me.colKZ_PDVKNJIGA, Me.colKZ_IZNOS, Me.colKZ_OSNOVICA, Me.colKZ_PDV, Me.colKZ_KONTODOBAVLJACA, Me.colKZ_KONTOOSNOVICA, Me.colKZ_KONTOPDV, Me.colKZ_VD, Me.colZAG_ID, Me.colTRO_CARINA, Me.colTRO_OSNOVICA, Me.colKZ_OSNOVICA_CARINA, Me.colKZ_KONTOPDVKUF, Me.colKZ_KONTOCARINAKUF, Me.colKZ_SPEDITERPLACA})
        Me.GVZavTroskovi.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVZavTroskovi.GridControl = Me.GCZavTroskovi
        Me.GVZavTroskovi.Name = "GVZavTroskovi"
        Me.GVZavTroskovi.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVZavTroskovi.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GVZavTroskovi.OptionsCustomization.AllowFilter = False
        Me.GVZavTroskovi.OptionsCustomization.AllowGroup = False
        Me.GVZavTroskovi.OptionsNavigation.AutoFocusNewRow = True
        Me.GVZavTroskovi.OptionsNavigation.UseTabKey = False
        Me.GVZavTroskovi.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GVZavTroskovi.OptionsView.ShowGroupPanel = False
        '
        'colKZ_ID
        '
        Me.colKZ_ID.FieldName = "KZ_ID"
        Me.colKZ_ID.Name = "colKZ_ID"
        Me.colKZ_ID.OptionsColumn.AllowEdit = False
        Me.colKZ_ID.OptionsColumn.AllowFocus = False
        Me.colKZ_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_TRO_ID
        '
        Me.colKZ_TRO_ID.FieldName = "KZ_TRO_ID"
        Me.colKZ_TRO_ID.Name = "colKZ_TRO_ID"
        Me.colKZ_TRO_ID.OptionsColumn.AllowEdit = False
        Me.colKZ_TRO_ID.OptionsColumn.AllowFocus = False
        '
        'colTRO_NAZIV
        '
        Me.colTRO_NAZIV.FieldName = "TRO_NAZIV"
        Me.colTRO_NAZIV.Name = "colTRO_NAZIV"
        Me.colTRO_NAZIV.OptionsColumn.AllowEdit = False
        Me.colTRO_NAZIV.OptionsColumn.AllowFocus = False
        Me.colTRO_NAZIV.Visible = True
        Me.colTRO_NAZIV.VisibleIndex = 0
        '
        'colKZ_DOBAVLJAC
        '
        Me.colKZ_DOBAVLJAC.FieldName = "KZ_DOBAVLJAC"
        Me.colKZ_DOBAVLJAC.Name = "colKZ_DOBAVLJAC"
        Me.colKZ_DOBAVLJAC.OptionsColumn.AllowEdit = False
        Me.colKZ_DOBAVLJAC.OptionsColumn.AllowFocus = False
        Me.colKZ_DOBAVLJAC.Visible = True
        Me.colKZ_DOBAVLJAC.VisibleIndex = 1
        '
        'colP_NAZIV
        '
        Me.colP_NAZIV.FieldName = "P_NAZIV"
        Me.colP_NAZIV.Name = "colP_NAZIV"
        Me.colP_NAZIV.OptionsColumn.AllowEdit = False
        Me.colP_NAZIV.OptionsColumn.AllowFocus = False
        Me.colP_NAZIV.Visible = True
        Me.colP_NAZIV.VisibleIndex = 2
        '
        'colKZ_DOK
        '
        Me.colKZ_DOK.FieldName = "KZ_DOK"
        Me.colKZ_DOK.Name = "colKZ_DOK"
        Me.colKZ_DOK.OptionsColumn.AllowEdit = False
        Me.colKZ_DOK.OptionsColumn.AllowFocus = False
        Me.colKZ_DOK.Visible = True
        Me.colKZ_DOK.VisibleIndex = 3
        '
        'colKZ_DATDOK
        '
        Me.colKZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colKZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colKZ_DATDOK.FieldName = "KZ_DATDOK"
        Me.colKZ_DATDOK.Name = "colKZ_DATDOK"
        Me.colKZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colKZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colKZ_DATDOK.Visible = True
        Me.colKZ_DATDOK.VisibleIndex = 4
        '
        'colKZ_PDVKNJIGA
        '
        Me.colKZ_PDVKNJIGA.FieldName = "KZ_PDVKNJIGA"
        Me.colKZ_PDVKNJIGA.Name = "colKZ_PDVKNJIGA"
        Me.colKZ_PDVKNJIGA.OptionsColumn.AllowEdit = False
        Me.colKZ_PDVKNJIGA.OptionsColumn.AllowFocus = False
        '
        'colKZ_IZNOS
        '
        Me.colKZ_IZNOS.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_IZNOS.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_IZNOS.DisplayFormat.FormatString = "n2"
        Me.colKZ_IZNOS.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_IZNOS.FieldName = "KZ_IZNOS"
        Me.colKZ_IZNOS.Name = "colKZ_IZNOS"
        Me.colKZ_IZNOS.OptionsColumn.AllowEdit = False
        Me.colKZ_IZNOS.OptionsColumn.AllowFocus = False
        Me.colKZ_IZNOS.Visible = True
        Me.colKZ_IZNOS.VisibleIndex = 5
        '
        'colKZ_OSNOVICA
        '
        Me.colKZ_OSNOVICA.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_OSNOVICA.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_OSNOVICA.DisplayFormat.FormatString = "n2"
        Me.colKZ_OSNOVICA.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_OSNOVICA.FieldName = "KZ_OSNOVICA"
        Me.colKZ_OSNOVICA.Name = "colKZ_OSNOVICA"
        Me.colKZ_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKZ_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colKZ_OSNOVICA.Visible = True
        Me.colKZ_OSNOVICA.VisibleIndex = 6
        '
        'colKZ_PDV
        '
        Me.colKZ_PDV.AppearanceHeader.Options.UseTextOptions = True
        Me.colKZ_PDV.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colKZ_PDV.DisplayFormat.FormatString = "n2"
        Me.colKZ_PDV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKZ_PDV.FieldName = "KZ_PDV"
        Me.colKZ_PDV.Name = "colKZ_PDV"
        Me.colKZ_PDV.OptionsColumn.AllowEdit = False
        Me.colKZ_PDV.OptionsColumn.AllowFocus = False
        Me.colKZ_PDV.Visible = True
        Me.colKZ_PDV.VisibleIndex = 7
        '
        'colKZ_KONTODOBAVLJACA
        '
        Me.colKZ_KONTODOBAVLJACA.FieldName = "KZ_KONTODOBAVLJACA"
        Me.colKZ_KONTODOBAVLJACA.Name = "colKZ_KONTODOBAVLJACA"
        Me.colKZ_KONTODOBAVLJACA.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTODOBAVLJACA.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOOSNOVICA
        '
        Me.colKZ_KONTOOSNOVICA.FieldName = "KZ_KONTOOSNOVICA"
        Me.colKZ_KONTOOSNOVICA.Name = "colKZ_KONTOOSNOVICA"
        Me.colKZ_KONTOOSNOVICA.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOOSNOVICA.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOPDV
        '
        Me.colKZ_KONTOPDV.FieldName = "KZ_KONTOPDV"
        Me.colKZ_KONTOPDV.Name = "colKZ_KONTOPDV"
        Me.colKZ_KONTOPDV.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOPDV.OptionsColumn.AllowFocus = False
        '
        'colKZ_VD
        '
        Me.colKZ_VD.FieldName = "KZ_VD"
        Me.colKZ_VD.Name = "colKZ_VD"
        Me.colKZ_VD.OptionsColumn.AllowEdit = False
        Me.colKZ_VD.OptionsColumn.AllowFocus = False
        Me.colKZ_VD.OptionsColumn.ShowInCustomizationForm = False
        '
        'colZAG_ID
        '
        Me.colZAG_ID.FieldName = "ZAG_ID"
        Me.colZAG_ID.Name = "colZAG_ID"
        Me.colZAG_ID.OptionsColumn.AllowEdit = False
        Me.colZAG_ID.OptionsColumn.AllowFocus = False
        Me.colZAG_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTRO_CARINA
        '
        Me.colTRO_CARINA.FieldName = "TRO_CARINA"
        Me.colTRO_CARINA.Name = "colTRO_CARINA"
        Me.colTRO_CARINA.OptionsColumn.AllowEdit = False
        Me.colTRO_CARINA.OptionsColumn.AllowFocus = False
        Me.colTRO_CARINA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTRO_OSNOVICA
        '
        Me.colTRO_OSNOVICA.FieldName = "TRO_OSNOVICA"
        Me.colTRO_OSNOVICA.Name = "colTRO_OSNOVICA"
        Me.colTRO_OSNOVICA.OptionsColumn.AllowEdit = False
        Me.colTRO_OSNOVICA.OptionsColumn.AllowFocus = False
        Me.colTRO_OSNOVICA.OptionsColumn.ShowInCustomizationForm = False
        '
        'colKZ_OSNOVICA_CARINA
        '
        Me.colKZ_OSNOVICA_CARINA.FieldName = "KZ_OSNOVICA_CARINA"
        Me.colKZ_OSNOVICA_CARINA.Name = "colKZ_OSNOVICA_CARINA"
        Me.colKZ_OSNOVICA_CARINA.OptionsColumn.AllowEdit = False
        Me.colKZ_OSNOVICA_CARINA.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOPDVKUF
        '
        Me.colKZ_KONTOPDVKUF.FieldName = "KZ_KONTOPDVKUF"
        Me.colKZ_KONTOPDVKUF.Name = "colKZ_KONTOPDVKUF"
        Me.colKZ_KONTOPDVKUF.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOPDVKUF.OptionsColumn.AllowFocus = False
        '
        'colKZ_KONTOCARINAKUF
        '
        Me.colKZ_KONTOCARINAKUF.FieldName = "KZ_KONTOCARINAKUF"
        Me.colKZ_KONTOCARINAKUF.Name = "colKZ_KONTOCARINAKUF"
        Me.colKZ_KONTOCARINAKUF.OptionsColumn.AllowEdit = False
        Me.colKZ_KONTOCARINAKUF.OptionsColumn.AllowFocus = False
        '
        'colKZ_SPEDITERPLACA
        '
        Me.colKZ_SPEDITERPLACA.FieldName = "KZ_SPEDITERPLACA"
        Me.colKZ_SPEDITERPLACA.Name = "colKZ_SPEDITERPLACA"
        Me.colKZ_SPEDITERPLACA.OptionsColumn.AllowEdit = False
        Me.colKZ_SPEDITERPLACA.OptionsColumn.AllowFocus = False
        '
        'txtNapomena
        '
        Me.txtNapomena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNapomena.EnterMoveNextControl = True
        Me.txtNapomena.Location = New System.Drawing.Point(156, 297)
        Me.txtNapomena.Name = "txtNapomena"
        Me.txtNapomena.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtNapomena.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNapomena.Properties.MaxLength = 2000
        Me.txtNapomena.Size = New System.Drawing.Size(810, 50)
        Me.txtNapomena.TabIndex = 30
        '
        'lblNapomena
        '
        Me.lblNapomena.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNapomena.Appearance.Options.UseFont = True
        Me.lblNapomena.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNapomena.Location = New System.Drawing.Point(13, 300)
        Me.lblNapomena.Name = "lblNapomena"
        Me.lblNapomena.Size = New System.Drawing.Size(61, 13)
        Me.lblNapomena.TabIndex = 29
        Me.lblNapomena.Text = "lblNapomena"
        '
        'ceStatVrijednostIzvoza
        '
        Me.ceStatVrijednostIzvoza.EnterMoveNextControl = True
        Me.ceStatVrijednostIzvoza.Location = New System.Drawing.Point(751, 39)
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
        Me.ceStatVrijednostIzvoza.Size = New System.Drawing.Size(53, 20)
        Me.ceStatVrijednostIzvoza.TabIndex = 13
        Me.ceStatVrijednostIzvoza.Visible = False
        '
        'lblStatVrijednostUvoza
        '
        Me.lblStatVrijednostUvoza.Location = New System.Drawing.Point(751, 20)
        Me.lblStatVrijednostUvoza.Name = "lblStatVrijednostUvoza"
        Me.lblStatVrijednostUvoza.Size = New System.Drawing.Size(108, 13)
        Me.lblStatVrijednostUvoza.TabIndex = 12
        Me.lblStatVrijednostUvoza.Text = "lblStatVrijednostUvoza"
        Me.lblStatVrijednostUvoza.Visible = False
        '
        'deDatumFaktura
        '
        Me.deDatumFaktura.EditValue = Nothing
        Me.deDatumFaktura.EnterMoveNextControl = True
        Me.deDatumFaktura.Location = New System.Drawing.Point(156, 167)
        Me.deDatumFaktura.Name = "deDatumFaktura"
        Me.deDatumFaktura.Properties.Appearance.Options.UseTextOptions = True
        Me.deDatumFaktura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDatumFaktura.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDatumFaktura.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDatumFaktura.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumFaktura.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumFaktura.Properties.Mask.EditMask = ""
        Me.deDatumFaktura.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumFaktura.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatumFaktura.Properties.NullDate = New Date(1939, 7, 7, 17, 7, 4, 0)
        Me.deDatumFaktura.Size = New System.Drawing.Size(159, 20)
        Me.deDatumFaktura.TabIndex = 15
        '
        'lblDatumFaktura
        '
        Me.lblDatumFaktura.Location = New System.Drawing.Point(13, 170)
        Me.lblDatumFaktura.Name = "lblDatumFaktura"
        Me.lblDatumFaktura.Size = New System.Drawing.Size(78, 13)
        Me.lblDatumFaktura.TabIndex = 14
        Me.lblDatumFaktura.Text = "lblDatumFaktura"
        '
        'txtFakturaDobav
        '
        Me.txtFakturaDobav.EnterMoveNextControl = True
        Me.txtFakturaDobav.Location = New System.Drawing.Point(156, 141)
        Me.txtFakturaDobav.Name = "txtFakturaDobav"
        Me.txtFakturaDobav.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtFakturaDobav.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFakturaDobav.Properties.MaxLength = 30
        Me.txtFakturaDobav.Size = New System.Drawing.Size(159, 20)
        Me.txtFakturaDobav.TabIndex = 11
        '
        'lblFakturaDobav
        '
        Me.lblFakturaDobav.Location = New System.Drawing.Point(13, 144)
        Me.lblFakturaDobav.Name = "lblFakturaDobav"
        Me.lblFakturaDobav.Size = New System.Drawing.Size(78, 13)
        Me.lblFakturaDobav.TabIndex = 10
        Me.lblFakturaDobav.Text = "lblFakturaDobav"
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(13, 382)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 33
        Me.lblValuta.Text = "lblValuta"
        Me.lblValuta.Visible = False
        '
        'lbnObrJed
        '
        Me.lbnObrJed.Location = New System.Drawing.Point(321, 196)
        Me.lbnObrJed.Name = "lbnObrJed"
        Me.lbnObrJed.Size = New System.Drawing.Size(49, 13)
        Me.lbnObrJed.TabIndex = 21
        Me.lbnObrJed.Text = "lbnObrJed"
        '
        'txtObrJed
        '
        Me.txtObrJed.EnterMoveNextControl = True
        Me.txtObrJed.Location = New System.Drawing.Point(156, 193)
        Me.txtObrJed.Name = "txtObrJed"
        Me.txtObrJed.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtObrJed.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObrJed.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObrJed.Properties.MaxLength = 6
        Me.txtObrJed.Size = New System.Drawing.Size(159, 20)
        Me.txtObrJed.TabIndex = 20
        '
        'lblObrJed
        '
        Me.lblObrJed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblObrJed.Appearance.Options.UseFont = True
        Me.lblObrJed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblObrJed.Location = New System.Drawing.Point(13, 196)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 19
        Me.lblObrJed.Text = "lblObrJed"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(553, 167)
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Appearance.Options.UseTextOptions = True
        Me.deDPO.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.deDPO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.deDPO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 17, 7, 14, 0)
        Me.deDPO.Size = New System.Drawing.Size(100, 20)
        Me.deDPO.TabIndex = 18
        '
        'txtDpoDani
        '
        Me.txtDpoDani.EnterMoveNextControl = True
        Me.txtDpoDani.Location = New System.Drawing.Point(494, 167)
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
        Me.txtDpoDani.Size = New System.Drawing.Size(53, 20)
        Me.txtDpoDani.TabIndex = 17
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(341, 170)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 16
        Me.lblDPO.Text = "lblDPO"
        '
        'lbnKontoPar
        '
        Me.lbnKontoPar.Location = New System.Drawing.Point(321, 118)
        Me.lbnKontoPar.Name = "lbnKontoPar"
        Me.lbnKontoPar.Size = New System.Drawing.Size(58, 13)
        Me.lbnKontoPar.TabIndex = 9
        Me.lbnKontoPar.Text = "lbnKontoPar"
        '
        'txtKontoPar
        '
        Me.txtKontoPar.EnterMoveNextControl = True
        Me.txtKontoPar.Location = New System.Drawing.Point(156, 115)
        Me.txtKontoPar.Name = "txtKontoPar"
        Me.txtKontoPar.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtKontoPar.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtKontoPar.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKontoPar.Properties.MaxLength = 10
        Me.txtKontoPar.Size = New System.Drawing.Size(159, 20)
        Me.txtKontoPar.TabIndex = 8
        '
        'lblKontoPar
        '
        Me.lblKontoPar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKontoPar.Appearance.Options.UseFont = True
        Me.lblKontoPar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblKontoPar.Location = New System.Drawing.Point(13, 118)
        Me.lblKontoPar.Name = "lblKontoPar"
        Me.lblKontoPar.Size = New System.Drawing.Size(54, 13)
        Me.lblKontoPar.TabIndex = 7
        Me.lblKontoPar.Text = "lblKontoPar"
        '
        'lbnDobavljac
        '
        Me.lbnDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbnDobavljac.Appearance.Options.UseFont = True
        Me.lbnDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbnDobavljac.Location = New System.Drawing.Point(321, 92)
        Me.lbnDobavljac.Name = "lbnDobavljac"
        Me.lbnDobavljac.Size = New System.Drawing.Size(61, 13)
        Me.lbnDobavljac.TabIndex = 6
        Me.lbnDobavljac.Text = "lbnDobavljac"
        '
        'txtDobavljac
        '
        Me.txtDobavljac.EnterMoveNextControl = True
        Me.txtDobavljac.Location = New System.Drawing.Point(156, 89)
        Me.txtDobavljac.Name = "txtDobavljac"
        Me.txtDobavljac.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtDobavljac.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDobavljac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDobavljac.Properties.MaxLength = 13
        Me.txtDobavljac.Size = New System.Drawing.Size(159, 20)
        Me.txtDobavljac.TabIndex = 5
        '
        'lblDobavljac
        '
        Me.lblDobavljac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDobavljac.Appearance.Options.UseFont = True
        Me.lblDobavljac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDobavljac.Location = New System.Drawing.Point(13, 92)
        Me.lblDobavljac.Name = "lblDobavljac"
        Me.lblDobavljac.Size = New System.Drawing.Size(57, 13)
        Me.lblDobavljac.TabIndex = 4
        Me.lblDobavljac.Text = "lblDobavljac"
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(494, 63)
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
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 6, 51, 0)
        Me.deDatum.Size = New System.Drawing.Size(159, 20)
        Me.deDatum.TabIndex = 3
        '
        'lblDatum
        '
        Me.lblDatum.Location = New System.Drawing.Point(341, 66)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 2
        Me.lblDatum.Text = "lblDatum"
        '
        'txtBroj
        '
        Me.txtBroj.EnterMoveNextControl = True
        Me.txtBroj.Location = New System.Drawing.Point(156, 63)
        Me.txtBroj.Name = "txtBroj"
        Me.txtBroj.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.txtBroj.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtBroj.Properties.Mask.EditMask = "d6"
        Me.txtBroj.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtBroj.Properties.MaxLength = 6
        Me.txtBroj.Size = New System.Drawing.Size(159, 20)
        Me.txtBroj.TabIndex = 1
        '
        'lblBroj
        '
        Me.lblBroj.Location = New System.Drawing.Point(13, 66)
        Me.lblBroj.Name = "lblBroj"
        Me.lblBroj.Size = New System.Drawing.Size(29, 13)
        Me.lblBroj.TabIndex = 0
        Me.lblBroj.Text = "lblBroj"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(1007, 3)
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
        'btnOtkaziZag
        '
        Me.btnOtkaziZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkaziZag.Location = New System.Drawing.Point(968, 517)
        Me.btnOtkaziZag.Name = "btnOtkaziZag"
        Me.btnOtkaziZag.Size = New System.Drawing.Size(103, 32)
        Me.btnOtkaziZag.TabIndex = 43
        Me.btnOtkaziZag.Text = "btnOtkaziZag"
        '
        'btnSnimiZag
        '
        Me.btnSnimiZag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimiZag.Location = New System.Drawing.Point(859, 517)
        Me.btnSnimiZag.Name = "btnSnimiZag"
        Me.btnSnimiZag.Size = New System.Drawing.Size(103, 32)
        Me.btnSnimiZag.TabIndex = 42
        Me.btnSnimiZag.Text = "btnSnimiZag"
        '
        'pnlSta
        '
        Me.pnlSta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSta.Controls.Add(Me.ProgressStanja)
        Me.pnlSta.Controls.Add(Me.LayoutControlStavki)
        Me.pnlSta.Controls.Add(Me.ceMinMarzaLBB)
        Me.pnlSta.Controls.Add(Me.ceMarzaPosLBB)
        Me.pnlSta.Controls.Add(Me.ceTrenutnoStanjeLBB)
        Me.pnlSta.Controls.Add(Me.lbnLokacija)
        Me.pnlSta.Controls.Add(Me.lbnGrupa)
        Me.pnlSta.Controls.Add(Me.lbnPakovanje)
        Me.pnlSta.Controls.Add(Me.lbnKataloski)
        Me.pnlSta.Controls.Add(Me.lblPrebaciUnos)
        Me.pnlSta.Controls.Add(Me.lbbMPC)
        Me.pnlSta.Controls.Add(Me.lbbVPC)
        Me.pnlSta.Controls.Add(Me.btnSnimiSta)
        Me.pnlSta.Controls.Add(Me.lbnNaziv)
        Me.pnlSta.Controls.Add(Me.GCSta2)
        Me.pnlSta.Controls.Add(Me.btnOtkaziSta)
        Me.pnlSta.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pnlSta.Location = New System.Drawing.Point(100, 10)
        Me.pnlSta.Name = "pnlSta"
        Me.pnlSta.Size = New System.Drawing.Size(1145, 648)
        Me.pnlSta.TabIndex = 16
        Me.pnlSta.Visible = False
        '
        'ProgressStanja
        '
        Me.ProgressStanja.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressStanja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ProgressStanja.Appearance.Options.UseBackColor = True
        Me.ProgressStanja.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ProgressStanja.AppearanceCaption.Options.UseFont = True
        Me.ProgressStanja.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ProgressStanja.AppearanceDescription.Options.UseFont = True
        Me.ProgressStanja.AutoHeight = True
        Me.ProgressStanja.AutoWidth = True
        Me.ProgressStanja.Caption = "Pričekajte"
        Me.ProgressStanja.Description = "Učitavanje..."
        Me.ProgressStanja.Location = New System.Drawing.Point(810, 294)
        Me.ProgressStanja.Name = "ProgressStanja"
        Me.ProgressStanja.Size = New System.Drawing.Size(112, 35)
        Me.ProgressStanja.TabIndex = 95
        Me.ProgressStanja.Text = "ProgressPanel1"
        Me.ProgressStanja.Visible = False
        '
        'LayoutControlStavki
        '
        Me.LayoutControlStavki.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LayoutControlStavki.Controls.Add(Me.lblUneseniBarkod)
        Me.LayoutControlStavki.Controls.Add(Me.lbnKursValutaA)
        Me.LayoutControlStavki.Controls.Add(Me.lbnCarinskaTarifaA)
        Me.LayoutControlStavki.Controls.Add(Me.ceKoeficijentKolicineA)
        Me.LayoutControlStavki.Controls.Add(Me.deRokTrajanjaA)
        Me.LayoutControlStavki.Controls.Add(Me.ceMPCA)
        Me.LayoutControlStavki.Controls.Add(Me.ceVPCA)
        Me.LayoutControlStavki.Controls.Add(Me.ceMarzaA)
        Me.LayoutControlStavki.Controls.Add(Me.comboInfoArtikla)
        Me.LayoutControlStavki.Controls.Add(Me.ceMarzaPosA)
        Me.LayoutControlStavki.Controls.Add(Me.memoInfoArtikla)
        Me.LayoutControlStavki.Controls.Add(Me.ceNCA)
        Me.LayoutControlStavki.Controls.Add(Me.ceZavisniA)
        Me.LayoutControlStavki.Controls.Add(Me.ceZavisniPosA)
        Me.LayoutControlStavki.Controls.Add(Me.ceNetoFCKMA)
        Me.LayoutControlStavki.Controls.Add(Me.ceNetoFCA)
        Me.LayoutControlStavki.Controls.Add(Me.cePopustA)
        Me.LayoutControlStavki.Controls.Add(Me.cePopustPosA)
        Me.LayoutControlStavki.Controls.Add(Me.ceFCA)
        Me.LayoutControlStavki.Controls.Add(Me.ceKolicinaA)
        Me.LayoutControlStavki.Controls.Add(Me.txtSifraA)
        Me.LayoutControlStavki.Controls.Add(Me.chkKolicinaA)
        Me.LayoutControlStavki.Controls.Add(Me.txtCarinskaTarifaA)
        Me.LayoutControlStavki.Controls.Add(Me.txtNaimenovanjeA)
        Me.LayoutControlStavki.Controls.Add(Me.txtPopustRacunicaA)
        Me.LayoutControlStavki.Controls.Add(Me.btnPopustiA)
        Me.LayoutControlStavki.Controls.Add(Me.txtKursValutaA)
        Me.LayoutControlStavki.Controls.Add(Me.txtTarifaA)
        Me.LayoutControlStavki.Controls.Add(Me.txtPorezPosA)
        Me.LayoutControlStavki.Controls.Add(Me.txtPorezA)
        Me.LayoutControlStavki.Controls.Add(Me.txtDodatniTekstA)
        Me.LayoutControlStavki.Controls.Add(Me.FCKalk)
        Me.LayoutControlStavki.Controls.Add(Me.PopustStavka)
        Me.LayoutControlStavki.Controls.Add(Me.PopustKalk)
        Me.LayoutControlStavki.Controls.Add(Me.NetoFCKalk)
        Me.LayoutControlStavki.Controls.Add(Me.NetoFCKMStavka)
        Me.LayoutControlStavki.Controls.Add(Me.NetoFCKMKalk)
        Me.LayoutControlStavki.Controls.Add(Me.ZavisniStavka)
        Me.LayoutControlStavki.Controls.Add(Me.ZavisniKalk)
        Me.LayoutControlStavki.Controls.Add(Me.NCStavka)
        Me.LayoutControlStavki.Controls.Add(Me.NCKalk)
        Me.LayoutControlStavki.Controls.Add(Me.MarzaStavka)
        Me.LayoutControlStavki.Controls.Add(Me.MarzaKalk)
        Me.LayoutControlStavki.Controls.Add(Me.VPCStavka)
        Me.LayoutControlStavki.Controls.Add(Me.VPCKalk)
        Me.LayoutControlStavki.Controls.Add(Me.PorezStavka)
        Me.LayoutControlStavki.Controls.Add(Me.PorezKalk)
        Me.LayoutControlStavki.Controls.Add(Me.MPCStavka)
        Me.LayoutControlStavki.Controls.Add(Me.MPCKalk)
        Me.LayoutControlStavki.Controls.Add(Me.btnPreracunRokovaA)
        Me.LayoutControlStavki.Controls.Add(Me.NetoFCStavka)
        Me.LayoutControlStavki.Controls.Add(Me.FCStavka)
        Me.LayoutControlStavki.Location = New System.Drawing.Point(8, 128)
        Me.LayoutControlStavki.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControlStavki.Name = "LayoutControlStavki"
        Me.LayoutControlStavki.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1270, 170, 650, 400))
        Me.LayoutControlStavki.OptionsFocus.AllowFocusGroups = False
        Me.LayoutControlStavki.OptionsFocus.AllowFocusTabbedGroups = False
        Me.LayoutControlStavki.OptionsFocus.EnableAutoTabOrder = False
        Me.LayoutControlStavki.Root = Me.LayoutControlRootStavki
        Me.LayoutControlStavki.Size = New System.Drawing.Size(1128, 469)
        Me.LayoutControlStavki.TabIndex = 15
        Me.LayoutControlStavki.Text = "LayoutControl1"
        '
        'lblUneseniBarkod
        '
        Me.lblUneseniBarkod.Appearance.BackColor = System.Drawing.Color.Gray
        Me.lblUneseniBarkod.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUneseniBarkod.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblUneseniBarkod.Appearance.Options.UseBackColor = True
        Me.lblUneseniBarkod.Appearance.Options.UseFont = True
        Me.lblUneseniBarkod.Appearance.Options.UseForeColor = True
        Me.lblUneseniBarkod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUneseniBarkod.Location = New System.Drawing.Point(325, 5)
        Me.lblUneseniBarkod.Name = "lblUneseniBarkod"
        Me.lblUneseniBarkod.Padding = New System.Windows.Forms.Padding(4, 0, 0, 0)
        Me.lblUneseniBarkod.Size = New System.Drawing.Size(128, 16)
        Me.lblUneseniBarkod.StyleController = Me.LayoutControlStavki
        Me.lblUneseniBarkod.TabIndex = 1
        Me.lblUneseniBarkod.Text = "lblUneseniBarkod"
        '
        'lbnKursValutaA
        '
        Me.lbnKursValutaA.Location = New System.Drawing.Point(328, 227)
        Me.lbnKursValutaA.Name = "lbnKursValutaA"
        Me.lbnKursValutaA.Size = New System.Drawing.Size(72, 13)
        Me.lbnKursValutaA.StyleController = Me.LayoutControlStavki
        Me.lbnKursValutaA.TabIndex = 35
        Me.lbnKursValutaA.Text = "lbnKursValutaA"
        '
        'lbnCarinskaTarifaA
        '
        Me.lbnCarinskaTarifaA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lbnCarinskaTarifaA.Location = New System.Drawing.Point(325, 56)
        Me.lbnCarinskaTarifaA.Name = "lbnCarinskaTarifaA"
        Me.lbnCarinskaTarifaA.Size = New System.Drawing.Size(135, 13)
        Me.lbnCarinskaTarifaA.StyleController = Me.LayoutControlStavki
        Me.lbnCarinskaTarifaA.TabIndex = 29
        Me.lbnCarinskaTarifaA.Text = "lbnCarinskaTarifaA"
        '
        'ceKoeficijentKolicineA
        '
        Me.ceKoeficijentKolicineA.EnterMoveNextControl = True
        Me.ceKoeficijentKolicineA.Location = New System.Drawing.Point(359, 28)
        Me.ceKoeficijentKolicineA.MenuManager = Me.BarManager1
        Me.ceKoeficijentKolicineA.Name = "ceKoeficijentKolicineA"
        Me.ceKoeficijentKolicineA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ceKoeficijentKolicineA.Properties.Appearance.Options.UseFont = True
        Me.ceKoeficijentKolicineA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.ceKoeficijentKolicineA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.ceKoeficijentKolicineA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    End Sub
End Class
