Partial Class FaktureServisiForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FaktureServisiForm))
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRMZ_DOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_DATDOK = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_PARTNER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPARTNERNAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_OBRJED = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZVPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMS_IZLAZMPV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRMZ_POS_SIFRAOSIGURANJA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUGOVOR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrev = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTIP = New DevExpress.XtraEditors.LabelControl()
        Me.GroupPanel = New DevExpress.XtraEditors.GroupControl()
        Me.LookUpSkladista = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.cePromjeniPrimaoca = New DevExpress.XtraEditors.CheckEdit()
        Me.panelNovaFaktura = New DevExpress.XtraEditors.PanelControl()
        Me.chkCijeneIzCjenovnika = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpValuta = New DevExpress.XtraEditors.LookUpEdit()
        Me.ceSpojiKolicine = New DevExpress.XtraEditors.CheckEdit()
        Me.lblValuta = New DevExpress.XtraEditors.LabelControl()
        Me.deDPO = New DevExpress.XtraEditors.DateEdit()
        Me.txtDPODani = New DevExpress.XtraEditors.TextEdit()
        Me.lblDPO = New DevExpress.XtraEditors.LabelControl()
        Me.lblObrJed = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpObrJed = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpNacinPlacanja = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblNacinPlacanja = New DevExpress.XtraEditors.LabelControl()
        Me.deDatumNarudzbe = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatumNarudzbe = New DevExpress.XtraEditors.LabelControl()
        Me.txtNarudzba = New DevExpress.XtraEditors.TextEdit()
        Me.lblNarudzba = New DevExpress.XtraEditors.LabelControl()
        Me.deDatum = New DevExpress.XtraEditors.DateEdit()
        Me.lblDatum = New DevExpress.XtraEditors.LabelControl()
        Me.LookUFakture = New DevExpress.XtraEditors.LookUpEdit()
        Me.rgVrstaFakture = New DevExpress.XtraEditors.RadioGroup()
        Me.lbnKupac = New DevExpress.XtraEditors.LabelControl()
        Me.txtKupac = New DevExpress.XtraEditors.TextEdit()
        Me.lblKupac = New DevExpress.XtraEditors.LabelControl()
        Me.rgNacinKreiranja = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel.SuspendLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cePromjeniPrimaoca.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelNovaFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelNovaFaktura.SuspendLayout()
        CType(Me.chkCijeneIzCjenovnika.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSpojiKolicine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNarudzbe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatumNarudzbe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNarudzba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUFakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgNacinKreiranja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GControl
        '
        Me.GControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GControl.Location = New System.Drawing.Point(12, 70)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(869, 394)
        Me.GControl.TabIndex = 0
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRMZ_DOK, Me.colRMZ_DATDOK, Me.colRMZ_PARTNER, Me.colPARTNERNAZIV, Me.colRMZ_ID, Me.colRMZ_OBRJED, Me.colRMS_IZLAZVPV, Me.colRMS_IZLAZMPV, Me.colRMZ_POS_SIFRAOSIGURANJA, Me.colUGOVOR})
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsNavigation.UseTabKey = False
        Me.GView.OptionsSelection.CheckBoxSelectorColumnWidth = 35
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowFooter = True
        Me.GView.OptionsView.ShowGroupPanel = False
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colRMZ_DOK
        '
        Me.colRMZ_DOK.FieldName = "RMZ_DOK"
        Me.colRMZ_DOK.Name = "colRMZ_DOK"
        Me.colRMZ_DOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DOK.Visible = True
        Me.colRMZ_DOK.VisibleIndex = 1
        Me.colRMZ_DOK.Width = 102
        '
        'colRMZ_DATDOK
        '
        Me.colRMZ_DATDOK.AppearanceCell.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.AppearanceHeader.Options.UseTextOptions = True
        Me.colRMZ_DATDOK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colRMZ_DATDOK.DisplayFormat.FormatString = "d"
        Me.colRMZ_DATDOK.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRMZ_DATDOK.FieldName = "RMZ_DATDOK"
        Me.colRMZ_DATDOK.Name = "colRMZ_DATDOK"
        Me.colRMZ_DATDOK.OptionsColumn.AllowEdit = False
        Me.colRMZ_DATDOK.OptionsColumn.AllowFocus = False
        Me.colRMZ_DATDOK.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colRMZ_DATDOK.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_DATDOK.Visible = True
        Me.colRMZ_DATDOK.VisibleIndex = 2
        Me.colRMZ_DATDOK.Width = 99
        '
        'colRMZ_PARTNER
        '
        Me.colRMZ_PARTNER.FieldName = "RMZ_PARTNER"
        Me.colRMZ_PARTNER.Name = "colRMZ_PARTNER"
        Me.colRMZ_PARTNER.OptionsColumn.AllowEdit = False
        Me.colRMZ_PARTNER.OptionsColumn.AllowFocus = False
        Me.colRMZ_PARTNER.OptionsColumn.FixedWidth = True
        Me.colRMZ_PARTNER.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_PARTNER.Visible = True
        Me.colRMZ_PARTNER.VisibleIndex = 3
        Me.colRMZ_PARTNER.Width = 80
        '
        'colPARTNERNAZIV
        '
        Me.colPARTNERNAZIV.FieldName = "PARTNERNAZIV"
        Me.colPARTNERNAZIV.Name = "colPARTNERNAZIV"
        Me.colPARTNERNAZIV.OptionsColumn.AllowEdit = False
        Me.colPARTNERNAZIV.OptionsColumn.AllowFocus = False
        Me.colPARTNERNAZIV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPARTNERNAZIV.Visible = True
        Me.colPARTNERNAZIV.VisibleIndex = 4
        Me.colPARTNERNAZIV.Width = 236
        '
        'colRMZ_ID
        '
        Me.colRMZ_ID.FieldName = "RMZ_ID"
        Me.colRMZ_ID.Name = "colRMZ_ID"
        Me.colRMZ_ID.OptionsColumn.AllowEdit = False
        Me.colRMZ_ID.OptionsColumn.AllowFocus = False
        Me.colRMZ_ID.OptionsColumn.ShowInCustomizationForm = False
        Me.colRMZ_ID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colRMZ_OBRJED
        '
        Me.colRMZ_OBRJED.FieldName = "RMZ_OBRJED"
        Me.colRMZ_OBRJED.Name = "colRMZ_OBRJED"
        Me.colRMZ_OBRJED.OptionsColumn.AllowEdit = False
        Me.colRMZ_OBRJED.OptionsColumn.AllowFocus = False
        Me.colRMZ_OBRJED.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_OBRJED.Visible = True
        Me.colRMZ_OBRJED.VisibleIndex = 5
        Me.colRMZ_OBRJED.Width = 84
        '
        'colRMS_IZLAZVPV
        '
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZVPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZVPV.FieldName = "RMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.Name = "colRMS_IZLAZVPV"
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZVPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZVPV.OptionsFilter.AllowAutoFilter = False
        Me.colRMS_IZLAZVPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZVPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZVPV", "{0:n2}")})
        Me.colRMS_IZLAZVPV.Visible = True
        Me.colRMS_IZLAZVPV.VisibleIndex = 6
        Me.colRMS_IZLAZVPV.Width = 80
        '
        'colRMS_IZLAZMPV
        '
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatString = "n2"
        Me.colRMS_IZLAZMPV.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRMS_IZLAZMPV.FieldName = "RMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.Name = "colRMS_IZLAZMPV"
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowEdit = False
        Me.colRMS_IZLAZMPV.OptionsColumn.AllowFocus = False
        Me.colRMS_IZLAZMPV.OptionsFilter.AllowAutoFilter = False
        Me.colRMS_IZLAZMPV.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMS_IZLAZMPV.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "RMS_IZLAZMPV", "{0:n2}")})
        Me.colRMS_IZLAZMPV.Visible = True
        Me.colRMS_IZLAZMPV.VisibleIndex = 7
        Me.colRMS_IZLAZMPV.Width = 86
        '
        'colRMZ_POS_SIFRAOSIGURANJA
        '
        Me.colRMZ_POS_SIFRAOSIGURANJA.FieldName = "RMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.Name = "colRMZ_POS_SIFRAOSIGURANJA"
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowEdit = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsColumn.AllowFocus = False
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colRMZ_POS_SIFRAOSIGURANJA.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colRMZ_POS_SIFRAOSIGURANJA.Visible = True
        Me.colRMZ_POS_SIFRAOSIGURANJA.VisibleIndex = 8
        '
        'colUGOVOR
        '
        Me.colUGOVOR.FieldName = "UGOVOR"
        Me.colUGOVOR.Name = "colUGOVOR"
        Me.colUGOVOR.OptionsColumn.AllowEdit = False
        Me.colUGOVOR.OptionsColumn.AllowFocus = False
        Me.colUGOVOR.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colUGOVOR.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.colUGOVOR.Visible = True
        Me.colUGOVOR.VisibleIndex = 9
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.Location = New System.Drawing.Point(575, 470)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(98, 34)
        Me.btnPrev.TabIndex = 1
        Me.btnPrev.Text = "btnPrev"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(679, 470)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(98, 34)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "btnNext"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(783, 470)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(98, 34)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "btnCancel"
        '
        'lblTIP
        '
        Me.lblTIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTIP.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTIP.Appearance.Options.UseFont = True
        Me.lblTIP.Appearance.Options.UseTextOptions = True
        Me.lblTIP.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTIP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTIP.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTIP.Location = New System.Drawing.Point(12, 12)
        Me.lblTIP.Name = "lblTIP"
        Me.lblTIP.Size = New System.Drawing.Size(869, 52)
        Me.lblTIP.TabIndex = 4
        Me.lblTIP.Text = "lblTip"
        '
        'GroupPanel
        '
        Me.GroupPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupPanel.Controls.Add(Me.LookUpSkladista)
        Me.GroupPanel.Controls.Add(Me.lblSkladiste)
        Me.GroupPanel.Controls.Add(Me.cePromjeniPrimaoca)
        Me.GroupPanel.Controls.Add(Me.panelNovaFaktura)
        Me.GroupPanel.Controls.Add(Me.LookUFakture)
        Me.GroupPanel.Controls.Add(Me.rgVrstaFakture)
        Me.GroupPanel.Controls.Add(Me.lbnKupac)
        Me.GroupPanel.Controls.Add(Me.txtKupac)
        Me.GroupPanel.Controls.Add(Me.lblKupac)
        Me.GroupPanel.Location = New System.Drawing.Point(12, 70)
        Me.GroupPanel.Name = "GroupPanel"
        Me.GroupPanel.Size = New System.Drawing.Size(869, 394)
        Me.GroupPanel.TabIndex = 5
        Me.GroupPanel.Text = "GroupControl1"
        Me.GroupPanel.Visible = False
        '
        'LookUpSkladista
        '
        Me.LookUpSkladista.EnterMoveNextControl = True
        Me.LookUpSkladista.Location = New System.Drawing.Point(207, 65)
        Me.LookUpSkladista.Name = "LookUpSkladista"
        Me.LookUpSkladista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.LookUpSkladista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.LookUpSkladista.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSkladista.Properties.DropDownRows = 10
        Me.LookUpSkladista.Properties.NullText = ""
        Me.LookUpSkladista.Properties.ShowFooter = False
        Me.LookUpSkladista.Properties.ShowHeader = False
        Me.LookUpSkladista.Size = New System.Drawing.Size(256, 20)
        Me.LookUpSkladista.TabIndex = 2
        Me.LookUpSkladista.Visible = False
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(141, 68)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 6
        Me.lblSkladiste.Text = "lblSkladiste"
        Me.lblSkladiste.Visible = False
        '
        'cePromjeniPrimaoca
        '
        Me.cePromjeniPrimaoca.EnterMoveNextControl = True
        Me.cePromjeniPrimaoca.Location = New System.Drawing.Point(207, 77)
        Me.cePromjeniPrimaoca.Name = "cePromjeniPrimaoca"
        Me.cePromjeniPrimaoca.Properties.Caption = "cePromjeniPrimaoca"
        Me.cePromjeniPrimaoca.Size = New System.Drawing.Size(160, 20)
        Me.cePromjeniPrimaoca.TabIndex = 2
        Me.cePromjeniPrimaoca.Visible = False
        '
        'panelNovaFaktura
        '
        Me.panelNovaFaktura.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.panelNovaFaktura.Controls.Add(Me.chkCijeneIzCjenovnika)
        Me.panelNovaFaktura.Controls.Add(Me.LookUpValuta)
        Me.panelNovaFaktura.Controls.Add(Me.ceSpojiKolicine)
        Me.panelNovaFaktura.Controls.Add(Me.lblValuta)
        Me.panelNovaFaktura.Controls.Add(Me.deDPO)
        Me.panelNovaFaktura.Controls.Add(Me.txtDPODani)
        Me.panelNovaFaktura.Controls.Add(Me.lblDPO)
        Me.panelNovaFaktura.Controls.Add(Me.lblObrJed)
        Me.panelNovaFaktura.Controls.Add(Me.LookUpObrJed)
        Me.panelNovaFaktura.Controls.Add(Me.LookUpNacinPlacanja)
        Me.panelNovaFaktura.Controls.Add(Me.lblNacinPlacanja)
        Me.panelNovaFaktura.Controls.Add(Me.deDatumNarudzbe)
        Me.panelNovaFaktura.Controls.Add(Me.lblDatumNarudzbe)
        Me.panelNovaFaktura.Controls.Add(Me.txtNarudzba)
        Me.panelNovaFaktura.Controls.Add(Me.lblNarudzba)
        Me.panelNovaFaktura.Controls.Add(Me.deDatum)
        Me.panelNovaFaktura.Controls.Add(Me.lblDatum)
        Me.panelNovaFaktura.Location = New System.Drawing.Point(141, 160)
        Me.panelNovaFaktura.Name = "panelNovaFaktura"
        Me.panelNovaFaktura.Size = New System.Drawing.Size(624, 208)
        Me.panelNovaFaktura.TabIndex = 5
        '
        'chkCijeneIzCjenovnika
        '
        Me.chkCijeneIzCjenovnika.EnterMoveNextControl = True
        Me.chkCijeneIzCjenovnika.Location = New System.Drawing.Point(174, 136)
        Me.chkCijeneIzCjenovnika.Name = "chkCijeneIzCjenovnika"
        Me.chkCijeneIzCjenovnika.Properties.Caption = "chkCijeneIzCjenovnika"
        Me.chkCijeneIzCjenovnika.Size = New System.Drawing.Size(272, 20)
        Me.chkCijeneIzCjenovnika.TabIndex = 17
        '
        'LookUpValuta
        '
        Me.LookUpValuta.EnterMoveNextControl = True
        Me.LookUpValuta.Location = New System.Drawing.Point(174, 110)
        Me.LookUpValuta.Name = "LookUpValuta"
        Me.LookUpValuta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpValuta.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.LookUpValuta.Properties.NullText = ""
        Me.LookUpValuta.Properties.ShowFooter = False
        Me.LookUpValuta.Properties.ShowHeader = False
        Me.LookUpValuta.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpValuta.Size = New System.Drawing.Size(160, 20)
        Me.LookUpValuta.TabIndex = 14
        '
        'ceSpojiKolicine
        '
        Me.ceSpojiKolicine.EnterMoveNextControl = True
        Me.ceSpojiKolicine.Location = New System.Drawing.Point(174, 159)
        Me.ceSpojiKolicine.Name = "ceSpojiKolicine"
        Me.ceSpojiKolicine.Properties.Caption = "ceSpojiKolicine"
        Me.ceSpojiKolicine.Size = New System.Drawing.Size(160, 20)
        Me.ceSpojiKolicine.TabIndex = 18
        '
        'lblValuta
        '
        Me.lblValuta.Location = New System.Drawing.Point(71, 113)
        Me.lblValuta.Name = "lblValuta"
        Me.lblValuta.Size = New System.Drawing.Size(40, 13)
        Me.lblValuta.TabIndex = 13
        Me.lblValuta.Text = "lblValuta"
        '
        'deDPO
        '
        Me.deDPO.EditValue = Nothing
        Me.deDPO.EnterMoveNextControl = True
        Me.deDPO.Location = New System.Drawing.Point(234, 84)
        Me.deDPO.Name = "deDPO"
        Me.deDPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDPO.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDPO.Properties.Mask.EditMask = ""
        Me.deDPO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDPO.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDPO.Properties.NullDate = New Date(1939, 7, 7, 17, 5, 40, 0)
        Me.deDPO.Size = New System.Drawing.Size(100, 20)
        Me.deDPO.TabIndex = 12
        '
        'txtDPODani
        '
        Me.txtDPODani.EnterMoveNextControl = True
        Me.txtDPODani.Location = New System.Drawing.Point(174, 84)
        Me.txtDPODani.Name = "txtDPODani"
        Me.txtDPODani.Properties.DisplayFormat.FormatString = "n0"
        Me.txtDPODani.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDPODani.Properties.EditFormat.FormatString = "n0"
        Me.txtDPODani.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtDPODani.Properties.MaxLength = 3
        Me.txtDPODani.Size = New System.Drawing.Size(54, 20)
        Me.txtDPODani.TabIndex = 11
        '
        'lblDPO
        '
        Me.lblDPO.Location = New System.Drawing.Point(71, 87)
        Me.lblDPO.Name = "lblDPO"
        Me.lblDPO.Size = New System.Drawing.Size(31, 13)
        Me.lblDPO.TabIndex = 10
        Me.lblDPO.Text = "lblDPO"
        '
        'lblObrJed
        '
        Me.lblObrJed.Location = New System.Drawing.Point(71, 61)
        Me.lblObrJed.Name = "lblObrJed"
        Me.lblObrJed.Size = New System.Drawing.Size(45, 13)
        Me.lblObrJed.TabIndex = 9
        Me.lblObrJed.Text = "lblObrJed"
        '
        'LookUpObrJed
        '
        Me.LookUpObrJed.EnterMoveNextControl = True
        Me.LookUpObrJed.Location = New System.Drawing.Point(174, 58)
        Me.LookUpObrJed.Name = "LookUpObrJed"
        Me.LookUpObrJed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpObrJed.Properties.NullText = ""
        Me.LookUpObrJed.Properties.ShowFooter = False
        Me.LookUpObrJed.Properties.ShowHeader = False
        Me.LookUpObrJed.Size = New System.Drawing.Size(160, 20)
        Me.LookUpObrJed.TabIndex = 8
        '
        'LookUpNacinPlacanja
        '
        Me.LookUpNacinPlacanja.EnterMoveNextControl = True
        Me.LookUpNacinPlacanja.Location = New System.Drawing.Point(174, 32)
        Me.LookUpNacinPlacanja.Name = "LookUpNacinPlacanja"
        Me.LookUpNacinPlacanja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpNacinPlacanja.Properties.NullText = ""
        Me.LookUpNacinPlacanja.Properties.ShowFooter = False
        Me.LookUpNacinPlacanja.Properties.ShowHeader = False
        Me.LookUpNacinPlacanja.Size = New System.Drawing.Size(160, 20)
        Me.LookUpNacinPlacanja.TabIndex = 7
        Me.LookUpNacinPlacanja.Visible = False
        '
        'lblNacinPlacanja
        '
        Me.lblNacinPlacanja.Location = New System.Drawing.Point(71, 35)
        Me.lblNacinPlacanja.Name = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Size = New System.Drawing.Size(76, 13)
        Me.lblNacinPlacanja.TabIndex = 6
        Me.lblNacinPlacanja.Text = "lblNacinPlacanja"
        Me.lblNacinPlacanja.Visible = False
        '
        'deDatumNarudzbe
        '
        Me.deDatumNarudzbe.EditValue = Nothing
        Me.deDatumNarudzbe.EnterMoveNextControl = True
        Me.deDatumNarudzbe.Location = New System.Drawing.Point(513, 58)
        Me.deDatumNarudzbe.Name = "deDatumNarudzbe"
        Me.deDatumNarudzbe.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatumNarudzbe.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatumNarudzbe.Properties.Mask.EditMask = ""
        Me.deDatumNarudzbe.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatumNarudzbe.Size = New System.Drawing.Size(40, 20)
        Me.deDatumNarudzbe.TabIndex = 5
        Me.deDatumNarudzbe.Visible = False
        '
        'lblDatumNarudzbe
        '
        Me.lblDatumNarudzbe.Location = New System.Drawing.Point(410, 61)
        Me.lblDatumNarudzbe.Name = "lblDatumNarudzbe"
        Me.lblDatumNarudzbe.Size = New System.Drawing.Size(87, 13)
        Me.lblDatumNarudzbe.TabIndex = 4
        Me.lblDatumNarudzbe.Text = "lblDatumNarudzbe"
        Me.lblDatumNarudzbe.Visible = False
        '
        'txtNarudzba
        '
        Me.txtNarudzba.EnterMoveNextControl = True
        Me.txtNarudzba.Location = New System.Drawing.Point(511, 32)
        Me.txtNarudzba.Name = "txtNarudzba"
        Me.txtNarudzba.Properties.MaxLength = 20
        Me.txtNarudzba.Size = New System.Drawing.Size(42, 20)
        Me.txtNarudzba.TabIndex = 3
        Me.txtNarudzba.Visible = False
        '
        'lblNarudzba
        '
        Me.lblNarudzba.Location = New System.Drawing.Point(431, 35)
        Me.lblNarudzba.Name = "lblNarudzba"
        Me.lblNarudzba.Size = New System.Drawing.Size(56, 13)
        Me.lblNarudzba.TabIndex = 2
        Me.lblNarudzba.Text = "lblNarudzba"
        Me.lblNarudzba.Visible = False
        '
        'deDatum
        '
        Me.deDatum.EditValue = Nothing
        Me.deDatum.EnterMoveNextControl = True
        Me.deDatum.Location = New System.Drawing.Point(174, 6)
        Me.deDatum.Name = "deDatum"
        Me.deDatum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDatum.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDatum.Properties.Mask.EditMask = ""
        Me.deDatum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.deDatum.Properties.MinValue = New Date(1999, 7, 7, 0, 0, 0, 0)
        Me.deDatum.Properties.NullDate = New Date(1939, 7, 7, 17, 5, 27, 0)
        Me.deDatum.Size = New System.Drawing.Size(100, 20)
        Me.deDatum.TabIndex = 1
        '
        'lblDatum
        '
        Me.lblDatum.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatum.Appearance.Options.UseFont = True
        Me.lblDatum.Location = New System.Drawing.Point(71, 9)
        Me.lblDatum.Name = "lblDatum"
        Me.lblDatum.Size = New System.Drawing.Size(41, 13)
        Me.lblDatum.TabIndex = 0
        Me.lblDatum.Text = "lblDatum"
        '
        'LookUFakture
        '
        Me.LookUFakture.Enabled = False
        Me.LookUFakture.EnterMoveNextControl = True
        Me.LookUFakture.Location = New System.Drawing.Point(328, 98)
        Me.LookUFakture.Name = "LookUFakture"
        Me.LookUFakture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUFakture.Properties.DropDownRows = 10
        Me.LookUFakture.Properties.ImmediatePopup = True
        Me.LookUFakture.Properties.NullText = ""
        Me.LookUFakture.Properties.PopupWidth = 350
        Me.LookUFakture.Properties.ShowFooter = False
        Me.LookUFakture.Properties.ShowHeader = False
        Me.LookUFakture.Size = New System.Drawing.Size(147, 20)
        Me.LookUFakture.TabIndex = 4
        '
        'rgVrstaFakture
        '
        Me.rgVrstaFakture.EditValue = CType(0US, Short)
        Me.rgVrstaFakture.Location = New System.Drawing.Point(207, 91)
        Me.rgVrstaFakture.Name = "rgVrstaFakture"
        Me.rgVrstaFakture.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgVrstaFakture.Properties.Appearance.Options.UseBackColor = True
        Me.rgVrstaFakture.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1US, Short), "dodaj na"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0US, Short), "nova faktura")})
        Me.rgVrstaFakture.Size = New System.Drawing.Size(275, 63)
        Me.rgVrstaFakture.TabIndex = 3
        '
        'lbnKupac
        '
        Me.lbnKupac.Location = New System.Drawing.Point(333, 42)
        Me.lbnKupac.Name = "lbnKupac"
        Me.lbnKupac.Size = New System.Drawing.Size(43, 13)
        Me.lbnKupac.TabIndex = 2
        Me.lbnKupac.Text = "lbnKupac"
        '
        'txtKupac
        '
        Me.txtKupac.EnterMoveNextControl = True
        Me.txtKupac.Location = New System.Drawing.Point(207, 39)
        Me.txtKupac.Name = "txtKupac"
        Me.txtKupac.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtKupac.Size = New System.Drawing.Size(119, 20)
        Me.txtKupac.TabIndex = 1
        '
        'lblKupac
        '
        Me.lblKupac.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKupac.Appearance.Options.UseFont = True
        Me.lblKupac.Location = New System.Drawing.Point(141, 42)
        Me.lblKupac.Name = "lblKupac"
        Me.lblKupac.Size = New System.Drawing.Size(39, 13)
        Me.lblKupac.TabIndex = 0
        Me.lblKupac.Text = "lblKupac"
        '
        'rgNacinKreiranja
        '
        Me.rgNacinKreiranja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgNacinKreiranja.EditValue = CType(0US, Short)
        Me.rgNacinKreiranja.Location = New System.Drawing.Point(12, 464)
        Me.rgNacinKreiranja.Name = "rgNacinKreiranja"
        Me.rgNacinKreiranja.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.rgNacinKreiranja.Properties.Appearance.Options.UseBackColor = True
        Me.rgNacinKreiranja.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgNacinKreiranja.Properties.Columns = 4
        Me.rgNacinKreiranja.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(0US, Short), "jedna fakt"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1US, Short), "zbirno pokupc"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2US, Short), "zbirno primaoc"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3US, Short), "svaki pojedinacn")})
        Me.rgNacinKreiranja.Size = New System.Drawing.Size(557, 40)
        Me.rgNacinKreiranja.TabIndex = 0
        '
        'FaktureServisiForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(893, 516)
        Me.Controls.Add(Me.rgNacinKreiranja)
        Me.Controls.Add(Me.GroupPanel)
        Me.Controls.Add(Me.lblTIP)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.GControl)
        Me.IconOptions.Icon = CType(resources.GetObject("FaktureServisiForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(880, 548)
        Me.Name = "FaktureServisiForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FaktureServisiForm"
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel.ResumeLayout(False)
        Me.GroupPanel.PerformLayout()
        CType(Me.LookUpSkladista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cePromjeniPrimaoca.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelNovaFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelNovaFaktura.ResumeLayout(False)
        Me.panelNovaFaktura.PerformLayout()
        CType(Me.chkCijeneIzCjenovnika.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpValuta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSpojiKolicine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDPODani.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpObrJed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpNacinPlacanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNarudzbe.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatumNarudzbe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNarudzba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDatum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUFakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgVrstaFakture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKupac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgNacinKreiranja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
