Partial Class PolitikeForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PolitikeForm))
        Me.cboOpcije = New DevExpress.XtraEditors.LookUpEdit()
        Me.GControl = New DevExpress.XtraGrid.GridControl()
        Me.cm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cm_OdlukaAkcija = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_OdlukaAkcijaNaziv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_AkcijskeLabele = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_AkcijskeLabeleNaziv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cm_AkcijeLabele2x4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_AkcijeLabele2x4Naziv = New System.Windows.Forms.ToolStripMenuItem()
        Me.GView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPolitikaID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOL_SKLADISTE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTipPartnera = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProizvodjac = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOL_MARKA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrupa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSifra = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOL_RANG = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrioritet = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVrijediOD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVrijediDO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColAktivno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaziv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSkladID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOL_SUPERPOLJE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnIzlaz = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintaj = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNovi = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.xTC = New DevExpress.XtraTab.XtraTabControl()
        Me.xTP1 = New DevExpress.XtraTab.XtraTabPage()
        Me.POL_SUPERPOLJE_2 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblGlobalniPrioritet = New DevExpress.XtraEditors.LabelControl()
        Me.POL_SUPERPOLJE = New DevExpress.XtraEditors.CheckEdit()
        Me.teVrijediDo = New DevExpress.XtraEditors.TimeEdit()
        Me.teVrijediOd = New DevExpress.XtraEditors.TimeEdit()
        Me.POL_SKLADISTE = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSkladiste = New DevExpress.XtraEditors.LabelControl()
        Me.POL_SKLADISTE_2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblTip2 = New DevExpress.XtraEditors.LabelControl()
        Me.POL_VRIJEDIDO = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_VRIJEDIOD = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_PRIORITET = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_PRO = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_MP = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_VP = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_SIFRA = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_RANG = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_GRUPA = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_MARKA = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_PROIZVODJAC = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_PARTNER = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_TIPPARTNERA = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_TIP = New DevExpress.XtraEditors.CheckEdit()
        Me.POL_NAZIV = New DevExpress.XtraEditors.CheckEdit()
        Me.lblRang = New DevExpress.XtraEditors.LabelControl()
        Me.POL_RANG_2 = New DevExpress.XtraEditors.MRUEdit()
        Me.POL_MARKA_2 = New DevExpress.XtraEditors.MRUEdit()
        Me.lblMarka = New DevExpress.XtraEditors.LabelControl()
        Me.btnOtkazi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSnimi = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTip = New DevExpress.XtraEditors.LabelControl()
        Me.POL_TIP_2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPrioritet = New DevExpress.XtraEditors.LabelControl()
        Me.POL_PRIORITET_2 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblVrijediDO = New DevExpress.XtraEditors.LabelControl()
        Me.lblVrijediOD = New DevExpress.XtraEditors.LabelControl()
        Me.POL_VRIJEDIDO_2 = New DevExpress.XtraEditors.DateEdit()
        Me.POL_VRIJEDIOD_2 = New DevExpress.XtraEditors.DateEdit()
        Me.POL_PRO_2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblPRO = New DevExpress.XtraEditors.LabelControl()
        Me.POL_MP_2 = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMP = New DevExpress.XtraEditors.LabelControl()
        Me.lbnSifra = New DevExpress.XtraEditors.LabelControl()
        Me.lblSifra = New DevExpress.XtraEditors.LabelControl()
        Me.POL_SIFRA_2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblGrupa = New DevExpress.XtraEditors.LabelControl()
        Me.POL_GRUPA_2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lbnProizvodjac = New DevExpress.XtraEditors.LabelControl()
        Me.lblProizvodjac = New DevExpress.XtraEditors.LabelControl()
        Me.POL_PROIZVODJAC_2 = New DevExpress.XtraEditors.TextEdit()
        Me.lbnPartner = New DevExpress.XtraEditors.LabelControl()
        Me.lblPartner = New DevExpress.XtraEditors.LabelControl()
        Me.POL_PARTNER_2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipPartnera = New DevExpress.XtraEditors.LabelControl()
        Me.POL_TIPPARTNERA_2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.POL_VP_2 = New DevExpress.XtraEditors.CalcEdit()
        Me.ceAktivno = New DevExpress.XtraEditors.CheckEdit()
        Me.lblVP = New DevExpress.XtraEditors.LabelControl()
        Me.POL_NAZIV_2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblNaziv = New DevExpress.XtraEditors.LabelControl()
        Me.PrintGControl = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.GCPartneri = New DevExpress.XtraGrid.GridControl()
        Me.GVPartneri = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.col_P_SIFRA = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_P_NAZIV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboTipGrida = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnIzmjeni = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIzvjestaj = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cm.SuspendLayout()
        CType(Me.GView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xTC.SuspendLayout()
        Me.xTP1.SuspendLayout()
        CType(Me.POL_SUPERPOLJE_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_SUPERPOLJE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVrijediDo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVrijediOd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_SKLADISTE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_SKLADISTE_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIDO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PRIORITET.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PRO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_MP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_SIFRA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_RANG.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_GRUPA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_MARKA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PROIZVODJAC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PARTNER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_TIPPARTNERA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_TIP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_NAZIV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_RANG_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_MARKA_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_TIP_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PRIORITET_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIDO_2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIDO_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIOD_2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VRIJEDIOD_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PRO_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_MP_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_SIFRA_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_GRUPA_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PROIZVODJAC_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_PARTNER_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_TIPPARTNERA_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_VP_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POL_NAZIV_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTipGrida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboOpcije
        '
        Me.cboOpcije.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboOpcije.EnterMoveNextControl = True
        Me.cboOpcije.Location = New System.Drawing.Point(951, 10)
        Me.cboOpcije.Name = "cboOpcije"
        Me.cboOpcije.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cboOpcije.Properties.Appearance.Options.UseBackColor = True
        Me.cboOpcije.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboOpcije.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cboOpcije.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOpcije.Properties.DropDownRows = 8
        Me.cboOpcije.Properties.NullText = ""
        Me.cboOpcije.Properties.ShowFooter = False
        Me.cboOpcije.Properties.ShowHeader = False
        Me.cboOpcije.Properties.ShowLines = False
        Me.cboOpcije.Size = New System.Drawing.Size(23, 18)
        Me.cboOpcije.TabIndex = 13
        '
        'GControl
        '
        Me.GControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GControl.ContextMenuStrip = Me.cm
        Me.GControl.Location = New System.Drawing.Point(269, 82)
        Me.GControl.MainView = Me.GView
        Me.GControl.Name = "GControl"
        Me.GControl.Size = New System.Drawing.Size(705, 472)
        Me.GControl.TabIndex = 7
        Me.GControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GView})
        '
        'cm
        '
        Me.cm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cm_OdlukaAkcija, Me.cm_OdlukaAkcijaNaziv, Me.ToolStripMenuItem1, Me.cm_AkcijskeLabele, Me.cm_AkcijskeLabeleNaziv, Me.ToolStripMenuItem2, Me.cm_AkcijeLabele2x4, Me.cm_AkcijeLabele2x4Naziv})
        Me.cm.Name = "cm"
        Me.cm.Size = New System.Drawing.Size(210, 148)
        '
        'cm_OdlukaAkcija
        '
        Me.cm_OdlukaAkcija.Image = CType(resources.GetObject("cm_OdlukaAkcija.Image"), System.Drawing.Image)
        Me.cm_OdlukaAkcija.Name = "cm_OdlukaAkcija"
        Me.cm_OdlukaAkcija.Size = New System.Drawing.Size(209, 22)
        Me.cm_OdlukaAkcija.Text = "cm_OdlukaAkcija"
        '
        'cm_OdlukaAkcijaNaziv
        '
        Me.cm_OdlukaAkcijaNaziv.Image = CType(resources.GetObject("cm_OdlukaAkcijaNaziv.Image"), System.Drawing.Image)
        Me.cm_OdlukaAkcijaNaziv.Name = "cm_OdlukaAkcijaNaziv"
        Me.cm_OdlukaAkcijaNaziv.Size = New System.Drawing.Size(209, 22)
        Me.cm_OdlukaAkcijaNaziv.Text = "cm_OdlukaAkcijaNaziv"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 6)
        '
        'cm_AkcijskeLabele
        '
        Me.cm_AkcijskeLabele.Image = CType(resources.GetObject("cm_AkcijskeLabele.Image"), System.Drawing.Image)
        Me.cm_AkcijskeLabele.Name = "cm_AkcijskeLabele"
        Me.cm_AkcijskeLabele.Size = New System.Drawing.Size(209, 22)
        Me.cm_AkcijskeLabele.Text = "cm_AkcijskeLabele"
        '
        'cm_AkcijskeLabeleNaziv
        '
        Me.cm_AkcijskeLabeleNaziv.Image = CType(resources.GetObject("cm_AkcijskeLabeleNaziv.Image"), System.Drawing.Image)
        Me.cm_AkcijskeLabeleNaziv.Name = "cm_AkcijskeLabeleNaziv"
        Me.cm_AkcijskeLabeleNaziv.Size = New System.Drawing.Size(209, 22)
        Me.cm_AkcijskeLabeleNaziv.Text = "cm_AkcijskeLabeleNaziv"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(206, 6)
        '
        'cm_AkcijeLabele2x4
        '
        Me.cm_AkcijeLabele2x4.Image = CType(resources.GetObject("cm_AkcijeLabele2x4.Image"), System.Drawing.Image)
        Me.cm_AkcijeLabele2x4.Name = "cm_AkcijeLabele2x4"
        Me.cm_AkcijeLabele2x4.Size = New System.Drawing.Size(209, 22)
        Me.cm_AkcijeLabele2x4.Text = "cm_AkcijeLabele2x4"
        '
        'cm_AkcijeLabele2x4Naziv
        '
        Me.cm_AkcijeLabele2x4Naziv.Image = CType(resources.GetObject("cm_AkcijeLabele2x4Naziv.Image"), System.Drawing.Image)
        Me.cm_AkcijeLabele2x4Naziv.Name = "cm_AkcijeLabele2x4Naziv"
        Me.cm_AkcijeLabele2x4Naziv.Size = New System.Drawing.Size(209, 22)
        Me.cm_AkcijeLabele2x4Naziv.Text = "cm_AkcijeLabele2x4Naziv"
        '
        'GView
        '
        Me.GView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPolitikaID, Me.colPOL_SKLADISTE, Me.colTipPartnera, Me.colPartner, Me.colProizvodjac, Me.colPOL_MARKA, Me.colGrupa, Me.colSifra, Me.colPOL_RANG, Me.colVP, Me.colMP, Me.colPRO, Me.colPrioritet, Me.colVrijediOD, Me.colVrijediDO, Me.ColAktivno, Me.colTip, Me.colNaziv, Me.colSkladID, Me.colPOL_SUPERPOLJE})
        Me.GView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GView.GridControl = Me.GControl
        Me.GView.Name = "GView"
        Me.GView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GView.OptionsBehavior.Editable = False
        Me.GView.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GView.OptionsFilter.AllowFilterEditor = False
        Me.GView.OptionsLayout.StoreAllOptions = True
        Me.GView.OptionsLayout.StoreAppearance = True
        Me.GView.OptionsSelection.MultiSelect = True
        Me.GView.OptionsView.ShowAutoFilterRow = True
        Me.GView.OptionsView.ShowGroupedColumns = True
        Me.GView.OptionsView.ShowIndicator = False
        '
        'colPolitikaID
        '
        Me.colPolitikaID.AppearanceCell.Options.UseTextOptions = True
        Me.colPolitikaID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPolitikaID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPolitikaID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPolitikaID.FieldName = "POL_ID"
        Me.colPolitikaID.Name = "colPolitikaID"
        Me.colPolitikaID.OptionsColumn.AllowEdit = False
        Me.colPolitikaID.OptionsColumn.AllowFocus = False
        Me.colPolitikaID.OptionsColumn.ShowInCustomizationForm = False
        Me.colPolitikaID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPolitikaID.Width = 50
        '
        'colPOL_SKLADISTE
        '
        Me.colPOL_SKLADISTE.FieldName = "SkladisteNaziv"
        Me.colPOL_SKLADISTE.Name = "colPOL_SKLADISTE"
        Me.colPOL_SKLADISTE.OptionsColumn.AllowEdit = False
        Me.colPOL_SKLADISTE.OptionsColumn.AllowFocus = False
        Me.colPOL_SKLADISTE.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        Me.colPOL_SKLADISTE.Visible = True
        Me.colPOL_SKLADISTE.VisibleIndex = 1
        '
        'colTipPartnera
        '
        Me.colTipPartnera.FieldName = "TipPartneraNaziv"
        Me.colTipPartnera.Name = "colTipPartnera"
        Me.colTipPartnera.OptionsColumn.AllowEdit = False
        Me.colTipPartnera.OptionsColumn.AllowFocus = False
        Me.colTipPartnera.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTipPartnera.Visible = True
        Me.colTipPartnera.VisibleIndex = 2
        Me.colTipPartnera.Width = 26
        '
        'colPartner
        '
        Me.colPartner.FieldName = "PartnerNaziv"
        Me.colPartner.Name = "colPartner"
        Me.colPartner.OptionsColumn.AllowEdit = False
        Me.colPartner.OptionsColumn.AllowFocus = False
        Me.colPartner.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPartner.Visible = True
        Me.colPartner.VisibleIndex = 3
        Me.colPartner.Width = 27
        '
        'colProizvodjac
        '
        Me.colProizvodjac.FieldName = "ProizvodjacNaziv"
        Me.colProizvodjac.Name = "colProizvodjac"
        Me.colProizvodjac.OptionsColumn.AllowEdit = False
        Me.colProizvodjac.OptionsColumn.AllowFocus = False
        Me.colProizvodjac.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colProizvodjac.Visible = True
        Me.colProizvodjac.VisibleIndex = 4
        Me.colProizvodjac.Width = 45
        '
        'colPOL_MARKA
        '
        Me.colPOL_MARKA.FieldName = "MarkaNaziv"
        Me.colPOL_MARKA.Name = "colPOL_MARKA"
        Me.colPOL_MARKA.OptionsColumn.AllowEdit = False
        Me.colPOL_MARKA.OptionsColumn.AllowFocus = False
        Me.colPOL_MARKA.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOL_MARKA.Visible = True
        Me.colPOL_MARKA.VisibleIndex = 5
        '
        'colGrupa
        '
        Me.colGrupa.FieldName = "GrupaNaziv"
        Me.colGrupa.Name = "colGrupa"
        Me.colGrupa.OptionsColumn.AllowEdit = False
        Me.colGrupa.OptionsColumn.AllowFocus = False
        Me.colGrupa.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colGrupa.Visible = True
        Me.colGrupa.VisibleIndex = 6
        Me.colGrupa.Width = 20
        '
        'colSifra
        '
        Me.colSifra.FieldName = "ArtikalNaziv"
        Me.colSifra.Name = "colSifra"
        Me.colSifra.OptionsColumn.AllowEdit = False
        Me.colSifra.OptionsColumn.AllowFocus = False
        Me.colSifra.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colSifra.Visible = True
        Me.colSifra.VisibleIndex = 7
        Me.colSifra.Width = 20
        '
        'colPOL_RANG
        '
        Me.colPOL_RANG.FieldName = "RangNaziv"
        Me.colPOL_RANG.Name = "colPOL_RANG"
        Me.colPOL_RANG.OptionsColumn.AllowEdit = False
        Me.colPOL_RANG.OptionsColumn.AllowFocus = False
        Me.colPOL_RANG.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colPOL_RANG.Visible = True
        Me.colPOL_RANG.VisibleIndex = 8
        '
        'colVP
        '
        Me.colVP.AppearanceCell.Options.UseTextOptions = True
        Me.colVP.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVP.AppearanceHeader.Options.UseTextOptions = True
        Me.colVP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colVP.DisplayFormat.FormatString = "n2"
        Me.colVP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colVP.FieldName = "POL_VP"
        Me.colVP.Name = "colVP"
        Me.colVP.OptionsColumn.AllowEdit = False
        Me.colVP.OptionsColumn.AllowFocus = False
        Me.colVP.Visible = True
        Me.colVP.VisibleIndex = 9
        Me.colVP.Width = 20
        '
        'colMP
        '
        Me.colMP.AppearanceCell.Options.UseTextOptions = True
        Me.colMP.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMP.AppearanceHeader.Options.UseTextOptions = True
        Me.colMP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colMP.DisplayFormat.FormatString = "n2"
        Me.colMP.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMP.FieldName = "POL_MP"
        Me.colMP.Name = "colMP"
        Me.colMP.OptionsColumn.AllowEdit = False
        Me.colMP.OptionsColumn.AllowFocus = False
        Me.colMP.Visible = True
        Me.colMP.VisibleIndex = 10
        Me.colMP.Width = 20
        '
        'colPRO
        '
        Me.colPRO.AppearanceCell.Options.UseTextOptions = True
        Me.colPRO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPRO.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPRO.DisplayFormat.FormatString = "n2"
        Me.colPRO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPRO.FieldName = "POL_PRO"
        Me.colPRO.Name = "colPRO"
        Me.colPRO.OptionsColumn.AllowEdit = False
        Me.colPRO.OptionsColumn.AllowFocus = False
        Me.colPRO.Visible = True
        Me.colPRO.VisibleIndex = 11
        Me.colPRO.Width = 21
        '
        'colPrioritet
        '
        Me.colPrioritet.AppearanceCell.Options.UseTextOptions = True
        Me.colPrioritet.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrioritet.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrioritet.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrioritet.FieldName = "POL_PRIORITET"
        Me.colPrioritet.Name = "colPrioritet"
        Me.colPrioritet.OptionsColumn.AllowEdit = False
        Me.colPrioritet.OptionsColumn.AllowFocus = False
        Me.colPrioritet.OptionsColumn.FixedWidth = True
        Me.colPrioritet.Visible = True
        Me.colPrioritet.VisibleIndex = 12
        Me.colPrioritet.Width = 50
        '
        'colVrijediOD
        '
        Me.colVrijediOD.AppearanceCell.Options.UseTextOptions = True
        Me.colVrijediOD.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVrijediOD.AppearanceHeader.Options.UseTextOptions = True
        Me.colVrijediOD.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVrijediOD.DisplayFormat.FormatString = "d"
        Me.colVrijediOD.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colVrijediOD.FieldName = "POL_VRIJEDIOD"
        Me.colVrijediOD.Name = "colVrijediOD"
        Me.colVrijediOD.OptionsColumn.AllowEdit = False
        Me.colVrijediOD.OptionsColumn.AllowFocus = False
        Me.colVrijediOD.OptionsColumn.FixedWidth = True
        Me.colVrijediOD.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVrijediOD.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colVrijediOD.Visible = True
        Me.colVrijediOD.VisibleIndex = 13
        Me.colVrijediOD.Width = 70
        '
        'colVrijediDO
        '
        Me.colVrijediDO.AppearanceCell.Options.UseTextOptions = True
        Me.colVrijediDO.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVrijediDO.AppearanceHeader.Options.UseTextOptions = True
        Me.colVrijediDO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colVrijediDO.DisplayFormat.FormatString = "d"
        Me.colVrijediDO.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colVrijediDO.FieldName = "POL_VRIJEDIDO"
        Me.colVrijediDO.Name = "colVrijediDO"
        Me.colVrijediDO.OptionsColumn.AllowEdit = False
        Me.colVrijediDO.OptionsColumn.AllowFocus = False
        Me.colVrijediDO.OptionsColumn.FixedWidth = True
        Me.colVrijediDO.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colVrijediDO.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateSmart
        Me.colVrijediDO.Visible = True
        Me.colVrijediDO.VisibleIndex = 14
        Me.colVrijediDO.Width = 70
        '
        'ColAktivno
        '
        Me.ColAktivno.AppearanceCell.Options.UseTextOptions = True
        Me.ColAktivno.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColAktivno.AppearanceHeader.Options.UseTextOptions = True
        Me.ColAktivno.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ColAktivno.FieldName = "POL_AKTIVNO"
        Me.ColAktivno.Name = "ColAktivno"
        Me.ColAktivno.OptionsColumn.AllowEdit = False
        Me.ColAktivno.OptionsColumn.AllowFocus = False
        Me.ColAktivno.OptionsColumn.FixedWidth = True
        Me.ColAktivno.Width = 60
        '
        'colTip
        '
        Me.colTip.FieldName = "TipNaziv"
        Me.colTip.Name = "colTip"
        Me.colTip.OptionsColumn.AllowEdit = False
        Me.colTip.OptionsColumn.AllowFocus = False
        Me.colTip.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colTip.Visible = True
        Me.colTip.VisibleIndex = 15
        '
        'colNaziv
        '
        Me.colNaziv.FieldName = "POL_NAZIV"
        Me.colNaziv.Name = "colNaziv"
        Me.colNaziv.OptionsColumn.AllowEdit = False
        Me.colNaziv.OptionsColumn.AllowFocus = False
        Me.colNaziv.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colNaziv.OptionsColumn.AllowShowHide = False
        Me.colNaziv.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
        Me.colNaziv.Visible = True
        Me.colNaziv.VisibleIndex = 0
        Me.colNaziv.Width = 39
        '
        'colSkladID
        '
        Me.colSkladID.FieldName = "POL_SKLADISTE"
        Me.colSkladID.Name = "colSkladID"
        Me.colSkladID.OptionsColumn.AllowEdit = False
        Me.colSkladID.OptionsColumn.AllowFocus = False
        Me.colSkladID.OptionsColumn.ShowInCustomizationForm = False
        Me.colSkladID.OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.BeginsWith
        '
        'colPOL_SUPERPOLJE
        '
        Me.colPOL_SUPERPOLJE.FieldName = "POL_SUPERPOLJE"
        Me.colPOL_SUPERPOLJE.Name = "colPOL_SUPERPOLJE"
        Me.colPOL_SUPERPOLJE.OptionsColumn.AllowEdit = False
        Me.colPOL_SUPERPOLJE.OptionsColumn.AllowFocus = False
        Me.colPOL_SUPERPOLJE.OptionsColumn.FixedWidth = True
        Me.colPOL_SUPERPOLJE.Width = 60
        '
        'btnIzlaz
        '
        Me.btnIzlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzlaz.Appearance.Options.UseTextOptions = True
        Me.btnIzlaz.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnIzlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnIzlaz.Location = New System.Drawing.Point(782, 12)
        Me.btnIzlaz.Name = "btnIzlaz"
        Me.btnIzlaz.Size = New System.Drawing.Size(96, 32)
        Me.btnIzlaz.TabIndex = 12
        Me.btnIzlaz.Text = "Izlaz"
        '
        'btnPrintaj
        '
        Me.btnPrintaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintaj.Location = New System.Drawing.Point(680, 12)
        Me.btnPrintaj.Name = "btnPrintaj"
        Me.btnPrintaj.Size = New System.Drawing.Size(96, 32)
        Me.btnPrintaj.TabIndex = 11
        Me.btnPrintaj.Text = "Printaj"
        '
        'btnNovi
        '
        Me.btnNovi.Location = New System.Drawing.Point(269, 12)
        Me.btnNovi.Name = "btnNovi"
        Me.btnNovi.Size = New System.Drawing.Size(96, 32)
        Me.btnNovi.TabIndex = 8
        Me.btnNovi.Text = "Novi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(893, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(64, 64)
        Me.PictureEdit1.TabIndex = 14
        '
        'xTC
        '
        Me.xTC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xTC.Location = New System.Drawing.Point(960, 30)
        Me.xTC.Name = "xTC"
        Me.xTC.SelectedTabPage = Me.xTP1
        Me.xTC.Size = New System.Drawing.Size(962, 542)
        Me.xTC.TabIndex = 15
        Me.xTC.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xTP1})
        Me.xTC.TabStop = False
        Me.xTC.Visible = False
        '
        'xTP1
        '
        Me.xTP1.AutoScroll = True
        Me.xTP1.Controls.Add(Me.POL_SUPERPOLJE_2)
        Me.xTP1.Controls.Add(Me.lblGlobalniPrioritet)
        Me.xTP1.Controls.Add(Me.POL_SUPERPOLJE)
        Me.xTP1.Controls.Add(Me.teVrijediDo)
        Me.xTP1.Controls.Add(Me.teVrijediOd)
        Me.xTP1.Controls.Add(Me.POL_SKLADISTE)
        Me.xTP1.Controls.Add(Me.lblSkladiste)
        Me.xTP1.Controls.Add(Me.POL_SKLADISTE_2)
        Me.xTP1.Controls.Add(Me.lblTip2)
        Me.xTP1.Controls.Add(Me.POL_VRIJEDIDO)
        Me.xTP1.Controls.Add(Me.POL_VRIJEDIOD)
        Me.xTP1.Controls.Add(Me.POL_PRIORITET)
        Me.xTP1.Controls.Add(Me.POL_PRO)
        Me.xTP1.Controls.Add(Me.POL_MP)
        Me.xTP1.Controls.Add(Me.POL_VP)
        Me.xTP1.Controls.Add(Me.POL_SIFRA)
        Me.xTP1.Controls.Add(Me.POL_RANG)
        Me.xTP1.Controls.Add(Me.POL_GRUPA)
        Me.xTP1.Controls.Add(Me.POL_MARKA)
        Me.xTP1.Controls.Add(Me.POL_PROIZVODJAC)
        Me.xTP1.Controls.Add(Me.POL_PARTNER)
        Me.xTP1.Controls.Add(Me.POL_TIPPARTNERA)
        Me.xTP1.Controls.Add(Me.POL_TIP)
        Me.xTP1.Controls.Add(Me.POL_NAZIV)
        Me.xTP1.Controls.Add(Me.lblRang)
        Me.xTP1.Controls.Add(Me.POL_RANG_2)
        Me.xTP1.Controls.Add(Me.POL_MARKA_2)
        Me.xTP1.Controls.Add(Me.lblMarka)
        Me.xTP1.Controls.Add(Me.btnOtkazi)
        Me.xTP1.Controls.Add(Me.btnSnimi)
        Me.xTP1.Controls.Add(Me.lblTip)
        Me.xTP1.Controls.Add(Me.POL_TIP_2)
        Me.xTP1.Controls.Add(Me.lblPrioritet)
        Me.xTP1.Controls.Add(Me.POL_PRIORITET_2)
        Me.xTP1.Controls.Add(Me.lblVrijediDO)
        Me.xTP1.Controls.Add(Me.lblVrijediOD)
        Me.xTP1.Controls.Add(Me.POL_VRIJEDIDO_2)
        Me.xTP1.Controls.Add(Me.POL_VRIJEDIOD_2)
        Me.xTP1.Controls.Add(Me.POL_PRO_2)
        Me.xTP1.Controls.Add(Me.lblPRO)
        Me.xTP1.Controls.Add(Me.POL_MP_2)
        Me.xTP1.Controls.Add(Me.lblMP)
        Me.xTP1.Controls.Add(Me.lbnSifra)
        Me.xTP1.Controls.Add(Me.lblSifra)
        Me.xTP1.Controls.Add(Me.POL_SIFRA_2)
        Me.xTP1.Controls.Add(Me.lblGrupa)
        Me.xTP1.Controls.Add(Me.POL_GRUPA_2)
        Me.xTP1.Controls.Add(Me.lbnProizvodjac)
        Me.xTP1.Controls.Add(Me.lblProizvodjac)
        Me.xTP1.Controls.Add(Me.POL_PROIZVODJAC_2)
        Me.xTP1.Controls.Add(Me.lbnPartner)
        Me.xTP1.Controls.Add(Me.lblPartner)
        Me.xTP1.Controls.Add(Me.POL_PARTNER_2)
        Me.xTP1.Controls.Add(Me.lblTipPartnera)
        Me.xTP1.Controls.Add(Me.POL_TIPPARTNERA_2)
        Me.xTP1.Controls.Add(Me.POL_VP_2)
        Me.xTP1.Controls.Add(Me.ceAktivno)
        Me.xTP1.Controls.Add(Me.lblVP)
        Me.xTP1.Controls.Add(Me.POL_NAZIV_2)
        Me.xTP1.Controls.Add(Me.lblNaziv)
        Me.xTP1.FireScrollEventOnMouseWheel = True
        Me.xTP1.Name = "xTP1"
        Me.xTP1.Size = New System.Drawing.Size(960, 517)
        Me.xTP1.Text = "XtraTabPage1"
        '
        'POL_SUPERPOLJE_2
        '
        Me.POL_SUPERPOLJE_2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.POL_SUPERPOLJE_2.EnterMoveNextControl = True
        Me.POL_SUPERPOLJE_2.Location = New System.Drawing.Point(482, 353)
        Me.POL_SUPERPOLJE_2.Name = "POL_SUPERPOLJE_2"
        Me.POL_SUPERPOLJE_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.POL_SUPERPOLJE_2.Properties.IsFloatValue = False
        Me.POL_SUPERPOLJE_2.Properties.Mask.EditMask = "N00"
        Me.POL_SUPERPOLJE_2.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.POL_SUPERPOLJE_2.Size = New System.Drawing.Size(57, 20)
        Me.POL_SUPERPOLJE_2.TabIndex = 59
        Me.POL_SUPERPOLJE_2.Tag = "7"
        '
        'lblGlobalniPrioritet
        '
        Me.lblGlobalniPrioritet.Location = New System.Drawing.Point(391, 357)
        Me.lblGlobalniPrioritet.Name = "lblGlobalniPrioritet"
        Me.lblGlobalniPrioritet.Size = New System.Drawing.Size(85, 13)
        Me.lblGlobalniPrioritet.TabIndex = 58
        Me.lblGlobalniPrioritet.Text = "lblGlobalniPrioritet"
        '
        'POL_SUPERPOLJE
        '
        Me.POL_SUPERPOLJE.EnterMoveNextControl = True
        Me.POL_SUPERPOLJE.Location = New System.Drawing.Point(359, 353)
        Me.POL_SUPERPOLJE.Name = "POL_SUPERPOLJE"
        Me.POL_SUPERPOLJE.Properties.Caption = ""
        Me.POL_SUPERPOLJE.Size = New System.Drawing.Size(26, 20)
        Me.POL_SUPERPOLJE.TabIndex = 57
        '
        'teVrijediDo
        '
        Me.teVrijediDo.EditValue = New Date(2016, 4, 6, 23, 59, 59, 0)
        Me.teVrijediDo.Location = New System.Drawing.Point(359, 405)
        Me.teVrijediDo.Name = "teVrijediDo"
        Me.teVrijediDo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVrijediDo.Size = New System.Drawing.Size(85, 20)
        Me.teVrijediDo.TabIndex = 56
        '
        'teVrijediOd
        '
        Me.teVrijediOd.EditValue = New Date(2016, 4, 6, 0, 0, 0, 0)
        Me.teVrijediOd.Location = New System.Drawing.Point(359, 379)
        Me.teVrijediOd.Name = "teVrijediOd"
        Me.teVrijediOd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teVrijediOd.Size = New System.Drawing.Size(85, 20)
        Me.teVrijediOd.TabIndex = 55
        '
        'POL_SKLADISTE
        '
        Me.POL_SKLADISTE.EnterMoveNextControl = True
        Me.POL_SKLADISTE.Location = New System.Drawing.Point(82, 247)
        Me.POL_SKLADISTE.Name = "POL_SKLADISTE"
        Me.POL_SKLADISTE.Properties.Caption = ""
        Me.POL_SKLADISTE.Size = New System.Drawing.Size(26, 20)
        Me.POL_SKLADISTE.TabIndex = 22
        '
        'lblSkladiste
        '
        Me.lblSkladiste.Location = New System.Drawing.Point(114, 249)
        Me.lblSkladiste.Name = "lblSkladiste"
        Me.lblSkladiste.Size = New System.Drawing.Size(52, 13)
        Me.lblSkladiste.TabIndex = 23
        Me.lblSkladiste.Text = "lblSkladiste"
        '
        'POL_SKLADISTE_2
        '
        Me.POL_SKLADISTE_2.EnterMoveNextControl = True
        Me.POL_SKLADISTE_2.Location = New System.Drawing.Point(247, 246)
        Me.POL_SKLADISTE_2.Name = "POL_SKLADISTE_2"
        Me.POL_SKLADISTE_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_SKLADISTE_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_SKLADISTE_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_SKLADISTE_2.Properties.ImmediatePopup = True
        Me.POL_SKLADISTE_2.Properties.NullText = ""
        Me.POL_SKLADISTE_2.Properties.ShowFooter = False
        Me.POL_SKLADISTE_2.Properties.ShowHeader = False
        Me.POL_SKLADISTE_2.Size = New System.Drawing.Size(292, 20)
        Me.POL_SKLADISTE_2.TabIndex = 24
        Me.POL_SKLADISTE_2.Tag = "4"
        '
        'lblTip2
        '
        Me.lblTip2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTip2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblTip2.Appearance.Options.UseFont = True
        Me.lblTip2.Appearance.Options.UseTextOptions = True
        Me.lblTip2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblTip2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTip2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTip2.Location = New System.Drawing.Point(82, 8)
        Me.lblTip2.Name = "lblTip2"
        Me.lblTip2.Padding = New System.Windows.Forms.Padding(10, 10, 10, 0)
        Me.lblTip2.Size = New System.Drawing.Size(771, 50)
        Me.lblTip2.TabIndex = 36
        Me.lblTip2.Text = "Ovdje dodajete konti plan preduzeća. Ako želite dodati novo konto kliknite na Nov" &
    "i. Ako želite primjeniti konto kliknite na Izmjeni. Ako pak želite printati kont" &
    "ni plan kliknite na Print."
        '
        'POL_VRIJEDIDO
        '
        Me.POL_VRIJEDIDO.EnterMoveNextControl = True
        Me.POL_VRIJEDIDO.Location = New System.Drawing.Point(82, 406)
        Me.POL_VRIJEDIDO.Name = "POL_VRIJEDIDO"
        Me.POL_VRIJEDIDO.Properties.Caption = ""
        Me.POL_VRIJEDIDO.Size = New System.Drawing.Size(26, 20)
        Me.POL_VRIJEDIDO.TabIndex = 41
        '
        'POL_VRIJEDIOD
        '
        Me.POL_VRIJEDIOD.EnterMoveNextControl = True
        Me.POL_VRIJEDIOD.Location = New System.Drawing.Point(82, 380)
        Me.POL_VRIJEDIOD.Name = "POL_VRIJEDIOD"
        Me.POL_VRIJEDIOD.Properties.Caption = ""
        Me.POL_VRIJEDIOD.Size = New System.Drawing.Size(26, 20)
        Me.POL_VRIJEDIOD.TabIndex = 38
        '
        'POL_PRIORITET
        '
        Me.POL_PRIORITET.EnterMoveNextControl = True
        Me.POL_PRIORITET.Location = New System.Drawing.Point(82, 354)
        Me.POL_PRIORITET.Name = "POL_PRIORITET"
        Me.POL_PRIORITET.Properties.Caption = ""
        Me.POL_PRIORITET.Size = New System.Drawing.Size(26, 20)
        Me.POL_PRIORITET.TabIndex = 35
        '
        'POL_PRO
        '
        Me.POL_PRO.EnterMoveNextControl = True
        Me.POL_PRO.Location = New System.Drawing.Point(82, 328)
        Me.POL_PRO.Name = "POL_PRO"
        Me.POL_PRO.Properties.Caption = ""
        Me.POL_PRO.Size = New System.Drawing.Size(26, 20)
        Me.POL_PRO.TabIndex = 32
        '
        'POL_MP
        '
        Me.POL_MP.EnterMoveNextControl = True
        Me.POL_MP.Location = New System.Drawing.Point(82, 302)
        Me.POL_MP.Name = "POL_MP"
        Me.POL_MP.Properties.Caption = ""
        Me.POL_MP.Size = New System.Drawing.Size(26, 20)
        Me.POL_MP.TabIndex = 29
        '
        'POL_VP
        '
        Me.POL_VP.EnterMoveNextControl = True
        Me.POL_VP.Location = New System.Drawing.Point(82, 276)
        Me.POL_VP.Name = "POL_VP"
        Me.POL_VP.Properties.Caption = ""
        Me.POL_VP.Size = New System.Drawing.Size(26, 20)
        Me.POL_VP.TabIndex = 25
        '
        'POL_SIFRA
        '
        Me.POL_SIFRA.EnterMoveNextControl = True
        Me.POL_SIFRA.Location = New System.Drawing.Point(82, 221)
        Me.POL_SIFRA.Name = "POL_SIFRA"
        Me.POL_SIFRA.Properties.Caption = ""
        Me.POL_SIFRA.Size = New System.Drawing.Size(26, 20)
        Me.POL_SIFRA.TabIndex = 19
        '
        'POL_RANG
        '
        Me.POL_RANG.EnterMoveNextControl = True
        Me.POL_RANG.Location = New System.Drawing.Point(82, 195)
        Me.POL_RANG.Name = "POL_RANG"
        Me.POL_RANG.Properties.Caption = ""
        Me.POL_RANG.Size = New System.Drawing.Size(26, 20)
        Me.POL_RANG.TabIndex = 16
        '
        'POL_GRUPA
        '
        Me.POL_GRUPA.EnterMoveNextControl = True
        Me.POL_GRUPA.Location = New System.Drawing.Point(82, 169)
        Me.POL_GRUPA.Name = "POL_GRUPA"
        Me.POL_GRUPA.Properties.Caption = ""
        Me.POL_GRUPA.Size = New System.Drawing.Size(26, 20)
        Me.POL_GRUPA.TabIndex = 13
        '
        'POL_MARKA
        '
        Me.POL_MARKA.EnterMoveNextControl = True
        Me.POL_MARKA.Location = New System.Drawing.Point(82, 143)
        Me.POL_MARKA.Name = "POL_MARKA"
        Me.POL_MARKA.Properties.Caption = ""
        Me.POL_MARKA.Size = New System.Drawing.Size(26, 20)
        Me.POL_MARKA.TabIndex = 9
        '
        'POL_PROIZVODJAC
        '
        Me.POL_PROIZVODJAC.EnterMoveNextControl = True
        Me.POL_PROIZVODJAC.Location = New System.Drawing.Point(82, 117)
        Me.POL_PROIZVODJAC.Name = "POL_PROIZVODJAC"
        Me.POL_PROIZVODJAC.Properties.Caption = ""
        Me.POL_PROIZVODJAC.Size = New System.Drawing.Size(26, 20)
        Me.POL_PROIZVODJAC.TabIndex = 6
        '
        'POL_PARTNER
        '
        Me.POL_PARTNER.EnterMoveNextControl = True
        Me.POL_PARTNER.Location = New System.Drawing.Point(82, 91)
        Me.POL_PARTNER.Name = "POL_PARTNER"
        Me.POL_PARTNER.Properties.Caption = ""
        Me.POL_PARTNER.Size = New System.Drawing.Size(26, 20)
        Me.POL_PARTNER.TabIndex = 3
        '
        'POL_TIPPARTNERA
        '
        Me.POL_TIPPARTNERA.EnterMoveNextControl = True
        Me.POL_TIPPARTNERA.Location = New System.Drawing.Point(82, 65)
        Me.POL_TIPPARTNERA.Name = "POL_TIPPARTNERA"
        Me.POL_TIPPARTNERA.Properties.Caption = ""
        Me.POL_TIPPARTNERA.Size = New System.Drawing.Size(26, 20)
        Me.POL_TIPPARTNERA.TabIndex = 0
        '
        'POL_TIP
        '
        Me.POL_TIP.EnterMoveNextControl = True
        Me.POL_TIP.Location = New System.Drawing.Point(82, 432)
        Me.POL_TIP.Name = "POL_TIP"
        Me.POL_TIP.Properties.Caption = ""
        Me.POL_TIP.Size = New System.Drawing.Size(26, 20)
        Me.POL_TIP.TabIndex = 44
        '
        'POL_NAZIV
        '
        Me.POL_NAZIV.EnterMoveNextControl = True
        Me.POL_NAZIV.Location = New System.Drawing.Point(82, 458)
        Me.POL_NAZIV.Name = "POL_NAZIV"
        Me.POL_NAZIV.Properties.Caption = ""
        Me.POL_NAZIV.Size = New System.Drawing.Size(26, 20)
        Me.POL_NAZIV.TabIndex = 47
        '
        'lblRang
        '
        Me.lblRang.Location = New System.Drawing.Point(114, 197)
        Me.lblRang.Name = "lblRang"
        Me.lblRang.Size = New System.Drawing.Size(35, 13)
        Me.lblRang.TabIndex = 17
        Me.lblRang.Text = "lblRang"
        '
        'POL_RANG_2
        '
        Me.POL_RANG_2.EnterMoveNextControl = True
        Me.POL_RANG_2.Location = New System.Drawing.Point(247, 194)
        Me.POL_RANG_2.Name = "POL_RANG_2"
        Me.POL_RANG_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_RANG_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_RANG_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_RANG_2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.POL_RANG_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_RANG_2.TabIndex = 18
        Me.POL_RANG_2.Tag = "0"
        '
        'POL_MARKA_2
        '
        Me.POL_MARKA_2.EnterMoveNextControl = True
        Me.POL_MARKA_2.Location = New System.Drawing.Point(247, 142)
        Me.POL_MARKA_2.Name = "POL_MARKA_2"
        Me.POL_MARKA_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_MARKA_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_MARKA_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_MARKA_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_MARKA_2.TabIndex = 11
        Me.POL_MARKA_2.Tag = "0"
        '
        'lblMarka
        '
        Me.lblMarka.Location = New System.Drawing.Point(114, 145)
        Me.lblMarka.Name = "lblMarka"
        Me.lblMarka.Size = New System.Drawing.Size(39, 13)
        Me.lblMarka.TabIndex = 10
        Me.lblMarka.Text = "lblMarka"
        '
        'btnOtkazi
        '
        Me.btnOtkazi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOtkazi.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOtkazi.Location = New System.Drawing.Point(832, 466)
        Me.btnOtkazi.Name = "btnOtkazi"
        Me.btnOtkazi.Size = New System.Drawing.Size(96, 32)
        Me.btnOtkazi.TabIndex = 52
        Me.btnOtkazi.Text = "otkazi"
        '
        'btnSnimi
        '
        Me.btnSnimi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSnimi.Location = New System.Drawing.Point(832, 428)
        Me.btnSnimi.Name = "btnSnimi"
        Me.btnSnimi.Size = New System.Drawing.Size(96, 32)
        Me.btnSnimi.TabIndex = 51
        Me.btnSnimi.Text = "snimi"
        '
        'lblTip
        '
        Me.lblTip.Location = New System.Drawing.Point(114, 436)
        Me.lblTip.Name = "lblTip"
        Me.lblTip.Size = New System.Drawing.Size(24, 13)
        Me.lblTip.TabIndex = 45
        Me.lblTip.Text = "lblTip"
        '
        'POL_TIP_2
        '
        Me.POL_TIP_2.EnterMoveNextControl = True
        Me.POL_TIP_2.Location = New System.Drawing.Point(247, 431)
        Me.POL_TIP_2.Name = "POL_TIP_2"
        Me.POL_TIP_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_TIP_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_TIP_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_TIP_2.Properties.DropDownRows = 3
        Me.POL_TIP_2.Properties.ImmediatePopup = True
        Me.POL_TIP_2.Properties.NullText = ""
        Me.POL_TIP_2.Properties.ShowFooter = False
        Me.POL_TIP_2.Properties.ShowHeader = False
        Me.POL_TIP_2.Size = New System.Drawing.Size(292, 20)
        Me.POL_TIP_2.TabIndex = 46
        Me.POL_TIP_2.Tag = "5"
        '
        'lblPrioritet
        '
        Me.lblPrioritet.Location = New System.Drawing.Point(114, 356)
        Me.lblPrioritet.Name = "lblPrioritet"
        Me.lblPrioritet.Size = New System.Drawing.Size(48, 13)
        Me.lblPrioritet.TabIndex = 36
        Me.lblPrioritet.Text = "lblPrioritet"
        '
        'POL_PRIORITET_2
        '
        Me.POL_PRIORITET_2.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.POL_PRIORITET_2.EnterMoveNextControl = True
        Me.POL_PRIORITET_2.Location = New System.Drawing.Point(247, 353)
        Me.POL_PRIORITET_2.Name = "POL_PRIORITET_2"
        Me.POL_PRIORITET_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.POL_PRIORITET_2.Properties.IsFloatValue = False
        Me.POL_PRIORITET_2.Properties.Mask.EditMask = "N00"
        Me.POL_PRIORITET_2.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.POL_PRIORITET_2.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.POL_PRIORITET_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_PRIORITET_2.TabIndex = 37
        Me.POL_PRIORITET_2.Tag = "1"
        '
        'lblVrijediDO
        '
        Me.lblVrijediDO.Location = New System.Drawing.Point(114, 408)
        Me.lblVrijediDO.Name = "lblVrijediDO"
        Me.lblVrijediDO.Size = New System.Drawing.Size(54, 13)
        Me.lblVrijediDO.TabIndex = 42
        Me.lblVrijediDO.Text = "lblVrijediDO"
        '
        'lblVrijediOD
        '
        Me.lblVrijediOD.Location = New System.Drawing.Point(114, 382)
        Me.lblVrijediOD.Name = "lblVrijediOD"
        Me.lblVrijediOD.Size = New System.Drawing.Size(54, 13)
        Me.lblVrijediOD.TabIndex = 39
        Me.lblVrijediOD.Text = "lblVrijediOD"
        '
        'POL_VRIJEDIDO_2
        '
        Me.POL_VRIJEDIDO_2.EditValue = Nothing
        Me.POL_VRIJEDIDO_2.EnterMoveNextControl = True
        Me.POL_VRIJEDIDO_2.Location = New System.Drawing.Point(247, 405)
        Me.POL_VRIJEDIDO_2.Name = "POL_VRIJEDIDO_2"
        Me.POL_VRIJEDIDO_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_VRIJEDIDO_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_VRIJEDIDO_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_VRIJEDIDO_2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.POL_VRIJEDIDO_2.Properties.Mask.EditMask = ""
        Me.POL_VRIJEDIDO_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.POL_VRIJEDIDO_2.Properties.MaxLength = 100
        Me.POL_VRIJEDIDO_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_VRIJEDIDO_2.TabIndex = 43
        Me.POL_VRIJEDIDO_2.Tag = "11"
        '
        'POL_VRIJEDIOD_2
        '
        Me.POL_VRIJEDIOD_2.EditValue = Nothing
        Me.POL_VRIJEDIOD_2.EnterMoveNextControl = True
        Me.POL_VRIJEDIOD_2.Location = New System.Drawing.Point(247, 379)
        Me.POL_VRIJEDIOD_2.Name = "POL_VRIJEDIOD_2"
        Me.POL_VRIJEDIOD_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_VRIJEDIOD_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_VRIJEDIOD_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_VRIJEDIOD_2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.POL_VRIJEDIOD_2.Properties.Mask.EditMask = ""
        Me.POL_VRIJEDIOD_2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.POL_VRIJEDIOD_2.Properties.MaxLength = 100
        Me.POL_VRIJEDIOD_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_VRIJEDIOD_2.TabIndex = 40
        Me.POL_VRIJEDIOD_2.Tag = "10"
        '
        'POL_PRO_2
        '
        Me.POL_PRO_2.EnterMoveNextControl = True
        Me.POL_PRO_2.Location = New System.Drawing.Point(247, 327)
        Me.POL_PRO_2.Name = "POL_PRO_2"
        Me.POL_PRO_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_PRO_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_PRO_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_PRO_2.Properties.DisplayFormat.FormatString = "n"
        Me.POL_PRO_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_PRO_2.Properties.EditFormat.FormatString = "n"
        Me.POL_PRO_2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_PRO_2.Properties.Precision = 2
        Me.POL_PRO_2.Properties.ShowCloseButton = True
        Me.POL_PRO_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_PRO_2.TabIndex = 34
        Me.POL_PRO_2.Tag = "2"
        '
        'lblPRO
        '
        Me.lblPRO.Location = New System.Drawing.Point(114, 330)
        Me.lblPRO.Name = "lblPRO"
        Me.lblPRO.Size = New System.Drawing.Size(31, 13)
        Me.lblPRO.TabIndex = 33
        Me.lblPRO.Text = "lblPRO"
        '
        'POL_MP_2
        '
        Me.POL_MP_2.EnterMoveNextControl = True
        Me.POL_MP_2.Location = New System.Drawing.Point(247, 301)
        Me.POL_MP_2.Name = "POL_MP_2"
        Me.POL_MP_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_MP_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_MP_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_MP_2.Properties.DisplayFormat.FormatString = "n"
        Me.POL_MP_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_MP_2.Properties.EditFormat.FormatString = "n"
        Me.POL_MP_2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_MP_2.Properties.Precision = 2
        Me.POL_MP_2.Properties.ShowCloseButton = True
        Me.POL_MP_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_MP_2.TabIndex = 31
        Me.POL_MP_2.Tag = "2"
        '
        'lblMP
        '
        Me.lblMP.Location = New System.Drawing.Point(114, 304)
        Me.lblMP.Name = "lblMP"
        Me.lblMP.Size = New System.Drawing.Size(24, 13)
        Me.lblMP.TabIndex = 30
        Me.lblMP.Text = "lblMP"
        '
        'lbnSifra
        '
        Me.lbnSifra.Location = New System.Drawing.Point(357, 224)
        Me.lbnSifra.Name = "lbnSifra"
        Me.lbnSifra.Size = New System.Drawing.Size(36, 13)
        Me.lbnSifra.TabIndex = 28
        Me.lbnSifra.Text = "lbnSifra"
        '
        'lblSifra
        '
        Me.lblSifra.Location = New System.Drawing.Point(114, 223)
        Me.lblSifra.Name = "lblSifra"
        Me.lblSifra.Size = New System.Drawing.Size(32, 13)
        Me.lblSifra.TabIndex = 20
        Me.lblSifra.Text = "lblSifra"
        '
        'POL_SIFRA_2
        '
        Me.POL_SIFRA_2.EnterMoveNextControl = True
        Me.POL_SIFRA_2.Location = New System.Drawing.Point(247, 220)
        Me.POL_SIFRA_2.Name = "POL_SIFRA_2"
        Me.POL_SIFRA_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_SIFRA_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_SIFRA_2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.POL_SIFRA_2.Properties.MaxLength = 23
        Me.POL_SIFRA_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_SIFRA_2.TabIndex = 21
        Me.POL_SIFRA_2.Tag = "0"
        '
        'lblGrupa
        '
        Me.lblGrupa.Location = New System.Drawing.Point(114, 171)
        Me.lblGrupa.Name = "lblGrupa"
        Me.lblGrupa.Size = New System.Drawing.Size(39, 13)
        Me.lblGrupa.TabIndex = 14
        Me.lblGrupa.Text = "lblGrupa"
        '
        'POL_GRUPA_2
        '
        Me.POL_GRUPA_2.EnterMoveNextControl = True
        Me.POL_GRUPA_2.Location = New System.Drawing.Point(247, 168)
        Me.POL_GRUPA_2.Name = "POL_GRUPA_2"
        Me.POL_GRUPA_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_GRUPA_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_GRUPA_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_GRUPA_2.Properties.ImmediatePopup = True
        Me.POL_GRUPA_2.Properties.NullText = ""
        Me.POL_GRUPA_2.Properties.ShowFooter = False
        Me.POL_GRUPA_2.Properties.ShowHeader = False
        Me.POL_GRUPA_2.Size = New System.Drawing.Size(292, 20)
        Me.POL_GRUPA_2.TabIndex = 15
        Me.POL_GRUPA_2.Tag = "4"
        '
        'lbnProizvodjac
        '
        Me.lbnProizvodjac.Location = New System.Drawing.Point(357, 120)
        Me.lbnProizvodjac.Name = "lbnProizvodjac"
        Me.lbnProizvodjac.Size = New System.Drawing.Size(69, 13)
        Me.lbnProizvodjac.TabIndex = 11
        Me.lbnProizvodjac.Text = "lbnProizvodjac"
        '
        'lblProizvodjac
        '
        Me.lblProizvodjac.Location = New System.Drawing.Point(114, 119)
        Me.lblProizvodjac.Name = "lblProizvodjac"
        Me.lblProizvodjac.Size = New System.Drawing.Size(65, 13)
        Me.lblProizvodjac.TabIndex = 7
        Me.lblProizvodjac.Text = "lblProizvodjac"
        '
        'POL_PROIZVODJAC_2
        '
        Me.POL_PROIZVODJAC_2.EnterMoveNextControl = True
        Me.POL_PROIZVODJAC_2.Location = New System.Drawing.Point(247, 116)
        Me.POL_PROIZVODJAC_2.Name = "POL_PROIZVODJAC_2"
        Me.POL_PROIZVODJAC_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_PROIZVODJAC_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_PROIZVODJAC_2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.POL_PROIZVODJAC_2.Properties.MaxLength = 23
        Me.POL_PROIZVODJAC_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_PROIZVODJAC_2.TabIndex = 8
        Me.POL_PROIZVODJAC_2.Tag = "0"
        '
        'lbnPartner
        '
        Me.lbnPartner.Location = New System.Drawing.Point(357, 94)
        Me.lbnPartner.Name = "lbnPartner"
        Me.lbnPartner.Size = New System.Drawing.Size(50, 13)
        Me.lbnPartner.TabIndex = 12
        Me.lbnPartner.Text = "lbnPartner"
        '
        'lblPartner
        '
        Me.lblPartner.Location = New System.Drawing.Point(114, 93)
        Me.lblPartner.Name = "lblPartner"
        Me.lblPartner.Size = New System.Drawing.Size(46, 13)
        Me.lblPartner.TabIndex = 4
        Me.lblPartner.Text = "lblPartner"
        '
        'POL_PARTNER_2
        '
        Me.POL_PARTNER_2.EnterMoveNextControl = True
        Me.POL_PARTNER_2.Location = New System.Drawing.Point(247, 90)
        Me.POL_PARTNER_2.Name = "POL_PARTNER_2"
        Me.POL_PARTNER_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_PARTNER_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_PARTNER_2.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.POL_PARTNER_2.Properties.MaxLength = 23
        Me.POL_PARTNER_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_PARTNER_2.TabIndex = 5
        Me.POL_PARTNER_2.Tag = "0"
        '
        'lblTipPartnera
        '
        Me.lblTipPartnera.Location = New System.Drawing.Point(114, 67)
        Me.lblTipPartnera.Name = "lblTipPartnera"
        Me.lblTipPartnera.Size = New System.Drawing.Size(66, 13)
        Me.lblTipPartnera.TabIndex = 1
        Me.lblTipPartnera.Text = "lblTipPartnera"
        '
        'POL_TIPPARTNERA_2
        '
        Me.POL_TIPPARTNERA_2.EnterMoveNextControl = True
        Me.POL_TIPPARTNERA_2.Location = New System.Drawing.Point(247, 64)
        Me.POL_TIPPARTNERA_2.Name = "POL_TIPPARTNERA_2"
        Me.POL_TIPPARTNERA_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_TIPPARTNERA_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_TIPPARTNERA_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_TIPPARTNERA_2.Properties.ImmediatePopup = True
        Me.POL_TIPPARTNERA_2.Properties.NullText = ""
        Me.POL_TIPPARTNERA_2.Properties.ShowFooter = False
        Me.POL_TIPPARTNERA_2.Properties.ShowHeader = False
        Me.POL_TIPPARTNERA_2.Size = New System.Drawing.Size(292, 20)
        Me.POL_TIPPARTNERA_2.TabIndex = 2
        Me.POL_TIPPARTNERA_2.Tag = "4"
        '
        'POL_VP_2
        '
        Me.POL_VP_2.EnterMoveNextControl = True
        Me.POL_VP_2.Location = New System.Drawing.Point(247, 275)
        Me.POL_VP_2.Name = "POL_VP_2"
        Me.POL_VP_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_VP_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_VP_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POL_VP_2.Properties.DisplayFormat.FormatString = "n"
        Me.POL_VP_2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_VP_2.Properties.EditFormat.FormatString = "n"
        Me.POL_VP_2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.POL_VP_2.Properties.Precision = 2
        Me.POL_VP_2.Properties.ShowCloseButton = True
        Me.POL_VP_2.Size = New System.Drawing.Size(106, 20)
        Me.POL_VP_2.TabIndex = 27
        Me.POL_VP_2.Tag = "2"
        '
        'ceAktivno
        '
        Me.ceAktivno.Location = New System.Drawing.Point(82, 483)
        Me.ceAktivno.Name = "ceAktivno"
        Me.ceAktivno.Properties.Caption = "ceAktivno"
        Me.ceAktivno.Size = New System.Drawing.Size(194, 20)
        Me.ceAktivno.TabIndex = 50
        '
        'lblVP
        '
        Me.lblVP.Location = New System.Drawing.Point(114, 278)
        Me.lblVP.Name = "lblVP"
        Me.lblVP.Size = New System.Drawing.Size(22, 13)
        Me.lblVP.TabIndex = 26
        Me.lblVP.Text = "lblVP"
        '
        'POL_NAZIV_2
        '
        Me.POL_NAZIV_2.EditValue = ""
        Me.POL_NAZIV_2.EnterMoveNextControl = True
        Me.POL_NAZIV_2.Location = New System.Drawing.Point(247, 457)
        Me.POL_NAZIV_2.Name = "POL_NAZIV_2"
        Me.POL_NAZIV_2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.POL_NAZIV_2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.POL_NAZIV_2.Properties.MaxLength = 50
        Me.POL_NAZIV_2.Size = New System.Drawing.Size(292, 20)
        Me.POL_NAZIV_2.TabIndex = 49
        Me.POL_NAZIV_2.Tag = "0"
        '
        'lblNaziv
        '
        Me.lblNaziv.Location = New System.Drawing.Point(114, 460)
        Me.lblNaziv.Name = "lblNaziv"
        Me.lblNaziv.Size = New System.Drawing.Size(36, 13)
        Me.lblNaziv.TabIndex = 48
        Me.lblNaziv.Text = "lblNaziv"
        '
        'PrintGControl
        '
        Me.PrintGControl.ExportOptions.Html.Title = "Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Application = "LineWin"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Author = "lorneTra d.o.o. Sarajevo"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Keywords = "Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Subject = "Export-Tarife"
        Me.PrintGControl.ExportOptions.Pdf.DocumentOptions.Title = "Tarife"
        Me.PrintGControl.ExportOptions.PrintPreview.DefaultFileName = "LineWin-Tarife"
        Me.PrintGControl.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GControl
        Me.PrintableComponentLink1.Landscape = True
        Me.PrintableComponentLink1.Margins = New System.Drawing.Printing.Margins(40, 40, 40, 40)
        Me.PrintableComponentLink1.PrintingSystemBase = Me.PrintGControl
        '
        'GCPartneri
        '
        Me.GCPartneri.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GCPartneri.Location = New System.Drawing.Point(12, 48)
        Me.GCPartneri.MainView = Me.GVPartneri
        Me.GCPartneri.Name = "GCPartneri"
        Me.GCPartneri.Size = New System.Drawing.Size(251, 506)
        Me.GCPartneri.TabIndex = 50
        Me.GCPartneri.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GVPartneri})
        '
        'GVPartneri
        '
        Me.GVPartneri.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.col_P_SIFRA, Me.col_P_NAZIV})
        Me.GVPartneri.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GVPartneri.GridControl = Me.GCPartneri
        Me.GVPartneri.Name = "GVPartneri"
        Me.GVPartneri.OptionsBehavior.ReadOnly = True
        Me.GVPartneri.OptionsCustomization.AllowGroup = False
        Me.GVPartneri.OptionsFilter.AllowAutoFilterConditionChange = DevExpress.Utils.DefaultBoolean.[False]
        Me.GVPartneri.OptionsLayout.StoreAllOptions = True
        Me.GVPartneri.OptionsLayout.StoreAppearance = True
        Me.GVPartneri.OptionsView.ShowAutoFilterRow = True
        Me.GVPartneri.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GVPartneri.OptionsView.ShowGroupPanel = False
        Me.GVPartneri.OptionsView.ShowIndicator = False
        Me.GVPartneri.OptionsView.ShowViewCaption = True
        '
        'col_P_SIFRA
        '
        Me.col_P_SIFRA.FieldName = "P_SIFRA"
        Me.col_P_SIFRA.Name = "col_P_SIFRA"
        Me.col_P_SIFRA.OptionsColumn.AllowEdit = False
        Me.col_P_SIFRA.OptionsColumn.AllowFocus = False
        Me.col_P_SIFRA.OptionsColumn.FixedWidth = True
        Me.col_P_SIFRA.Visible = True
        Me.col_P_SIFRA.VisibleIndex = 0
        Me.col_P_SIFRA.Width = 50
        '
        'col_P_NAZIV
        '
        Me.col_P_NAZIV.FieldName = "P_NAZIV"
        Me.col_P_NAZIV.Name = "col_P_NAZIV"
        Me.col_P_NAZIV.OptionsColumn.AllowEdit = False
        Me.col_P_NAZIV.OptionsColumn.AllowFocus = False
        Me.col_P_NAZIV.Visible = True
        Me.col_P_NAZIV.VisibleIndex = 1
        Me.col_P_NAZIV.Width = 114
        '
        'cboTipGrida
        '
        Me.cboTipGrida.EnterMoveNextControl = True
        Me.cboTipGrida.Location = New System.Drawing.Point(13, 12)
        Me.cboTipGrida.Name = "cboTipGrida"
        Me.cboTipGrida.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cboTipGrida.Properties.Appearance.Options.UseFont = True
        Me.cboTipGrida.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.cboTipGrida.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cboTipGrida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTipGrida.Size = New System.Drawing.Size(250, 30)
        Me.cboTipGrida.TabIndex = 61
        '
        'btnIzmjeni
        '
        Me.btnIzmjeni.Location = New System.Drawing.Point(371, 12)
        Me.btnIzmjeni.Name = "btnIzmjeni"
        Me.btnIzmjeni.Size = New System.Drawing.Size(96, 32)
        Me.btnIzmjeni.TabIndex = 9
        Me.btnIzmjeni.Text = "izmjeni"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(473, 12)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 32)
        Me.btnDelete.TabIndex = 10
        Me.btnDelete.Text = "del"
        '
        'btnIzvjestaj
        '
        Me.btnIzvjestaj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIzvjestaj.Location = New System.Drawing.Point(578, 12)
        Me.btnIzvjestaj.Name = "btnIzvjestaj"
        Me.btnIzvjestaj.Size = New System.Drawing.Size(96, 32)
        Me.btnIzvjestaj.TabIndex = 62
        Me.btnIzvjestaj.Text = "izvjestaj"
        '
        'PolitikeForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnIzlaz
        Me.ClientSize = New System.Drawing.Size(986, 566)
        Me.Controls.Add(Me.btnIzvjestaj)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnIzmjeni)
        Me.Controls.Add(Me.cboTipGrida)
        Me.Controls.Add(Me.xTC)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.cboOpcije)
        Me.Controls.Add(Me.GControl)
        Me.Controls.Add(Me.btnIzlaz)
        Me.Controls.Add(Me.btnPrintaj)
        Me.Controls.Add(Me.btnNovi)
        Me.Controls.Add(Me.GCPartneri)
        Me.HelpButton = True
        Me.IconOptions.Icon = CType(resources.GetObject("PolitikeForm.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 540)
        Me.Name = "PolitikeForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PolitikeForm"
        CType(Me.cboOpcije.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cm.ResumeLayout(False)
        CType(Me.GView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xTC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xTC.ResumeLayout(False)
        Me.xTP1.ResumeLayout(False)
        Me.xTP1.PerformLayout()
        CType(Me.POL_SUPERPOLJE_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_SUPERPOLJE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVrijediDo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVrijediOd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_SKLADISTE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_SKLADISTE_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIDO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PRIORITET.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PRO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_MP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_SIFRA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_RANG.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_GRUPA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_MARKA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PROIZVODJAC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PARTNER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_TIPPARTNERA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_TIP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_NAZIV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_RANG_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_MARKA_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_TIP_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PRIORITET_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIDO_2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIDO_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIOD_2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VRIJEDIOD_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PRO_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_MP_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_SIFRA_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_GRUPA_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PROIZVODJAC_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_PARTNER_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_TIPPARTNERA_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_VP_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAktivno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POL_NAZIV_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintGControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GCPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GVPartneri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTipGrida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
